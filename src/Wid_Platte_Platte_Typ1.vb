''' <summary>
''' Computes a resistance from three text-box inputs and shows it in a label. The second menu item
''' hides the input panel and runs the calculation, reporting any failure in a message box. Each
''' text box shows the input panel only while it has focus.
''' </summary>
Public Class Wid_Platte_Platte_Typ1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Sub enter()
        ' Implicit String-to-Decimal conversion throws on empty or non-numeric text, which the
        ' caller catches.
        Dim A As Decimal = tb_flaeche.Text
        Dim d As Decimal = tb_d.Text
        Dim kappa As Decimal = tb_kappa.Text
        Dim R As Decimal
        ' R = d / (kappa * A); e.g. kappa 2, d 10, A 5 gives 0.5 * 2 = 1. A zero kappa or A throws
        ' DivideByZeroException.
        R = (1 / kappa) * (d / A)
        lb_out.Text = "Resistance [Ohm]: " & R
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub tb_flaeche_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_flaeche.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_flaeche_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_flaeche.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_d_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_d.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_d_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_d.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_kappa_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
