' Works out single-phase current from power, voltage and power factor typed into three text boxes,
' and shows it in a label. A menu item runs the calculation, and any exception it raises becomes
' one "Wrong Input" message. Each box's focus handlers show the input panel while the box has
' focus and hide it when focus leaves.
Partial Public Class SinglePhaseCurrKW

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Computes current = power / (voltage × power factor) in Decimal. For example, 1000 / (230 ×
    ''' 0.8) = 1000 / 184 ≈ 5.4348 A.
    ''' </summary>
    Sub enter()
        Dim current As Decimal
        ' Empty or non-numeric text fails the implicit string-to-Decimal conversion and throws;
        ' the caller catches it.
        Dim power As Decimal = tb_power.Text
        Dim voltage As Decimal = tb_v.Text
        Dim pfactor As Decimal = tb_pfactor.Text

        ' A voltage or power factor of zero throws DivideByZeroException, which also shows up as
        ' "Wrong Input".
        current = power / (voltage * pfactor)
        lb_out.Text = "Current [A]: " & current
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Hides the input panel before the result or error message appears.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As System.Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub tb_power_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_power.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_power_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_power.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_pfactor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_pfactor_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
