''' <summary>
''' Computes an inductance as N² · μr · μ0 · b/(2π) · ln(r2/r1) from five text boxes and shows it in
''' a label. The second menu item closes the input panel and then runs enter. Any conversion or
''' arithmetic failure in enter reaches that handler and appears as a single error message. The
''' check box decides whether tb_mur can be edited and whether its value is used. Each text box
''' opens the input panel while it has focus and closes it on leaving.
''' </summary>
Public Class Ind_SpuleRingkern
    Inherits System.Windows.Forms.Form

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Without a permeability, μr is 1. For example, N=10, b=0.01, r1=0.01 and r2=0.02 give
    ''' 2e-7·100·0.01·ln 2 ≈ 1.39e-7 H. Fields are converted implicitly, so a blank or non-numeric
    ''' field throws to the caller. An r1 of zero throws too, and so does an r2/r1 whose logarithm
    ''' is not finite, because that Double cannot become a Decimal.
    ''' </summary>
    Sub enter()
        Dim u0 As Decimal = 1.25663706143592E-06
        Dim L As Decimal
        Dim b As Decimal
        Dim mu As Decimal
        Dim N As Decimal
        Dim r1 As Decimal
        Dim r2 As Decimal


        N = tb_n.Text
        b = tb_b.Text
        r1 = tb_r1.Text
        r2 = tb_r2.Text
        ' The permeability is used only when the box is ticked and tb_mur is non-empty.
        If Not tb_mur.Text = "" And CheckBox1.Checked Then
            mu = tb_mur.Text
            L = (N * N * mu * u0) * (b / (2 * System.Math.PI)) * System.Math.Log(r2 / r1)
        Else
            L = (N * N * u0) * (b / (2 * System.Math.PI)) * System.Math.Log(r2 / r1)
        End If
        lb_out.Text = "Inductance [H]: " & L
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception

            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub CheckBox1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckStateChanged
        If CheckBox1.Checked = True Then
            Me.tb_mur.Enabled = True
        ElseIf CheckBox1.Checked = False Then
            Me.tb_mur.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The GotFocus and LostFocus handlers pair up, so the panel stays open only while a field has
    ''' focus.
    ''' </summary>
    Private Sub tb_mur_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mur.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_mur_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mur.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_n_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_n.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_n_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_n.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_b.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_b.LostFocus
        InputPanel1.Enabled = False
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

End Class
