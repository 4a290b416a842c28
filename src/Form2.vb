' Divides the number in TextK by the one in TextIf and shows the quotient in TextR when MenuItem2
' is clicked, while MenuItem1 closes the form. The input panel is enabled while either entry box
' has focus, and disabled when focus leaves or a calculation starts.
Partial Public Class Form2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Both boxes are parsed as Decimal before dividing, so 10 and 4 give 2.5. Non-numeric text or
    ''' a zero in TextIf throws before TextR is assigned.
    ''' </summary>
    Public Sub enter()
        Dim _ib, _ukt As Decimal
        _ukt = CType(TextK.Text, Decimal)
        _ib = CType(TextIf.Text, Decimal)
        TextR.Text = CType((_ukt / _ib), String)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        InputPanel1.Enabled = False

        ' Every failure in enter ends in one "Wrong Input" message, and TextR keeps its old value.
        Try
            Call enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub TextK_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextK.GotFocus
        ' The matching LostFocus handler disables the panel again.
        InputPanel1.Enabled = True

    End Sub

    Private Sub TextK_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextK.LostFocus
        InputPanel1.Enabled = False

    End Sub

    Private Sub TextIf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextIf.GotFocus
        InputPanel1.Enabled = True

    End Sub

    Private Sub TextIf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextIf.LostFocus
        InputPanel1.Enabled = False

    End Sub
End Class
