''' <summary>
''' Computes a DC current by dividing the power and voltage typed into two text boxes, then shows
''' the result in a label. MenuItem2 runs the calculation and reports any failure as "Wrong Input",
''' while MenuItem1 closes the form. Focus events on both boxes switch the input panel on while a
''' box is being edited.
''' </summary>
Public Class DCCurrentKW

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    Public Sub enter()

        ' CDec throws on empty or non-numeric text; enter catches nothing itself, so
        ' MenuItem2_Click reports the error.
        Dim p As Decimal = CDec(Me.tb_power.Text)
        Dim v As Decimal = CDec(Me.tb_v.Text)
        Dim i As Decimal
        ' For example, p = 1000 and v = 250 gives i = 4. A voltage of zero throws
        ' DivideByZeroException, which the caller also catches.
        i = p / v
        Me.lb_out.Text = "KW: DC Current [A]: " & i

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is switched off before calculating, so it stays off even when the input is
        ' rejected.
        Me.InputPanel1.Enabled = False
        Try
            Call Me.enter()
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
End Class
