''' <summary>
''' A form that computes the capacitance of a parallel-plate capacitor with two dielectric layers in
''' series, from an area, two layer thicknesses and two permittivities typed into text boxes. One
''' menu item runs enter, which writes the result into a label; if it throws, an error box is shown
''' instead. Another menu item closes the form. Each input box turns the on-screen input panel on
''' when it gains focus and off when it loses it.
''' </summary>
Public Class Plattenkondensator_Typ2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Has no error handling of its own, so it relies on its caller to catch bad input.
    ''' </summary>
    Public Sub enter()
        Dim cap As Decimal
        Dim eps1 As Decimal
        Dim eps2 As Decimal
        Dim dist1 As Decimal
        Dim dist2 As Decimal
        Dim base As Decimal
        ' CDec parses with the current culture, so empty or non-numeric text throws here before
        ' any arithmetic.
        eps1 = CDec(Me.tb_epsilon1.Text)
        eps2 = CDec(Me.tb_epsilon2.Text)
        base = CDec(Me.tb_flaeche.Text)
        dist1 = CDec(Me.tb_abstand1.Text)
        dist2 = CDec(Me.tb_abstand2.Text)
        ' Two layers in series give area divided by the sum of thickness over permittivity. For
        ' example, area 2, thickness 1 at permittivity 1 and thickness 2 at permittivity 2 gives 2
        ' / (1 + 1) = 1. A zero permittivity, or a zero sum, throws a Decimal division-by-zero
        ' error.
        cap = base / ((dist1 / eps1) + (dist2 / eps2))
        Me.lb_out.Text = "Capacity [F]: " & cap
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is hidden before calculating, so the keyboard closes whether or not the input
        ' parses.
        Me.InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' The same GotFocus/LostFocus pair is repeated for each of the five input boxes.
    ''' </summary>
    Private Sub tb_flaeche_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_flaeche.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_flaeche_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_flaeche.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_abstand1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_abstand1.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_abstand1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_abstand1.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_abstand2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_abstand2.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_abstand2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_abstand2.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon1.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon1.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_epsilon2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon2.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_epsilon2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon2.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub
End Class
