''' <summary>
''' Current and partial voltages of a series R-L-C circuit on an AC voltage.
''' </summary>
Public Class spannung_strom

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Public Sub enter()
        ' CDec throws on empty or non-numeric text; the result boxes are written only at the end.
        Dim u As Decimal = CDec(tb_u.Text)
        Dim f As Decimal = CDec(tb_f.Text)
        Dim r As Decimal = CDec(tb_r.Text)
        Dim l As Decimal = CDec(tb_l.Text)
        Dim c As Decimal = CDec(tb_c.Text)
        ' Example: U 230, f 50, R 100, L 0.5, C 0.00001 give XL ≈ 157.08, XC ≈ 318.31,
        ' Z ≈ 189.72 and I ≈ 1.2123. Zero f or c throws on Decimal division.
        Dim xl As Decimal = 6.283185307179586 * f * l
        Dim xc As Decimal = 1 / (6.283185307179586 * f * c)
        Dim z As Decimal = Math.Sqrt(r * r + (xl - xc) * (xl - xc))
        Dim i As Decimal = u / z
        tb_i.Text = i
        tb_ur.Text = i * r
        tb_ul.Text = i * xl
        tb_uc.Text = i * xc
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_u_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_u.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_u_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_u.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_f_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_f.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_f_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_f.LostFocus
        InputPanel1.Enabled = False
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

    Private Sub tb_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_c.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_c.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
