''' <summary>
''' Computes an inductance from four numeric text box entries and shows it in lb_out, using one of
''' two formulas chosen by whichever of MenuItem6 or MenuItem7 is checked. MenuItem2 runs the
''' calculation through enter(), hiding the input panel first and turning any conversion or
''' arithmetic failure into a message box. Each text box shows InputPanel1 while it has focus and
''' hides it when focus leaves.
''' </summary>
Public Class Ind_Parallele_RE_Leiter

	Public Sub New()
		MyBase.New()

		'Der Aufruf ist für den Windows Form-Designer erforderlich.
		InitializeComponent()

		'Fügen Sie die Initialisierung nach dem Aufruf von InitializeComponent() hinzu

	End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Public Sub enter()
        ' CDec throws on empty or non-numeric text; enter() does not catch this, so callers must.
        Dim perm As Decimal = CDec(tb_perm.Text)
        Dim l As Decimal = CDec(tb_laenge.Text)
        Dim b As Decimal = CDec(tb_b.Text)
        Dim h As Decimal = CDec(tb_h.Text)
        Dim L_ As Decimal
        If MenuItem6.Checked Then
            ' With perm=1, l=1, b=1, h=1 this gives 2/π·ln(1.5) ≈ 0.258; b+h=0 makes the division
            ' throw.
            L_ = 2 * perm / Math.PI * l * Math.Log(1 + (b / (b + h)))
            lb_out.Text = "Inductance [H]: " & L_
        ElseIf MenuItem7.Checked Then
            ' With the same inputs this gives 1/π·(2/2) ≈ 0.318.
            L_ = perm / Math.PI * l * (2 * b / (h + b))
            lb_out.Text = "Inductance [H]: " & L_
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            ' Any exception is reported as wrong input, including division by zero when b+h is 0.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Clicking the already checked item changes nothing, so the check only ever moves between
        ' the two items and is never cleared.
        If MenuItem7.Checked Then
            MenuItem6.Checked = True
            MenuItem7.Checked = False
        End If
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        If MenuItem6.Checked Then
            MenuItem7.Checked = True
            MenuItem6.Checked = False
        End If
    End Sub

    Private Sub tb_perm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_perm.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_perm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_perm.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_b.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_b.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_h_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_h.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_h.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub
End Class
