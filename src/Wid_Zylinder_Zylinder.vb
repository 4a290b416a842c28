' Computes a cylinder-shaped resistance from four text boxes and shows it in lb_out. MenuItem2
' starts the calculation through enter, and its Try block turns any parse or arithmetic exception
' into a "Wrong Input" message box. The focus handlers enable InputPanel1 only while one of the
' four inputs has focus. MenuItem1 closes the form.
Partial Public Class Wid_Zylinder_Zylinder
    Inherits System.Windows.Forms.Form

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
    ''' Reads r1, r2, length and kappa as Decimal and writes ln(r2/r1)/(2πκl). Bad input throws, so
    ''' callers must catch, as MenuItem2 does.
    ''' </summary>
    Public Sub enter()

        Dim kappa As Decimal
        Dim r1 As Decimal
        Dim r2 As Decimal
        Dim l As Decimal
        Dim r As Decimal

        r1 = CType(Me.tb_r1.Text, Decimal)
        r2 = CType(Me.tb_r2.Text, Decimal)
        l = CType(Me.tb_laenge.Text, Decimal)
        kappa = CType(Me.tb_kappa.Text, Decimal)
        ' For example, r1=1, r2=2, kappa=1 and l=1 give 0.693/6.283 ≈ 0.110. r1=0 throws
        ' DivideByZeroException. A zero kappa or l, or a negative ratio, gives Infinity or NaN,
        ' and its conversion to Decimal throws.
        r = CType(Math.Log(r2 / r1) / (2 * Math.PI * kappa * l), Decimal)
        Me.lb_out.Text = "Resistance [Ohm]: " & r

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' InputPanel1 is disabled before calculating, so it is off while the result or the error
        ' box is shown.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Each text box's GotFocus and LostFocus pair toggles InputPanel1 in the same way.
    ''' </summary>
    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_r2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r2.LostFocus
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
