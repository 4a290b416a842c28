''' <summary>
''' Converts a DC motor's horsepower, supply voltage and percent efficiency, typed into three text
''' boxes, into the current it draws. The second menu item runs the calculation and the first closes
''' the form. The soft input panel is shown only while one of the three boxes has focus.
''' </summary>
Public Class DCCurrentHP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    Public Sub enter()

        ' CDec throws on empty or non-numeric text, and the caller catches it.
        Dim hp As Decimal = CDec(Me.tb_hp.Text)
        Dim V As Decimal = CDec(Me.tb_v.Text)
        Dim eff As Decimal = CDec(Me.tb_eff.Text)
        ' Horsepower becomes watts through 746, and efficiency is a percentage, hence the 100. For
        ' example, 1 hp at 100 V and 74.6 gives 746·100/(100·74.6) = 10 A. Zero voltage or
        ' efficiency divides by zero.
        Dim I As Decimal = (hp * 746 * 100) / (V * eff)
        lb_out.Text = "Current [A]: " & I
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is hidden before the Try, so it stays hidden whether or not the calculation
        ' fails.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            ' Every failure gets this one message, and lb_out keeps its earlier text because it is
            ' assigned last.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Each box enables the panel on focus and disables it on losing focus.
    ''' </summary>
    Private Sub tb_hp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_hp.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_hp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_hp.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_eff_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_eff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
