''' <summary>
''' Computes a resistance from a radius and a conductivity typed into two text boxes, showing the
''' result in a label. The second menu item runs the calculation and turns any failure into an error
''' message, and the first menu item closes the form. InputPanel1 is enabled only while either text
''' box has focus.
''' </summary>
Public Class Wid_Kugel_unendlich

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

#Region "Calculate"
    ''' <summary>
    ''' Applies R = 1/(4·π·kappa·r1). For r1 = 0.5 and kappa = 1 this gives 1/(2π), about 0.159 Ohm.
    ''' Non-numeric text makes CDec throw, and the caller catches it.
    ''' </summary>
    Sub enter()
        Dim r1 As Decimal
        Dim kappa As Decimal
        Dim R_inf As Decimal
        r1 = CDec(tb_r1.Text)
        kappa = CDec(tb_kappa.Text)
        ' Math.PI makes this a Double division. A zero input gives Infinity, which cannot convert
        ' to Decimal, so it also throws and ends in the "Wrong Input" message.
        R_inf = 1 / (4 * Math.PI * kappa * r1)
        lb_out.Text = "Resistance [Ohm]: " & R_inf

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is disabled before the calculation, so it closes whether the calculation
        ' succeeds or fails.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            'only correct input can be handled
            MessageBox.Show("Wrong Input", "Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Asterisk, _
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_kappa_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
