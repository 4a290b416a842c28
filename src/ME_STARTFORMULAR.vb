''' <summary>
''' The startup window and entry point of the program. Main runs this form as the application's
''' message loop. Each selection in its tree is matched against a fixed chain of node texts, and the
''' matching calculator form is opened modally. Its two menu handlers either close the window, which
''' ends the program, or show a static about box.
''' </summary>
Public Class ME_STARTFORMULAR

    ''' <summary>
    ''' Application.Run blocks until this form closes, so the lifetime of this one window is the
    ''' lifetime of the whole program.
    ''' </summary>
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New ME_STARTFORMULAR)
    End Sub

    ''' <summary>
    ''' InitializeComponent has to run before anything else uses the form, because the controls that
    ''' the Handles clauses below bind to are set up there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Der Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Because this form is the one passed to Application.Run, closing it ends the message loop and
    ''' exits the application, not just this window.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The box has only an OK button, so its DialogResult is ignored and nothing else happens after
    ''' it closes.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        MessageBox.Show("Mobile Electronic 1.5 by Calnonex Hungary Bt. Thank you for purchasing. " + _
            "For customer support, you can now visit www.calnonex.example!", "About", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Each leaf is matched only by its Text, so every string here must equal the Text set in
    ''' InitializeComponent, character for character. Renaming a node there silently disconnects its calculator.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Branches are tested top to bottom and the first exact whole-string match wins. A node
        ' whose text matches none of them, such as a grouping parent, falls through and does
        ' nothing. AfterSelect fires only when the selection changes, so clicking the already
        ' selected leaf again does not reopen its calculator until another node has been selected.
        If e.Node.Text = "Seriel-/Parallel Circuit RLC" Then
            ' Each selection builds a new instance, so no input carries over from an earlier
            ' opening. ShowDialog blocks here until that calculator closes, so only one calculator
            ' is open at a time.
            Dim frmmyform2 As New Form1
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Diode Calculation" Then
            Dim frmmyform2 As New Form2
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ohm's Law" Then
            Dim frmmyform2 As New Form3
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Star-Delta/Delta-Star" Then
            Dim frmmyform2 As New stern_dreieck
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "U and I Calculation for RLC" Then
            Dim frmmyform2 As New spannung_strom
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "AC/DC Resistance (wire)" Then
            Dim frmmyform2 As New Draht_Widerstand
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Plat-Type-Capacitor. Type 1" Then
            Dim frmmyform2 As New Plattenkondensator_Typ1
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Plat-Type-Capacitor. Type 2" Then
            Dim frmmyform2 As New Plattenkondensator_Typ2
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Cylinder-Type-Capacitor. Type 1" Then
            Dim frmmyform2 As New Zylinderkondensator_Typ1
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Cylinder-Type-Capacitor. Type 2" Then
            Dim frmmyform2 As New Zylinderkondensator_Typ2
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ball-Type-Capacitor" Then
            Dim frmmyform2 As New Kugelkondensator
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Parallel Conductor - C" Then
            Dim frmmyform2 As New Parallele_Leiter
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Single Conductor - Ground" Then
            Dim frmmyform2 As New Einzelleiter_Erde
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ball - Ball" Then
            Dim frmmyform2 As New Kugel_Kugel
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ball-Infinite C" Then
            Dim frmmyform2 As New Kugel_unendlich
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Plate-Plate Type 1" Then
            Dim frmmyform2 As New Wid_Platte_Platte_Typ1
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Plate-Plate Type 2" Then
            Dim frmmyform2 As New Wid_Platte_Platte_Typ2
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Cylinder-Cylinder" Then
            Dim frmmyform2 As New Wid_Zylinder_Zylinder
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Quarter-Circle-Bend" Then
            Dim frmmyform2 As New Wid_Viertelkreisbogen
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ball-Ball Type 1" Then
            Dim frmmyform2 As New Wid_Kugel_Kugel_Typ1
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ball-Ball Type 2" Then
            Dim frmmyform2 As New Wid_Kugel_Kugel_Typ2
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Parallel Conductor" Then
            Dim frmmyform2 As New Wid_Parallele_Leiter
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Ball-Infinite" Then
            Dim frmmyform2 As New Wid_Kugel_unendlich
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Parallel, round Conductors" Then
            Dim frmmyform2 As New Ind_Parallele_R_Leiter
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Parallel, rectangular Conductors" Then
            Dim frmmyform2 As New Ind_Parallele_RE_Leiter
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Coaxial-Conductor" Then
            Dim frmmyform2 As New Ind_Koaxialleiter
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Toroid" Then
            Dim frmmyform2 As New Ind_Ringpsule
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Coil with ring core" Then
            Dim frmmyform2 As New Ind_SpuleRingkern
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Long air-core coil" Then
            Dim frmmyform2 As New Ind_langeLuftspule
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Light Calculation" Then
            Dim frmmyform2 As New LumIntLight
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Impedance Calculation" Then
            Dim frmmyform2 As New Impedanz
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Energy/Storage Calculation" Then
            Dim frmmyform2 As New storage_R_L_C
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "DC Current [HP]" Then
            Dim frmmyform2 As New DCCurrentHP
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Single Phase Current [HP]" Then
            Dim frmmyform2 As New SinglePhaseCurrHP
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Three Phase Current [HP]" Then
            Dim frmmyform2 As New ThreePhaseCurrHP
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "DC Current [KW]" Then
            Dim frmmyform2 As New DCCurrentKW
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Single Phase Current [KW]" Then
            Dim frmmyform2 As New SinglePhaseCurrKW
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Three Phase Current [KW]" Then
            Dim frmmyform2 As New ThreePhaseCurrKW
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "DC Horse Power" Then
            Dim frmmyform2 As New DCHorsePower
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Single Phase Horse Power" Then
            Dim frmmyform2 As New SinglePhaseHP
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Three Phase Horse Power" Then
            Dim frmmyform2 As New ThreePhaseHP
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "DC Power" Then
            Dim frmmyform2 As New DCPower
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Single Phase Power" Then
            Dim frmmyform2 As New SinglePhasePower
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Three Phase Power" Then
            Dim frmmyform2 As New ThreePhasePower
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Energy Cost Calculation" Then
            Dim frmmyform2 As New EnergyCostCalc
            frmmyform2.ShowDialog()
        ElseIf e.Node.Text = "Cable Width" Then
            Dim frmmyform2 As New Leitungsquer
            frmmyform2.ShowDialog()
        End If
    End Sub

End Class
