' Computes one of luminous intensity, luminous flux and solid angle from the other two, using
' intensity = flux / solid angle. Three radio buttons choose which quantity is the result, and
' each one's CheckedChanged handler disables that quantity's text box so only the two inputs stay
' editable. A menu item runs enter, which converts the inputs with CDec and writes the result back
' as text, showing an error box if that fails. Focus handlers enable the input panel while any of
' the three boxes has focus and disable it when focus leaves.
Partial Public Class LumIntLight
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If rb1.Checked = True And tb_lumflux.Text <> "" And tb_solidangle.Text <> "" Then
            tb_lumint.Text = CDec(tb_lumflux.Text) / CDec(tb_solidangle.Text)
        End If
        If rb2.Checked = True And tb_lumint.Text <> "" And tb_solidangle.Text <> "" Then
            tb_lumflux.Text = CDec(tb_lumint.Text) * CDec(tb_solidangle.Text)
        End If
        If rb3.Checked = True And tb_lumflux.Text <> "" And tb_lumint.Text <> "" Then
            tb_solidangle.Text = CDec(tb_lumflux.Text) / CDec(tb_lumint.Text)
        End If
    End Sub

    Private Sub rb1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb1.CheckedChanged
        ' CheckedChanged also fires when a button is unchecked; returning then leaves the enabled
        ' states to the newly checked button's handler.
        If Not rb1.Checked Then Exit Sub
        tb_lumint.Enabled = False
        tb_lumflux.Enabled = True
        tb_solidangle.Enabled = True
    End Sub

    Private Sub rb2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb2.CheckedChanged
        If Not rb2.Checked Then Exit Sub
        tb_lumint.Enabled = True
        tb_lumflux.Enabled = False
        tb_solidangle.Enabled = True
    End Sub

    Private Sub rb3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb3.CheckedChanged
        If Not rb3.Checked Then Exit Sub
        tb_lumint.Enabled = True
        tb_lumflux.Enabled = True
        tb_solidangle.Enabled = False
    End Sub
    Sub enter()
        ' Each branch runs only when its mode is selected and both inputs are non-empty; with rb1,
        ' flux 100 and solid angle 4 give intensity 25.
        If rb1.Checked = True And tb_lumflux.Text <> "" And tb_solidangle.Text <> "" Then
            tb_lumint.Text = CDec(tb_lumflux.Text) / CDec(tb_solidangle.Text)
        End If
        If rb2.Checked = True And tb_lumint.Text <> "" And tb_solidangle.Text <> "" Then
            tb_lumflux.Text = CDec(tb_lumint.Text) * CDec(tb_solidangle.Text)
        End If
        ' A zero divisor throws on Decimal division, and non-numeric text makes CDec throw;
        ' callers must catch both.
        If rb3.Checked = True And tb_lumflux.Text <> "" And tb_lumint.Text <> "" Then
            tb_solidangle.Text = CDec(tb_lumflux.Text) / CDec(tb_lumint.Text)
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            ' Any exception from enter shows one generic message, and the result box keeps its old
            ' text because the assignment never runs.
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub tb_lumint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_lumint.GotFocus
        ' The panel stays enabled only while one of the three boxes has focus; the matching
        ' LostFocus handler disables it.
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_lumint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_lumint.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_lumflux_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_lumflux.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_lumflux_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_lumflux.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_solidangle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_solidangle.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_solidangle_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_solidangle.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
