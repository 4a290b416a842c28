' Computes a wire's resistance from a chosen material, a length and a radius, either for direct
' current or for alternating current with skin effect. The load handler fills the combo box with
' material names whose positions index the resistivity table in enter, so the two lists must stay
' in the same order. The radio buttons set the shared mode field, which enter reads to pick the
' formula; mode starts at 0, so DC is used until AC is checked. The second menu item runs enter
' and turns any exception from bad or missing input into a message, while the text boxes' focus
' events switch InputPanel1 on and off.
Partial Public Class Draht_Widerstand
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero selects the DC formula and one the AC formula in enter; no other value is ever
    ''' assigned.
    ''' </summary>
    Private mode As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Draht_Widerstand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim n As Integer
        ' Names are stored by index 0 to 35, and each index must name the same material as the
        ' matching entry of WStdArray in enter, because enter looks up resistivity by the combo
        ' box's SelectedIndex.
        Dim Material(35) As String
        Material(0) = "Aluminium"
        Material(1) = "Antimony"
        Material(2) = "Lead"
        Material(3) = "Bronze"
        Material(4) = "Cadmium"
        Material(5) = "Chrome"
        Material(6) = "Chromenickel"
        Material(7) = "Iron"
        Material(8) = "Germanium"
        Material(9) = "Glass"
        Material(10) = "Mica"
        Material(11) = "Gold"
        Material(12) = "Iridium"
        Material(13) = "Cobalt"
        Material(14) = "Constantan"
        Material(15) = "Copper"
        Material(16) = "Magnesium"
        Material(17) = "Manganin"
        Material(18) = "Brass"
        Material(19) = "Molybdenum"
        Material(20) = "German Silver"
        Material(21) = "Nickel"
        Material(22) = "Palladium"
        Material(23) = "Platinum"
        Material(24) = "Mercury"
        Material(25) = "Rhodium"
        Material(26) = "Selenium"
        Material(27) = "Silver"
        Material(28) = "Silicon"
        Material(29) = "Tantalum"
        Material(30) = "Titanium"
        Material(31) = "Water"
        Material(32) = "Wolfram"
        Material(33) = "Wood's Metal"
        Material(34) = "Zinc"
        Material(35) = "Stannous"
        'List all elements
        cb_material.Items.Clear()
        For n = 0 To 35
            cb_material.Items.Add(Material(n))
        Next n


    End Sub

    Private Sub rb_dc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_dc.CheckedChanged

        ' CheckedChanged also fires for the button being unchecked, so only the newly checked
        ' button writes mode; DC needs no frequency, so that box is disabled.
        If rb_dc.Checked Then
            mode = 0
            tb_frequenz.Enabled = False
        End If

    End Sub

    Private Sub rb_ac_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_ac.CheckedChanged

        If rb_ac.Checked Then
            mode = 1
            tb_frequenz.Enabled = True
        End If

    End Sub
    Public Sub enter()

        Dim frequenz As Integer
        Dim rho, laenge, radius, kappa, delta2 As Decimal
        Dim widerstand As Decimal

        '//// Factors for specific resistance in Ohm*m
        Dim WStdArray(35) As Decimal
        WStdArray(0) = 0.000000027D
        WStdArray(1) = 0.00000042D
        WStdArray(2) = 0.00000021D
        WStdArray(3) = 0.00000008D
        WStdArray(4) = 0.000000077D
        WStdArray(5) = 0.00000013D
        WStdArray(6) = 0.00000105D
        WStdArray(7) = 0.0000001D
        WStdArray(8) = 0.46D
        WStdArray(9) = 500000000000D
        WStdArray(10) = 100000000000000D
        WStdArray(11) = 0.000000022D
        WStdArray(12) = 0.00000007D
        WStdArray(13) = 0.000000075D
        WStdArray(14) = 0.0000005D
        WStdArray(15) = 0.000000017D
        WStdArray(16) = 0.000000045D
        WStdArray(17) = 0.00000043D
        WStdArray(18) = 0.000000085D
        WStdArray(19) = 0.000000055D
        WStdArray(20) = 0.00000033D
        WStdArray(21) = 0.00000008D
        WStdArray(22) = 0.00000011D
        WStdArray(23) = 0.000000098D
        WStdArray(24) = 0.00000097D
        WStdArray(25) = 0.000000045D
        WStdArray(26) = 100000D
        WStdArray(27) = 0.000000016D
        WStdArray(28) = 0.00000059D
        WStdArray(29) = 0.00000015D
        WStdArray(30) = 0.000000048D
        WStdArray(31) = 0.04D
        WStdArray(32) = 0.000000055D
        WStdArray(33) = 0.00000053D
        WStdArray(34) = 0.000000061D
        WStdArray(35) = 0.00000012D

        ' With no material selected SelectedIndex is -1 and this access throws, which the menu
        ' handler reports as wrong input.
        rho = WStdArray(cb_material.SelectedIndex)
        laenge = CDec(tb_laenge.Text)
        ' Radius is typed in millimetres and converted to metres, while length is used as typed,
        ' so a length in metres gives ohms.
        radius = CDbl(tb_radius.Text) * 0.001

        If mode = 0 Then
            ' Copper (1.7e-8) with length 1 and radius 1 mm gives 1.7e-8 / 3.14e-6, about 0.0054
            ' Ohm.
            widerstand = rho * laenge / (radius * radius * Math.PI)
            lb_out.Text = widerstand & " Ohm"
        Else
            If mode = 1 Then
                frequenz = CInt(tb_frequenz.Text)
                kappa = 1 / WStdArray(cb_material.SelectedIndex)
                ' Skin depth squared, 2/(omega*mu0*kappa) with omega = 2*pi*f and mu0 = 4*pi*1e-7.
                ' For copper at 50 Hz it is about 8.6e-5, a depth near 9.3 mm, so a 1 mm wire
                ' keeps its full area and matches DC. A frequency of 0 makes the divisor zero, and
                ' the infinite Double cannot convert to Decimal, so this line throws.
                delta2 = 2 / (2 * Math.PI * frequenz * 4 * Math.PI * 10 ^ -7 * kappa)
                ' The current flows in a skin of area 2*pi*r*depth. Once the depth reaches half the
                ' radius that is the whole cross-section, so R[AC] never falls below R[DC].
                widerstand = rho * laenge / Math.Min(radius * radius * Math.PI, 2 * radius * Math.PI * Math.Sqrt(delta2))
                lb_out.Text = widerstand & " Ohm"
            End If
        End If

    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' The result label is written only at the end of a successful branch, so after any
        ' exception the previous result stays shown.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub tb_frequenz_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_frequenz.GotFocus
        ' All three text boxes follow the same pattern: InputPanel1 is enabled while one of them
        ' has focus and disabled when it loses focus.
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_frequenz_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_frequenz.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_radius_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_radius.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_radius_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_radius.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
