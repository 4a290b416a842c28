' Works out three-phase line current from the power, voltage and power factor typed into three
' text boxes, and shows it in a label. The second menu item runs the calculation and turns any
' failure into one error box; the first closes the form. The input panel is on only while one of
' the three boxes has focus.
Option Strict Off
Imports System

Public Class ThreePhaseCurrKW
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

    Public Sub enter()
        Dim current, power, pfactor, v As Decimal
        ' CDec throws on empty or non-numeric text; nothing is caught here, so the exception
        ' reaches MenuItem2_Click.
        power = CDec(tb_power.Text)
        v = CDec(tb_v.Text)
        pfactor = CDec(tb_pfactor.Text)
        ' 1.732 approximates the square root of 3, e.g. 10000 / (1.732 * 400 * 0.8) ≈ 18.04 A; a
        ' zero voltage or power factor also ends in an exception.
        current = power / (1.732 * v * pfactor)


        lb_out.Text() = "Current [A]: " & current
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Try
            enter()
        Catch exep As Exception
            ' On any failure lb_out keeps its previous text.
            System.Windows.Forms.MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub tb_power_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_power.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_power_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_power.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_pfactor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_pfactor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        InputPanel1.Enabled = False
    End Sub
End Class
