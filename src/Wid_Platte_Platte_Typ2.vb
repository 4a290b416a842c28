' Computes a resistance from five numeric text boxes on a Windows CE form and shows it in a label.
' MenuItem2 runs the calculation through enter, and any failure becomes a "Wrong Input" message.
' Each text box shows the soft input panel while it has focus and hides it when focus leaves.
' MenuItem1 closes the form.
Imports Microsoft.WindowsCE.Forms

Partial Public Class Wid_Platte_Platte_Typ2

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
    ''' Text is converted to Decimal implicitly, so non-numeric or empty input throws here. Zero in
    ''' the area or either kappa box throws on division. The caller catches both cases.
    ''' </summary>
    Sub enter()
        Dim a_f As Decimal = (tb_flaeche.Text)
        Dim d1 As Decimal = (tb_d1.Text)
        Dim d2 As Decimal = (tb_d2.Text)
        Dim k1 As Decimal = (tb_kappa1.Text)
        Dim k2 As Decimal = (tb_kappa2.Text)

        ' Adds d/kappa for each of the two layers and divides the sum by the area. For example,
        ' area 2, d1 1, kappa1 0.5, d2 2 and kappa2 4 give (1/2)*(2+0.5) = 1.25.
        Dim Resistance As Decimal = (1 / a_f) * (d1 / k1 + d2 / k2)
        lb_out.Text = "Resistance [Ohm]: " & Resistance
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Hides the soft keyboard before calculating, so the result label or error box is not
        ' covered.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Asterisk, _
            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_flaeche_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_flaeche.GotFocus
        ' Every text box pairs GotFocus and LostFocus handlers this way, so the keyboard follows
        ' the focus.
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_flaeche_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_flaeche.LostFocus
        InputPanel1.Enabled = False
    End Sub


    Private Sub tb_d1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_d1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_d1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_d1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_d2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_d2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_d2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_d2.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_kappa1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kappa1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kappa1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_kappa2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kappa2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kappa2.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
