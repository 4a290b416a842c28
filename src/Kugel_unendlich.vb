''' <summary>
''' Form that reads two numbers from text boxes, multiplies them by 4π and shows the product as a
''' capacity in farads; its input panel is enabled only while either text box has focus.
''' </summary>
Public Class Kugel_unendlich

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Public Sub enter()
        Dim cap As Decimal
        Dim r1 As Decimal
        Dim Eps As Decimal

        ' Assigning the text to a Decimal converts it implicitly, so non-numeric text throws here
        ' and the caller's Catch reports it.
        r1 = Me.tb_r1.Text()
        Eps = Me.tb_epsilon.Text()
        ' Math.PI makes this a Double product that is converted back to Decimal; for example, r1 =
        ' 2 and Eps = 1 give about 25.13.
        cap = 4 * System.Math.PI * Eps * r1
        Me.lb_out.Text = "Capacity [F]: " & cap

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Disables the input panel before computing, whether or not the input turns out valid.
        Me.InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

End Class
