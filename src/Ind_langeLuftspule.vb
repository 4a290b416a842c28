' Computes an inductance from three text boxes (turn count, radius and length) when the second
' menu item is chosen, and shows it in a label; the first menu item closes the form. Each text box
' enables the input panel while it has focus and disables it when focus leaves.
Partial Public Class Ind_langeLuftspule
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
        Dim dblGeh As Decimal
        Dim dblN As Decimal
        Dim dblR As Decimal
        Dim dblL As Decimal

        ' Holds the constant 4π·10⁻⁷ until it is overwritten with the result below.
        dblGeh = (4 * Math.PI * 10 ^ -7)

        dblN = CDec(tb_n.Text)
        dblR = CDec(tb_r.Text)
        dblL = CDec(tb_l.Text)

        ' L = μ0·N²·πr²/l; for example N=100, r=0.01 and l=0.1 give about 3.95E-05. A zero length
        ' yields an infinite Double, whose conversion to Decimal throws.
        dblGeh = ((dblN * dblN * dblGeh) * (Math.PI * dblR * dblR)) / dblL

        lb_out.Text = "Inductance [H]: " & dblGeh

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False

        ' Any failure in enter() is reported as wrong input, whether CDec rejects non-numeric text
        ' or the result overflows Decimal.
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub tb_r_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_l_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_l.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_l_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_l.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_n_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_n.GotFocus
        InputPanel1.Enabled = True
    End Sub


    Private Sub tb_n_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_n.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
