' A form that reads four numbers from text boxes and, when the second menu item is chosen,
' computes an inductance from them and writes it to a label, while the first menu item closes the
' form. Each text box turns the input panel on when it gets focus and off when it loses it.
Partial Public Class Ind_Parallele_R_Leiter

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Close()
    End Sub
    Sub enter()
        ' Each Text value is converted to Decimal implicitly, so empty or non-numeric text throws
        ' here.
        Dim r_1 As Decimal = tb_r1.Text
        Dim a As Decimal = tb_a.Text
        Dim laenge As Decimal = tb_laenge.Text
        Dim perm As Decimal = tb_perm.Text

        ' This evaluates left to right as perm/π·laenge·(ln(2a/r_1)+0.25), working in Double and
        ' converting back to Decimal. For example, perm=1, laenge=1 and a=r_1 give ln
        ' 2+0.25≈0.943, and dividing by π gives ≈0.300.
        Dim ind As Decimal = perm / Math.PI * laenge * (Math.Log((2 * a) / r_1) + 0.25)

        lb_out.Text = "Inductance [H]: " & ind
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is turned off first. Bad text, r_1 of zero, or a non-positive ratio inside the
        ' logarithm makes enter throw, so only the message is shown and lb_out keeps its old text.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        ' The same on/off pair is repeated for tb_a, tb_laenge and tb_perm.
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

    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        InputPanel1.Enabled = True

    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_perm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_perm.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_perm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_perm.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
