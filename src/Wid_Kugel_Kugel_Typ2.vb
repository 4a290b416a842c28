''' <summary>
''' Computes a resistance from three numbers typed into text boxes and shows it in a label. The
''' second menu item runs the calculation and reports any failure as wrong input, and the first
''' closes the form. The input panel is switched on while any of the three boxes has focus and off
''' when it leaves.
''' </summary>
Public Class Wid_Kugel_Kugel_Typ2

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows-Formular-Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        Me.Close()

    End Sub

    Sub enter()
        Dim resistance As Decimal
        Dim a As Decimal
        Dim kappa As Decimal
        Dim r1 As Decimal
        ' Text is converted implicitly, so non-numeric text throws here and is caught by the
        ' caller.
        r1 = tb_r1.Text
        a = tb_a.Text
        kappa = tb_kappa.Text
        ' For kappa = 1, r1 = 1 and a = 1 this gives 1/(2π) × (1 − 0.5) ≈ 0.0796; an r1 or a of
        ' zero makes the division throw.
        resistance = 1 / (2 * Math.PI * kappa) * (1 / r1 - 1 / (2 * a))
        lb_out.Text = "Resistance [Ohm]: " & resistance
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The input panel is turned off before calculating so it does not stay open over the
        ' result or the error message.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_r1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_a_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_a.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_a_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_a.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_kappa_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kappa.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kappa.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
