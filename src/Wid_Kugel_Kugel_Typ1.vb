' Computes a resistance from two radii and a conductivity typed into three text boxes, then shows
' the result in a label. A menu item runs the calculation and turns any exception into a message
' box. Each text box enables the input panel while it has focus and disables it on leaving.
Imports System.Math
Public Class Wid_Kugel_Kugel_Typ1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Close()
    End Sub

    Public Sub enter()
        Dim R As Decimal
        Dim r2 As Decimal
        Dim r1 As Decimal
        Dim kappa As Decimal
        ' The Text values convert implicitly to Decimal, so non-numeric text throws here and is
        ' caught by the menu handler.
        r1 = tb_r1.Text
        r2 = tb_r2.Text
        kappa = tb_kappa.Text

        ' For r1 = 1, r2 = 2 and kappa = 1, this gives (1/4π)·(1 − 0.5) ≈ 0.0398.
        R = ((1 / (4 * Math.PI * kappa)) * ((1 / r1) - (1 / r2)))

        lb_out.Text = "Resistance [Ohm]: " & R
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The input panel is disabled before calculating, whether or not enter succeeds.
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

    Private Sub tb_kappa_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
