''' <summary>
''' Computes single-phase horsepower from four text boxes and shows the result in a label. The
''' second menu item disables the input panel and runs the calculation. Any exception from the
''' calculation becomes a "Wrong Input" message box. The first menu item closes the form. Each of
''' the four text boxes enables the input panel when it gains focus and disables it when it loses
''' focus, so the panel is enabled only while one of them has focus.
''' </summary>
Public Class SinglePhaseHP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Close()
    End Sub

    Sub enter()

        ' Each Text value is converted to Decimal implicitly, so empty or non-numeric text throws
        ' here and the caller must catch it.
        Dim v, c, f, eff, result As Decimal

        c = tb_curr.Text
        v = tb_v.Text
        eff = tb_eff.Text
        f = tb_pfactor.Text

        ' The product of current, voltage, efficiency and power factor is divided by 74600; for
        ' example 10, 230, 80 and 0.9 give 165600 / 74600, about 2.22.
        result = c * v * eff * f / 74600

        lb_out.Text = "Single Phase HP: " & result
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' The input panel is disabled before calculating, whether or not the input converts.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input" _
                    , "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, _
                        MessageBoxDefaultButton.Button1)
        End Try


    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        InputPanel1.Enabled = True
    End Sub


    Private Sub tb_v_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_curr_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_curr.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_curr_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_curr.LostFocus
        InputPanel1.Enabled = False
    End Sub


    Private Sub tb_pfactor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        InputPanel1.Enabled = True
    End Sub


    Private Sub tb_pfactor_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        InputPanel1.Enabled = False
    End Sub


    Private Sub tb_eff_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_eff.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_eff_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_eff.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
