''' <summary>
''' Form that computes a capacitance from three text boxes and writes it to a label. One menu item
''' runs the calculation, another closes the form, and each text box shows the input panel only
''' while it holds focus.
''' </summary>
Public Class Kugel_Kugel

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Close()
    End Sub

    Sub enter()
        Dim a As Decimal
        Dim r1 As Decimal
        Dim epsilon As Decimal

        ' Each text is converted to Decimal implicitly, so empty or non-numeric text throws here
        ' and the label is left unchanged.
        epsilon = tb_epsilon.Text
        r1 = tb_r1.Text
        a = tb_a.Text
        ' Example: epsilon=1, r1=1, a=1 gives 1/1 − 1/2 = 0.5, so 2π/0.5 ≈ 12.566. A zero r1 or a
        ' throws, and r1 = 2a makes the denominator zero.
        lb_out.Text = "Capacity [F]: " & CDec(2 * Math.PI * epsilon / (1 / r1 - 1 / (2 * a)))

    End Sub

  
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_a.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_a.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
