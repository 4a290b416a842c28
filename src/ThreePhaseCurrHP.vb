''' <summary>
''' Computes three-phase motor current from horsepower, voltage, efficiency and power factor typed
''' into four text boxes, and writes the result to a label. MenuItem2 runs enter inside a Try, so
''' bad input ends in a message box instead of a crash, while MenuItem1 closes the form. Each text
''' box enables the input panel only while it has focus.
''' </summary>
Public Class ThreePhaseCurrHP
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    Sub enter()
        ' The implicit Text-to-Decimal conversion throws on non-numeric or empty text, and enter
        ' has no handler of its own, so it relies on its caller to catch this.
        Dim p As Decimal = Me.tb_power.Text
        Dim v As Decimal = Me.tb_v.Text
        Dim eff As Decimal = Me.tb_eff.Text
        Dim pf As Decimal = Me.tb_pfactor.Text
        ' 746 converts HP to watts and 1.732 approximates root three, while the factor 100 means
        ' efficiency is entered as a percentage. Example: 10 HP, 400 V, 90 and 0.85 give 746000 /
        ' 52999.2, about 14.08 A.
        Dim current As Decimal = (p * 746 * 100) / (1.732 * v * eff * pf)
        lb_out.Text = "HP: three phase Current [A]: " & (current)
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub tb_power_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_power.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_power_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_power.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_pfactor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_pfactor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_eff_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_eff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub
End Class
