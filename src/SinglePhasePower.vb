' Calculates single-phase power from three text boxes holding current, voltage and power factor,
' and shows the result in lb_out. The second menu item runs the calculation and the first closes
' the form. InputPanel1 is enabled only while one of the three input boxes has focus.
Partial Public Class SinglePhasePower

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each Text is implicitly converted to Decimal, so empty or non-numeric input throws before
    ''' lb_out is written. For example, 2, 230 and 0.9 give 414.
    ''' </summary>
    Public Sub enter()
        Dim current, voltage As Decimal
        current = tb_curr.Text
        Dim power_factor As Decimal
        voltage = tb_v.Text
        power_factor = tb_pfactor.Text
        Dim power As Decimal
        power = current * voltage * power_factor
        lb_out.Text = "Power [W]: " & power
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is turned off before the calculation, whether it succeeds or fails.
        InputPanel1.Enabled = False
        Try
            Call enter()

        Catch ex As Exception
            ' Any exception from enter ends up here, and lb_out keeps its previous text.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, _
                MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' All three input boxes share this pair of focus handlers.
    ''' </summary>
    Private Sub tb_curr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_curr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_pfactor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_pfactor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
