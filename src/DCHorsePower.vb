' Computes horsepower from the current, voltage and efficiency text boxes and writes it to lb_out.
' MenuItem2 runs the calculation and shows an error box on bad input, and MenuItem1 closes the
' form. The input panel is enabled while any of the three boxes has focus and disabled when it
' leaves.
Partial Public Class DCHorsePower
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Sub enter()
        ' CDec throws on empty or non-numeric text, and MenuItem2_Click catches that.
        Dim current As Decimal = CDec(tb_curr.Text)
        Dim voltage As Decimal = CDec(tb_v.Text)
        Dim efficiency As Decimal = CDec(tb_eff.Text)
        ' 74600 is 746 watts per horsepower times 100, so efficiency is read as a percentage: 10
        ' A, 230 V and 85 give 195500 / 74600 ≈ 2.62.
        Dim HP As Decimal = (current * voltage * efficiency) / 74600
        lb_out.Text = "Horse Power: " & HP
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' This runs before parsing, so the panel is disabled even when the input is rejected.
        InputPanel1.Enabled = False
        Try
            enter()

        Catch WrongInput As System.Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub tb_curr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_curr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_eff_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_eff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
