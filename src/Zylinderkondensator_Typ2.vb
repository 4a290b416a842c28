''' <summary>
''' Computes the capacitance of a cylindrical capacitor with two dielectric layers from a length,
''' two permittivities and three radii typed into text boxes, and writes the result to a label.
''' MenuItem2 runs the calculation inside a Try, so any bad input ends in one error message, while
''' MenuItem1 closes the form. Each input box turns the input panel on when it gains focus and off
''' when it loses it.
''' </summary>
Public Class Zylinderkondensator_Typ2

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
        ' Each string is converted implicitly to Decimal, so text that is not a number throws here
        ' and is caught in MenuItem2_Click.
        Dim laenge As Decimal = tb_laenge.Text
        Dim eps_1 As Decimal = tb_epsilon1.Text
        Dim eps_2 As Decimal = tb_epsilon2.Text

        Dim rad1 As Decimal = tb_r1.Text
        Dim rad2 As Decimal = tb_r2.Text
        Dim rad3 As Decimal = tb_r3.Text

        Dim cap As Decimal

        ' Two layers in series: C = 2πL / (ln(r2/r1)/ε1 + ln(r3/r2)/ε2); for L=1, ε1=ε2=1, r1=1,
        ' r2=2, r3=4 the denominator is 2·ln2 ≈ 1.386, giving about 4.53. A zero rad1, rad2, eps_1
        ' or eps_2 throws on the Decimal division.
        cap = (2 * Math.PI * laenge) / ((1 / eps_1) * Math.Log(rad2 / rad1) + (1 / eps_2) * Math.Log(rad3 / rad2))
        ' Epsilon 1 and 2 are absolute permittivities, as in the other capacity dialogs, so
        ' epsilon0 is already in them.

        lb_out.Text = ("Capacity [F]: " & cap)

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Turns the panel off whichever box had focus before the result is shown.
        InputPanel1.Enabled = False
        Try
            enter()

        Catch ex As System.Exception
            ' Every failure gets this same message, and lb_out keeps its earlier text because it
            ' is set only after the calculation succeeds.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        ' The remaining focus handlers repeat this on/off pair for the other five input boxes.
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

    Private Sub tb_r3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r3.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r3.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        InputPanel1.Enabled = False
    End Sub


    Private Sub tb_epsilon1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon2.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
