' Calculates what an electrical load costs to run from three input boxes (total watts, hours per
' day and cost per kWh) and writes the daily, weekly, monthly and yearly costs to four output
' boxes. The unit field follows ComboBox1's index and decides whether the product is divided by
' 1000. Loading the form resets unit to 0 and selects the first combo item. MenuItem2 hides the
' input panel and then runs enter, turning any failed text conversion into a "Wrong Input"
' message, while MenuItem1 closes the form. Each input box shows the input panel while it has
' focus and hides it when focus leaves.
Partial Class EnergyCostCalc

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds only 0 or 1 in the shown code, and enter writes results for these two values alone.
    ''' </summary>
    Dim unit As Integer
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Close()
    End Sub

    Public Sub enter()
        Dim wat As Decimal
        Dim cost_kwh As Decimal
        Dim cost_day As Decimal
        Dim cost_week As Decimal
        Dim cost_month As Decimal
        Dim cost_year As Decimal
        Dim hpd As Decimal
        wat = CDec(tb_totw.Text)
        hpd = CDec(tb_hpd.Text)
        cost_kwh = CDec(tb_cpkwh.Text)
        ' With 100 watts, 5 hours and 0.2 per kWh, unit 0 gives a daily cost of 100, while unit 1
        ' gives 0.1, 0.7, 3 and 36.5 across the four periods.
        If unit = 0 Then
            cost_day = wat * hpd * cost_kwh
            cost_week = cost_day * 7
            ' The code counts a month as 30 days and a year as 365 days.
            cost_month = cost_day * 30
            cost_year = cost_day * 365
            tb_cpd.Text = cost_day
            tb_cpw.Text = cost_week
            tb_cpm.Text = cost_month
            tb_cpy.Text = cost_year
        ElseIf unit = 1 Then
            cost_day = wat * hpd * cost_kwh / 1000
            cost_week = cost_day * 7
            cost_month = cost_day * 30
            cost_year = cost_day * 365
            tb_cpd.Text = cost_day
            tb_cpw.Text = cost_week
            tb_cpm.Text = cost_month
            tb_cpy.Text = cost_year
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Only indexes 0 and 1 change unit, so a selection of -1 keeps the previous value.
        If ComboBox1.SelectedIndex = 1 And unit = 0 Then
            unit = 1
        End If
        If ComboBox1.SelectedIndex = 0 And unit = 1 Then
            unit = 0
        End If
    End Sub

    Private Sub EnergyCostCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        unit = 0
        ComboBox1.SelectedItem = ComboBox1.Items(0)
    End Sub

    Private Sub tb_totw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_totw.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_totw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_totw.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_hpd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_hpd.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_hpd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_hpd.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_cpkwh_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_cpkwh.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_cpkwh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_cpkwh.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
