''' <summary>
''' The start window as Sub Main runs it: its tree opens one calculator per leaf.
''' </summary>
Public Class StartWindowTests

    ''' <summary>
    ''' Maps each leaf's text to the single name that Modal.Shown should report when that leaf is
    ''' selected. The keys are also the full list of leaves the tree must have.
    ''' </summary>
    Private Shared ReadOnly DialogOf As New Dictionary(Of String, String) From {
        {"Seriel-/Parallel Circuit RLC", "Form1"}, {"Diode Calculation", "Form2"}, {"Ohm's Law", "Form3"},
        {"Star-Delta/Delta-Star", "stern_dreieck"}, {"U and I Calculation for RLC", "spannung_strom"},
        {"AC/DC Resistance (wire)", "Draht_Widerstand"}, {"Plat-Type-Capacitor. Type 1", "Plattenkondensator_Typ1"},
        {"Plat-Type-Capacitor. Type 2", "Plattenkondensator_Typ2"}, {"Cylinder-Type-Capacitor. Type 1", "Zylinderkondensator_Typ1"},
        {"Cylinder-Type-Capacitor. Type 2", "Zylinderkondensator_Typ2"}, {"Ball-Type-Capacitor", "Kugelkondensator"},
        {"Parallel Conductor - C", "Parallele_Leiter"}, {"Single Conductor - Ground", "Einzelleiter_Erde"},
        {"Ball - Ball", "Kugel_Kugel"}, {"Ball-Infinite C", "Kugel_unendlich"},
        {"Plate-Plate Type 1", "Wid_Platte_Platte_Typ1"}, {"Plate-Plate Type 2", "Wid_Platte_Platte_Typ2"},
        {"Cylinder-Cylinder", "Wid_Zylinder_Zylinder"}, {"Quarter-Circle-Bend", "Wid_Viertelkreisbogen"},
        {"Ball-Ball Type 1", "Wid_Kugel_Kugel_Typ1"}, {"Ball-Ball Type 2", "Wid_Kugel_Kugel_Typ2"},
        {"Parallel Conductor", "Wid_Parallele_Leiter"}, {"Ball-Infinite", "Wid_Kugel_unendlich"},
        {"Parallel, round Conductors", "Ind_Parallele_R_Leiter"}, {"Parallel, rectangular Conductors", "Ind_Parallele_RE_Leiter"},
        {"Coaxial-Conductor", "Ind_Koaxialleiter"}, {"Toroid", "Ind_Ringpsule"}, {"Coil with ring core", "Ind_SpuleRingkern"},
        {"Long air-core coil", "Ind_langeLuftspule"}, {"Light Calculation", "LumIntLight"},
        {"Impedance Calculation", "Impedanz"}, {"Energy/Storage Calculation", "storage_R_L_C"},
        {"DC Current [HP]", "DCCurrentHP"}, {"Single Phase Current [HP]", "SinglePhaseCurrHP"},
        {"Three Phase Current [HP]", "ThreePhaseCurrHP"}, {"DC Current [KW]", "DCCurrentKW"},
        {"Single Phase Current [KW]", "SinglePhaseCurrKW"}, {"Three Phase Current [KW]", "ThreePhaseCurrKW"},
        {"DC Horse Power", "DCHorsePower"}, {"Single Phase Horse Power", "SinglePhaseHP"},
        {"Three Phase Horse Power", "ThreePhaseHP"}, {"DC Power", "DCPower"}, {"Single Phase Power", "SinglePhasePower"},
        {"Three Phase Power", "ThreePhasePower"}, {"Energy Cost Calculation", "EnergyCostCalc"}, {"Cable Width", "Leitungsquer"}}

    ''' <summary>
    ''' Flattens the tree depth first, putting each node before its children and keeping siblings in
    ''' order, so the first leaf comes ahead of every later leaf in the list.
    ''' </summary>
    Private Shared Function AllNodes(ByVal nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        Return nodes.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(AllNodes(n.Nodes)))
    End Function

    ''' <summary>
    ''' Shows a new start window; when its tree takes the focus it selects and opens its first leaf.
    ''' </summary>
    Private Shared Function Shown() As ME_STARTFORMULAR
        Dim start As New ME_STARTFORMULAR
        Modal.Shown(Sub()
                        start.Show()
                        ' DoEvents processes the window's pending messages, such as loading and
                        ' focus, before the action returns.
                        Application.DoEvents()
                    End Sub)
        Return start
    End Function

    <Fact>
    Sub EachLeafOpensItsDialogWhoseExitClosesIt()
        Dim start As ME_STARTFORMULAR = Shown()
        Dim nodes As List(Of TreeNode) = AllNodes(start.TreeView1.Nodes).ToList()
        ' Both sides are sorted, so the tree's order does not matter, but counts do: a leaf text
        ' that appears twice in the tree makes the sequences differ, because the dictionary holds
        ' each key once.
        Assert.Equal(DialogOf.Keys.OrderBy(Function(t) t), nodes.Where(Function(n) n.Nodes.Count = 0).Select(Function(n) n.Text).OrderBy(Function(t) t))
        ' Backwards, so the first leaf, which the tree may have selected itself, is selected anew.
        nodes.Reverse()
        For Each node As TreeNode In nodes
            ' Branch nodes get an empty expected list, since selecting one must open nothing.
            Dim expected As String() = If(DialogOf.ContainsKey(node.Text), {DialogOf(node.Text)}, {})
            ' Setting SelectedNode from code runs the tree's selection handling. exitByMenu is
            ' passed so that every leaf's dialog is ended through its menu, as the test name
            ' requires.
            Assert.Equal(expected, Modal.Shown(Sub() start.TreeView1.SelectedNode = node, exitByMenu:=True))
        Next
        start.Close()
    End Sub

    <Fact>
    Sub HelpAboutShowsTheAboutMessage()
        Dim start As ME_STARTFORMULAR = Shown()
        Dim seen As List(Of String) = Modal.Shown(Sub() start.MenuItem4.PerformClick())
        ' The window is closed before the assertion, so a failed assertion does not leave it open
        ' for later tests.
        start.Close()
        Assert.Equal({"Mobile Electronic 1.5 by Calnonex Hungary Bt. Thank you for purchasing. " &
                      "For customer support, you can now visit www.calnonex.example!"}, seen)
    End Sub

    <Fact>
    Sub MainRunsTheStartWindowUntilFileClose()
        ' closed records that File › Close was clicked, and it keeps later ticks from clicking
        ' again.
        Dim closed As Boolean
        Dim timer As New Timer()
        ' The timer ticks while Main is running and checks every 50 ms for the start window.
        timer.Interval = 50
        AddHandler timer.Tick,
            Sub()
                Dim start As ME_STARTFORMULAR = Application.OpenForms.OfType(Of ME_STARTFORMULAR)().FirstOrDefault()
                ' Only once no dialog is open over it, File › Close can be clicked.
                If start IsNot Nothing AndAlso Application.OpenForms.Count = 1 AndAlso Not closed Then
                    ' The flag is set before the click, so a tick handled during the click cannot
                    ' click a second time.
                    closed = True
                    start.MenuItem2.PerformClick()
                End If
            End Sub
        timer.Start()
        Modal.Shown(Sub() ME_STARTFORMULAR.Main())
        ' The timer is stopped so that it cannot fire during later tests.
        timer.Stop()
        ' This is true only if a tick found the start window with nothing open over it and clicked
        ' File › Close.
        Assert.True(closed)
    End Sub

End Class
