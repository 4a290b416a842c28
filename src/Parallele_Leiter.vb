''' <summary>
''' A form that calculates a capacitance from four text-box values: choosing MenuItem2 hides the
''' input panel and calls enter, which parses the boxes, applies the formula and writes the result
''' to lb_out, while any failure shows one error box. Each input box shows the input panel while it
''' has focus.
''' </summary>
Public Class Parallele_Leiter

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    Public Sub enter()
        ' Text converts implicitly to Decimal, so empty or non-numeric text throws here and
        ' MenuItem2_Click reports it.
        Dim epsilon As Decimal = tb_epsilon.Text
        Dim l As Decimal = tb_laenge.Text
        Dim a As Decimal = tb_a.Text
        Dim r1 As Decimal = tb_r1.Text


        ''''''''''''''''''''''''''''''''' FORMELN '''''''''''''''''''''''''''''''''

        Dim cap As Decimal = Math.PI * epsilon * l / Math.Log(a / r1 + Math.Sqrt((a / r1) * (a / r1) - 1))

        lb_out.Text = "Capacity [F]: " & cap
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            ' Every exception from enter, whether from parsing or from the Decimal conversion,
            ' ends in the same message.
            enter()
        Catch ex As Exception  'Test auf Fehleingabe
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' The four GotFocus/LostFocus pairs below work the same way for their own box.
    ''' </summary>
    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_laenge_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_a_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_a.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_a_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_a.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
