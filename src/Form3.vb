' Solves the DC relations among power (TextBox1), voltage (TextBox4), resistance (TextBox3) and
' current (TextBox5). One outer radio button picks a relation, and one inner radio button picks
' which box to fill. The enter method reads the two other boxes as Decimal, computes the result
' and writes it back as text. The outer buttons' CheckedChanged handlers lock the box each
' relation lacks and disable the button that targets it. MenuItem2 runs enter inside a catch-all,
' MenuItem3 resets every box, and the focus handlers keep InputPanel1 on only while a text box has
' focus.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Targets are fixed per button: RadioButton1 fills TextBox1, RadioButton3 fills TextBox4,
    ''' RadioButton4 fills TextBox5 and RadioButton5 fills TextBox3. RadioButton2, RadioButton7,
    ''' RadioButton9 and RadioButton8 or RadioButton11 choose the relation. Each block reads only
    ''' the two boxes it needs, so the target box's current text is ignored. Empty or non-numeric
    ''' text makes CType throw, and the exception reaches the caller.
    ''' </summary>
    Sub enter()
        ' The plain products and quotients are computed in Decimal, while any block that calls
        ' Math.Pow widens its values to Double.
        Dim w, i, r, v As Decimal
        ' W = V·I. Resistance plays no part here, so its box is read-only and its target button is
        ' disabled in this mode.
        If RadioButton2.Checked = True Then

            If RadioButton3.Checked = True Then
                w = CType(TextBox1.Text, Decimal)
                i = CType(TextBox5.Text, Decimal)

                'detection of division by zero

                If i = 0 Then
                    ' On a zero divisor only the message appears, and TextBox4 keeps its previous
                    ' text.
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    ' For example, W = 60 and I = 0.5 give V = 120.
                    TextBox4.Text = CType(w / i, String)
                End If
            End If


            ' This branch works backwards from the same relation: W = V·I. For example, V = 12 and
            ' I = 2 give W = 24.
            If RadioButton1.Checked = True Then
                i = CType(TextBox5.Text, Decimal)
                v = CType(TextBox4.Text, Decimal)
                TextBox1.Text = CType(v * i, String)
            End If

            If RadioButton4.Checked = True Then
                v = CType(TextBox4.Text, Decimal)
                w = CType(TextBox1.Text, Decimal)

                'detection of division by zero

                If v = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    TextBox5.Text = CType(w / v, String)
                End If
            End If
        End If
        ' V = R·I. Power is absent, so TextBox1 is read-only in this mode.
        If RadioButton7.Checked = True Then

            If RadioButton5.Checked = True Then
                v = CType(TextBox4.Text, Decimal)
                i = CType(TextBox5.Text, Decimal)

                'detection of division by zero

                If i = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    ' For example, V = 12 and I = 0.5 give R = 24.
                    TextBox3.Text = CType(v / i, String)
                End If
            End If


            If RadioButton3.Checked = True Then
                i = CType(TextBox5.Text, Decimal)
                r = CType(TextBox3.Text, Decimal)
                TextBox4.Text = CType(r * i, String)
            End If

            If RadioButton4.Checked = True Then
                r = CType(TextBox3.Text, Decimal)
                v = CType(TextBox4.Text, Decimal)

                'detection of division by zero

                If r = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    TextBox5.Text = CType(v / r, String)
                End If
            End If
        End If
        ' W = V²/R. Current is absent, so TextBox5 is read-only and RadioButton4 is disabled in
        ' this mode.
        If RadioButton9.Checked = True Then
            If RadioButton1.Checked = True Then
                r = CType(TextBox3.Text, Decimal)
                v = CType(TextBox4.Text, Decimal)

                'detection of division by zero

                If r = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    ' Math.Pow returns Double, so this division runs in Double, and a zero r would
                    ' yield Infinity instead of throwing. The check above is therefore what keeps
                    ' it out. For example, V = 10 and R = 50 give W = 2.
                    TextBox1.Text = CType(Math.Pow(v, 2) / r, String)
                End If
            End If

            If RadioButton3.Checked = True Then
                r = CType(TextBox3.Text, Decimal)
                w = CType(TextBox1.Text, Decimal)
                ' The square root is taken as the power 0.5 of R·W. For example, R = 100 and W = 4
                ' give V = 20.
                TextBox4.Text = CType(Math.Pow(r * w, 0.5), String)
            End If

            If RadioButton5.Checked = True Then
                v = CType(TextBox4.Text, Decimal)
                w = CType(TextBox1.Text, Decimal)

                'detection of division by zero

                If w = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    ' For example, V = 10 and W = 2 give R = 50.
                    TextBox3.Text = CType(Math.Pow(v, 2) / w, String)
                End If
            End If
        End If

        ' I² = W/R and W = I²·R are one formula, so both buttons use this block.
        If RadioButton8.Checked = True Or RadioButton11.Checked = True Then
            ' W = I²·R. For example, R = 8 and I = 0.5 give W = 2.
            If RadioButton1.Checked = True Then
                r = CType(TextBox3.Text, Decimal)
                i = CType(TextBox5.Text, Decimal)
                TextBox1.Text = CType(r * Math.Pow(i, 2), String)
            End If

            If RadioButton4.Checked = True Then
                r = CType(TextBox3.Text, Decimal)
                w = CType(TextBox1.Text, Decimal)

                'detection of division by zero

                If r = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    ' Here w / r is a Decimal division done before the root is taken. For example,
                    ' W = 8 and R = 2 give I = 2.
                    TextBox5.Text = CType(Math.Pow(w / r, 0.5), String)
                End If
            End If

            If RadioButton5.Checked = True Then
                i = CType(TextBox5.Text, Decimal)
                w = CType(TextBox1.Text, Decimal)

                'detection of division by zero

                If i = 0 Then
                    MessageBox.Show("Division by zero exception", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Else
                    ' For example, W = 18 and I = 3 give R = 18 / 9 = 2.
                    TextBox3.Text = CType(w / Math.Pow(i, 2), String)
                End If
            End If
        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        'close the app.
        Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        'call our working calculator logic function.
        InputPanel1.Enabled = False
        ' Any exception from enter, such as a bad number or a Decimal overflow, ends in one generic
        ' message. Every block writes its box last, so a failure leaves all boxes unchanged.
        Try
            enter()
        Catch ex As Exception
            ' Division by zero is reported inside enter, so this message covers the remaining
            ' exceptions, such as unparsable text.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    'this is how input panel is managed
    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        ' All four boxes use the same pair of handlers: gaining focus turns InputPanel1 on, and
        ' losing it turns it off again.
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        InputPanel1.Enabled = False
    End Sub


    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        'just a warning please calculate in DC not AC
        MessageBox.Show("Please verify that you calculate in DC not in AC!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Each mode handler makes read-only the box for the quantity its relation lacks and disables
    ''' the button that would target it. It also re-enables the other three boxes and buttons, which
    ''' an earlier mode may have locked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        TextBox3.ReadOnly = True
        RadioButton5.Enabled = False
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButton1.Enabled = True
        TextBox4.ReadOnly = False
        TextBox5.ReadOnly = False
        TextBox1.ReadOnly = False
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        TextBox1.ReadOnly = True
        RadioButton1.Enabled = False
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButton5.Enabled = True
        TextBox4.ReadOnly = False
        TextBox5.ReadOnly = False
        TextBox3.ReadOnly = False
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        TextBox5.ReadOnly = True
        RadioButton4.Enabled = False
        RadioButton3.Enabled = True
        RadioButton5.Enabled = True
        RadioButton1.Enabled = True
        TextBox4.ReadOnly = False
        TextBox1.ReadOnly = False
        TextBox3.ReadOnly = False
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        TextBox4.ReadOnly = True
        RadioButton3.Enabled = False
        RadioButton5.Enabled = True
        RadioButton4.Enabled = True
        RadioButton1.Enabled = True
        TextBox1.ReadOnly = False
        TextBox5.ReadOnly = False
        TextBox3.ReadOnly = False
    End Sub

    ''' <summary>
    ''' This handler is identical to RadioButton11's, matching the combined W = I²·R block in enter.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        TextBox4.ReadOnly = True
        RadioButton3.Enabled = False
        RadioButton5.Enabled = True
        RadioButton4.Enabled = True
        RadioButton1.Enabled = True
        TextBox1.ReadOnly = False
        TextBox5.ReadOnly = False
        TextBox3.ReadOnly = False
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' CType(0.0, String) yields "0", so each box is reset to text that parses back to zero.
        TextBox4.Text = CType(0.0, String)
        TextBox1.Text = CType(0.0, String)
        TextBox5.Text = CType(0.0, String)
        TextBox3.Text = CType(0.0, String)
    End Sub

End Class
