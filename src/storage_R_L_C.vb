''' <summary>
''' Energy stored in a capacitor or coil, or turned to heat in a resistor. Only the boxes that the
''' checked kind needs are read.
''' </summary>
Public Class storage_R_L_C

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Public Sub enter()
        ' CDec throws on empty or non-numeric text, and lb_out keeps its previous result.
        Dim x As Decimal = CDec(tb_value.Text)
        Dim w As Decimal
        If rb_c.Checked Then
            ' W = C·U²/2, e.g. 0.001 F at 100 V gives 5 Ws.
            Dim u As Decimal = CDec(tb_u.Text)
            w = x * u * u / 2
        ElseIf rb_l.Checked Then
            ' W = L·I²/2, e.g. 0.2 H at 3 A gives 0.9 Ws.
            Dim i As Decimal = CDec(tb_i.Text)
            w = x * i * i / 2
        Else
            ' W = I²·R·t, e.g. 2 A through 10 Ohm for 60 s gives 2400 Ws.
            Dim i As Decimal = CDec(tb_i.Text)
            Dim t As Decimal = CDec(tb_t.Text)
            w = i * i * x * t
        End If
        lb_out.Text = "Energy [Ws]: " & w
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_value_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_value.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_value_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_value.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_u_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_u.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_u_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_u.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_i_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_i.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_i_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_i.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_t_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_t.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_t_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_t.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
