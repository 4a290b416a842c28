''' <summary>
''' A form that computes three-phase motor horsepower from current, voltage, efficiency and power
''' factor typed into four text boxes. Choosing MenuItem2 runs enter, which writes the result to
''' lb_out. Each box turns InputPanel1 on while it has focus.
''' </summary>
Public Class ThreePhaseHP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "-------- Menu Items -------------"
    'Exit
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        Me.Close()
    End Sub


#End Region

#Region "-------- THEORY FOR CALCULATIONS -------"

    Public Sub enter()
        Dim power As Decimal
        Dim curr, v, eff, pf As Decimal
        ' Assigning Text to a Decimal converts implicitly; non-numeric text throws here, and
        ' MenuItem2_Click catches it.
        curr = tb_curr.Text
        v = tb_v.Text
        pf = tb_pfactor.Text
        eff = tb_eff.Text
        ' 1.732 approximates the square root of three for three-phase power, and 74600 is 746
        ' watts per horsepower times 100, so eff is read as a percentage. For example, 10 A, 400
        ' V, 90 and 0.8 give 498816 / 74600, about 6.687.
        power = (curr * v * eff * 1.732 * pf) / 74600
        lb_out.Text = "Horse Power: " & power
    End Sub
#End Region


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Try
            enter()
        Catch ex As Exception
            ' Because lb_out is assigned last in enter, a failed calculation leaves the previous
            ' result shown.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub tb_curr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_curr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.LostFocus
        ' Moving between boxes fires LostFocus then GotFocus, so the panel stays enabled.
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

    Private Sub tb_eff_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_eff_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_eff.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
