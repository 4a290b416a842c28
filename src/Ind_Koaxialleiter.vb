''' <summary>
''' A form that computes a coaxial conductor's inductance from a length and two radii. The second
''' menu item hides the input panel and calls enter, which reads the three text boxes, applies L =
''' μ0/(2π)·l·ln(r2/r1) and writes the result to the label. Any exception from enter is reported as
''' "Wrong Input". Focus on any text box shows the input panel and leaving it hides it. The first
''' menu item closes the form.
''' </summary>
Public Class Ind_Koaxialleiter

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
        Dim l_S As Decimal
        ' 4π/10^7 is the vacuum permeability, so Mu/(2π) comes to 2e-7.
        Dim Mu As Decimal = 4 * System.Math.PI / (10 ^ 7)
        Dim r2_s As Decimal
        Dim r1_s As Decimal
        Dim L_end As Decimal
        ' The implicit String-to-Decimal conversion throws on empty or non-numeric text, which
        ' MenuItem2_Click catches.
        l_S = tb_laenge.Text
        r2_s = tb_r2.Text
        r1_s = tb_r1.Text
        ' Example: length 1, r2 = 2, r1 = 1 gives 2e-7·ln 2 ≈ 1.386e-7 H. If r1 is 0, the Decimal
        ' division throws.
        L_end = Mu / (2 * System.Math.PI) * l_S * Math.Log(r2_s / r1_s)
        lb_out.Text = "Inductance [H]: " & L_end
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The input panel is hidden before calculating, so it stays hidden even when an error
        ' message appears.
        InputPanel1.Enabled = False
        Try
            Me.enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_r2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r2.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
