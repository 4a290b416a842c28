''' <summary>
''' Reads four numbers from text boxes and shows a capacitance computed from them, in farads. Each
''' text box turns the input panel on while it has focus and off when it loses focus. The second
''' menu item turns the panel off and then runs enter, and any error there ends in one "Wrong Input"
''' message.
''' </summary>
Public Class Einzelleiter_Erde

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie alle Initialisierungen nach dem Aufruf von InitializeComponent() hinzu.

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub
    Sub enter()
        Dim L, a, r1, epsilon, c As System.Decimal
        epsilon = CDec(tb_epsilon.Text)
        L = CDec(tb_laenge.Text)
        a = CDec(tb_a.Text)
        r1 = CDec(tb_r1.Text)

        ' The logarithm term equals arcosh(a/r1): for a/r1 = 1.25 it is ln(1.25 + 0.75) = ln 2 ≈
        ' 0.693. A ratio below 1 gives NaN, and a ratio of exactly 1 divides by zero; turning
        ' either Double result into Decimal throws.
        c = (System.Math.PI * 2 * epsilon * L) / _
                    (System.Math.Log(a / r1 + System.Math.Sqrt((a / r1) * (a / r1) - 1)))

        lb_out.Text = "Capacity [F]: " & c

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        InputPanel1.Enabled = False
        Try
            ' Non-numeric text, an r1 of zero, or a ratio with no real result all throw inside
            ' enter and land here.
            Call enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus

        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus

        InputPanel1.Enabled = False
    End Sub
    Private Sub tb_a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_a.GotFocus

        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_a.LostFocus

        InputPanel1.Enabled = False
    End Sub
    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus

        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus

        InputPanel1.Enabled = False
    End Sub
    Private Sub tb_epsilon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus

        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus

        InputPanel1.Enabled = False
    End Sub
End Class
