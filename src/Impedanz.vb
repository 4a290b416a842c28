''' <summary>
''' A form that computes the reactances and impedance magnitude of a resistor, inductor and
''' capacitor circuit from four text boxes (frequency, resistance, inductance, capacitance), in
''' series when rb1 is checked and in parallel when rb2 is checked. A menu click calls enter, which
''' parses the boxes, writes xl, xc and the impedance, and closes the input panel. Any exception is
''' shown as one error message. Each input box opens InputPanel1 on focus and closes it on leaving.
''' </summary>
Public Class Impedanz

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()

    End Sub

    Public Sub enter()
        ' Every box must be non-empty, else nothing is computed and earlier results stay shown.
        If Me.tb_f.Text <> "" And Me.tb_r.Text <> "" And Me.tb_l.Text <> "" And Me.tb_c.Text <> "" Then
            If rb1.Checked = True Then
                Dim f As Decimal = CDec(Me.tb_f.Text)
                Dim r As Decimal = CDec(Me.tb_r.Text)
                Dim l As Decimal = CDec(Me.tb_l.Text)
                Dim c As Decimal = CDec(Me.tb_c.Text)
                Dim imp As Decimal
                Dim xl As Decimal = 6.283185307179586 * f * l
                ' 6.283185307179586 is 2π; the minus sign lets xc cancel xl when summed. A zero f
                ' or c makes this division throw.
                Dim xc As Decimal = -1 / (6.283185307179586 * f * c)
                ' Example: f=50, l=0.1, c=0.0001, r=10 gives xl≈31.416, xc≈-31.831, sum≈-0.415,
                ' imp≈10.009.
                imp = Math.Sqrt(r * r + (xl + xc) * (xl + xc))
                Me.tb_xl.Text = xl
                Me.tb_xc.Text = xc
                Me.tb_imp.Text = imp
            End If

            If rb2.Checked = True Then
                Dim f As Decimal = CDec(Me.tb_f.Text)
                Dim r As Decimal = CDec(Me.tb_r.Text)
                Dim l As Decimal = CDec(Me.tb_l.Text)
                Dim c As Decimal = CDec(Me.tb_c.Text)
                Dim imp As Decimal
                Dim xl As Decimal = 6.283185307179586 * f * l
                Dim xc As Decimal = -1 / (6.283185307179586 * f * c)
                ' The admittance adds the susceptances 1/xl + 1/xc. Zero r or l also throws here.
                imp = 1 / Math.Sqrt((1 / r) * (1 / r) + (1 / xl + 1 / xc) * (1 / xl + 1 / xc))
                Me.tb_xl.Text = xl
                Me.tb_xc.Text = xc
                Me.tb_imp.Text = imp
            End If
            ' Reached whenever all boxes are filled, even if neither option is checked.
            Me.InputPanel1.Enabled = False

        End If

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Closed first so the panel stays closed when input is incomplete or enter throws.
        Me.InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub tb_f_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_f.GotFocus
        Me.InputPanel1.Enabled = True

    End Sub

    Private Sub tb_f_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_f.LostFocus
        Me.InputPanel1.Enabled = False

    End Sub

    Private Sub tb_r_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r.GotFocus
        Me.InputPanel1.Enabled = True

    End Sub

    Private Sub tb_r_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r.LostFocus
        Me.InputPanel1.Enabled = False

    End Sub

    Private Sub tb_l_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_l.GotFocus
        Me.InputPanel1.Enabled = True

    End Sub

    Private Sub tb_l_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_l.LostFocus
        Me.InputPanel1.Enabled = False

    End Sub

    Private Sub tb_c_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_c.GotFocus
        Me.InputPanel1.Enabled = True

    End Sub

    Private Sub tb_c_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_c.LostFocus
        Me.InputPanel1.Enabled = False

    End Sub
End Class
