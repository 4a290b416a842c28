''' <summary>
''' Computes the capacitance of a spherical capacitor from inner radius, outer radius and
''' permittivity text boxes, showing the result in a label. The second menu item hides the input
''' panel and runs the calculation, and the first closes the form. Each text box shows the input
''' panel while focused and hides it on losing focus.
''' </summary>
Public Class Kugelkondensator

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

        'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Sub enter()
        Dim r1, r2, epsilon, cap As Decimal

        ' Text is implicitly converted to Decimal, so non-numeric text throws here.
        r1 = tb_r1.Text
        r2 = tb_r2.Text
        epsilon = tb_epsilon.Text
        ' Equal radii make the Decimal divisor zero and throw; r1=1, r2=2, epsilon=1 gives 4π·2 ≈
        ' 25.13.
        cap = 4 * System.Math.PI * epsilon * (r1 * r2 / (r2 - r1))
        lb_out.Text = "Capacity [F]: " + CType(cap, String)

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            ' Catches every failure from enter, including division by zero.
            MessageBox.Show("Wrong Input", "Error", _
                    MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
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

    Private Sub tb_epsilon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
