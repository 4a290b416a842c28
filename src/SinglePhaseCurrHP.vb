''' <summary>
''' Form that computes single-phase current in amperes from horsepower, voltage, efficiency and
''' power factor typed into four text boxes. MenuItem2 runs the calculation through enter inside a
''' Try, so any failed conversion or arithmetic shows an error box instead of a result; MenuItem1
''' closes the form. Each text box enables InputPanel1 when it gains focus and disables it when
''' focus leaves.
''' </summary>
Public Class SinglePhaseCurrHP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Sub enter()
        'Enter values Single Phase Current
        Dim power As Decimal = tb_power.Text
        Dim Voltage As Decimal = tb_v.Text
        Dim Efficiency As Decimal = tb_eff.Text
        Dim PFactor As Decimal = tb_pfactor.Text
        ' 746 converts horsepower to watts, and the 100 cancels one percentage input; for example
        ' 2 HP, 230 V, 85 and 0.8 give 149200 / 15640, about 9.54 A. A zero in any divisor throws.
        Dim SinglePhaseCurr As Decimal = (power * 746 * 100) / (Voltage * Efficiency * PFactor)
        lb_out.Text = "HP: single phase Current [A]: " & SinglePhaseCurr

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' InputPanel1 is disabled before the result is shown.
        Me.InputPanel1.Enabled = False
        'Ckeck for input values to be numeric
        Try
            'Call function to convert HP to Single Phase Current
                enter()
        Catch ex As Exception
            'If a alphabetic character entered
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_power_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_power.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_power_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_power.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_pfactor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_pfactor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_eff_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_eff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub
End Class
