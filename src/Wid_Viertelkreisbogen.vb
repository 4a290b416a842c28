''' <summary>
''' Reads four decimal values from text boxes and shows a resistance computed as pi over
''' (2·kappa·b), multiplied by one over the natural logarithm of r2/r1. Menu item 2 runs the
''' calculation and turns any exception into a message box, and menu item 1 closes the form. Each
''' text box enables the input panel on focus and disables it on leaving.
''' </summary>
Public Class Wid_Viertelkreisbogen
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    Public Sub enter()
        'Declare variables
        Dim r1 As Decimal
        Dim r2 As Decimal
        Dim b As Decimal
        Dim kappa As Decimal
        Dim fResult As Decimal

        ' Text is converted to Decimal implicitly, so non-numeric text throws here and is reported
        ' by the caller.
        r1 = tb_r1.Text
        r2 = tb_r2.Text
        b = tb_b.Text
        kappa = tb_kappa.Text
        ' If r1 is zero, r2/r1 throws. If r1 equals r2, the logarithm is 0 and the result is
        ' infinite, which throws when stored as Decimal. If r2 is smaller than r1, the result is
        ' negative.
        fResult = (Math.PI / (2 * kappa * b)) * (1 / Math.Log(r2 / r1))
        lb_out.Text = "Resistance [Ohm]: " & fResult
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' The panel is hidden before calculating.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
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

    Private Sub tb_b_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_b.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_b_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_b.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_kappa_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
