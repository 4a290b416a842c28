''' <summary>
''' A form that computes the resistance between two parallel conductors from radius r1, spacing a,
''' length and conductivity kappa. MenuItem2_Click turns off InputPanel1 and calls enter, which
''' reads the four text boxes, evaluates the formula and writes the result to lb_out. Any exception
''' from enter is shown as "Wrong Input". Each text box enables InputPanel1 while it has focus.
''' </summary>
Public Class Wid_Parallele_Leiter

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
        Dim r, l, a, kappa, resistance As Decimal

        ' Text-to-Decimal conversion follows the current culture, and empty or non-numeric text
        ' throws.
        r = tb_r1.Text

        a = tb_a.Text

        l = tb_laenge.Text

        kappa = tb_kappa.Text

        ' The log term is the inverse hyperbolic cosine of a/r: for a/r = 1.25, sqrt(0.5625) =
        ' 0.75 and ln(2) ≈ 0.693, giving about 0.221 when kappa = l = 1. A ratio below 1, or a
        ' zero r, kappa or l, throws during the Decimal division or the assignment.
        resistance = Math.Log((a / r) + Math.Sqrt((a / r) * (a / r) - 1)) / (Math.PI * kappa * l)


        lb_out.Text = "Resistance [Ohm]: " & resistance


    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        InputPanel1.Enabled = False

        Try
            enter()

        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)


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

    Private Sub tb_kappa_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_kappa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kappa.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
