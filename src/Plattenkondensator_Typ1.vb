' Computes a plate capacitor's capacity from the three text boxes and shows it in lb_out. Menu
' item 2 hides the input panel and runs enter, turning any failure into a message box, while menu
' item 1 closes the form. Each text box shows the input panel while it has focus.
Partial Public Class Plattenkondensator_Typ1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Sub enter()

        Dim Epsilon, Flaeche, Abstand As Decimal
        Dim Kapazitaet As Decimal


        ' CDec parses with the current culture, so empty or non-numeric text throws here and
        ' MenuItem2_Click reports it.
        Epsilon = CDec(tb_epsilon.Text)
        Flaeche = CDec(tb_flaeche.Text)
        Abstand = CDec(tb_abstand.Text)


        ' Decimal division, so an Abstand of zero throws instead of giving infinity; for example 2
        ' * (6 / 3) gives 4.
        Kapazitaet = Epsilon * (Flaeche / Abstand)

        lb_out.Text = "Capacity [F]: " & Kapazitaet

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        ' The panel is hidden first, so it stays hidden whether enter succeeds or fails.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Asterisk, _
            MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub tb_flaeche_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_flaeche.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_flaeche_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_flaeche.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_abstand_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_abstand.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_abstand_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_abstand.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
