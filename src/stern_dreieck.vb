' Turns three numbers typed into TextBox1 to TextBox3 into three results in TextBox4 to TextBox6,
' using one of two formula sets. MenuItem3 runs enter1 and MenuItem4 runs enter2. Each menu
' handler wraps its routine in a Try, so any conversion or arithmetic error becomes one message
' box. The input panel is on while an input box has focus and off otherwise.
Option Strict Off
Option Explicit On

Partial Public Class stern_dreieck
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each result is a sum of two inputs plus their product over the third: with R=S=T=3, each box
    ''' gets 3+3+9/3 = 9. Label9 to Label11 caption this mode.
    ''' </summary>
    Sub enter1()
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = True
        Label10.Visible = True
        Label11.Visible = True
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        Dim R, S, T As Decimal
        ' With Option Strict Off the text converts implicitly, so non-numeric input throws here
        ' and the caller shows "Wrong Input". The labels have already switched and the outputs
        ' are cleared, so no old result stands under the new labels.
        R = TextBox1.Text
        S = TextBox2.Text
        T = TextBox3.Text
        ' Decimal division by zero throws DivideByZeroException. T=0 fails on this line, while R=0
        ' or S=0 fails on a later line, and the handler catches it.
        TextBox4.Text = R + S + R * S / T
        TextBox5.Text = S + T + S * T / R
        TextBox6.Text = R + T + R * T / S
    End Sub
    ''' <summary>
    ''' Each result is a pair product over R+S+T, so R=S=T=9 gives 81/27 = 3 each, undoing enter1's
    ''' 9. Label6 to Label8 caption this mode.
    ''' </summary>
    Sub enter2()
        Label6.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        Dim R, S, T As Decimal
        R = TextBox1.Text
        S = TextBox2.Text
        T = TextBox3.Text
        ' All three lines share one denominator, so inputs summing to zero throw here.
        TextBox4.Text = T * R / (R + S + T)
        TextBox5.Text = S * R / (R + S + T)
        TextBox6.Text = T * S / (R + S + T)
    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Switched off first, so the panel is closed whether the calculation succeeds or the error
        ' box appears.
        InputPanel1.Enabled = False
        Try
            enter1()
        Catch exc As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        InputPanel1.Enabled = False
        Try
            enter2()
        Catch exc As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' Each input box turns the panel on while it has focus, and its LostFocus handler turns it
        ' off again.
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
