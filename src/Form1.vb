''' <summary>
''' Total of two resistors, coils or capacitors in series or in parallel. The kind buttons sit in
''' Panel1, so they form a radio group of their own beside Series and Parallel.
''' </summary>
Public Class Form1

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
        Dim x1 As Decimal = CDec(tb_x1.Text)
        Dim x2 As Decimal = CDec(tb_x2.Text)
        Dim total As Decimal
        ' Capacitors add up in parallel and like parallel resistors in series. Example: R 100 and
        ' 300 give 400 in series and 75 in parallel. A zero sum throws on Decimal division.
        If rb1.Checked Xor rb_c.Checked Then
            total = x1 + x2
        Else
            total = x1 * x2 / (x1 + x2)
        End If
        lb_out.Text = "Total: " & total
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_x1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_x1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_x1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_x1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_x2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_x2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_x2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_x2.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
