Partial Class ME_STARTFORMULAR
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ME_STARTFORMULAR))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem3)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "File"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Close"
        '
        'MenuItem3
        '
        Me.MenuItem3.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem3.Text = "Help"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "About"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 272)
        '
        'TreeView1
        '
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(4, 32)
        TreeNode1.Text = "Seriel-/Parallel Circuit RLC"
        TreeNode2.Text = "Diode Calculation"
        TreeNode3.Text = "Ohm's Law"
        TreeNode4.Text = "Star-Delta/Delta-Star"
        TreeNode5.Text = "U and I Calculation for RLC"
        TreeNode6.Text = "AC/DC Resistance (wire)"
        TreeNode7.Text = "Plat-Type-Capacitor. Type 1"
        TreeNode8.Text = "Plat-Type-Capacitor. Type 2"
        TreeNode9.Text = "Cylinder-Type-Capacitor. Type 1"
        TreeNode10.Text = "Cylinder-Type-Capacitor. Type 2"
        TreeNode11.Text = "Ball-Type-Capacitor"
        TreeNode12.Text = "Parallel Conductor - C"
        TreeNode13.Text = "Single Conductor - Ground"
        TreeNode14.Text = "Ball - Ball"
        TreeNode15.Text = "Ball-Infinite C"
        TreeNode16.Nodes.Add(TreeNode7)
        TreeNode16.Nodes.Add(TreeNode8)
        TreeNode16.Nodes.Add(TreeNode9)
        TreeNode16.Nodes.Add(TreeNode10)
        TreeNode16.Nodes.Add(TreeNode11)
        TreeNode16.Nodes.Add(TreeNode12)
        TreeNode16.Nodes.Add(TreeNode13)
        TreeNode16.Nodes.Add(TreeNode14)
        TreeNode16.Nodes.Add(TreeNode15)
        TreeNode16.Text = "Capacity Calculation"
        TreeNode17.Text = "Plate-Plate Type 1"
        TreeNode18.Text = "Plate-Plate Type 2"
        TreeNode19.Text = "Cylinder-Cylinder"
        TreeNode20.Text = "Quarter-Circle-Bend"
        TreeNode21.Text = "Ball-Ball Type 1"
        TreeNode22.Text = "Ball-Ball Type 2"
        TreeNode23.Text = "Parallel Conductor"
        TreeNode24.Text = "Ball-Infinite"
        TreeNode25.Nodes.Add(TreeNode17)
        TreeNode25.Nodes.Add(TreeNode18)
        TreeNode25.Nodes.Add(TreeNode19)
        TreeNode25.Nodes.Add(TreeNode20)
        TreeNode25.Nodes.Add(TreeNode21)
        TreeNode25.Nodes.Add(TreeNode22)
        TreeNode25.Nodes.Add(TreeNode23)
        TreeNode25.Nodes.Add(TreeNode24)
        TreeNode25.Text = "Resistance Calculation"
        TreeNode26.Text = "Parallel, round Conductors"
        TreeNode27.Text = "Parallel, rectangular Conductors"
        TreeNode28.Text = "Coaxial-Conductor"
        TreeNode29.Text = "Toroid"
        TreeNode30.Text = "Coil with ring core"
        TreeNode31.Text = "Long air-core coil"
        TreeNode32.Nodes.Add(TreeNode26)
        TreeNode32.Nodes.Add(TreeNode27)
        TreeNode32.Nodes.Add(TreeNode28)
        TreeNode32.Nodes.Add(TreeNode29)
        TreeNode32.Nodes.Add(TreeNode30)
        TreeNode32.Nodes.Add(TreeNode31)
        TreeNode32.Text = "Inductance Calculation"
        TreeNode33.Text = "Light Calculation"
        TreeNode34.Text = "Impedance Calculation"
        TreeNode35.Text = "Energy/Storage Calculation"
        TreeNode36.Text = "DC Current [HP]"
        TreeNode37.Text = "Single Phase Current [HP]"
        TreeNode38.Text = "Three Phase Current [HP]"
        TreeNode39.Text = "DC Current [KW]"
        TreeNode40.Text = "Single Phase Current [KW]"
        TreeNode41.Text = "Three Phase Current [KW]"
        TreeNode42.Text = "DC Horse Power"
        TreeNode43.Text = "Single Phase Horse Power"
        TreeNode44.Text = "Three Phase Horse Power"
        TreeNode45.Text = "DC Power"
        TreeNode46.Text = "Single Phase Power"
        TreeNode47.Text = "Three Phase Power"
        TreeNode48.Text = "Energy Cost Calculation"
        TreeNode49.Text = "Cable Width"
        Me.TreeView1.Nodes.Add(TreeNode1)
        Me.TreeView1.Nodes.Add(TreeNode2)
        Me.TreeView1.Nodes.Add(TreeNode3)
        Me.TreeView1.Nodes.Add(TreeNode4)
        Me.TreeView1.Nodes.Add(TreeNode5)
        Me.TreeView1.Nodes.Add(TreeNode6)
        Me.TreeView1.Nodes.Add(TreeNode16)
        Me.TreeView1.Nodes.Add(TreeNode25)
        Me.TreeView1.Nodes.Add(TreeNode32)
        Me.TreeView1.Nodes.Add(TreeNode33)
        Me.TreeView1.Nodes.Add(TreeNode34)
        Me.TreeView1.Nodes.Add(TreeNode35)
        Me.TreeView1.Nodes.Add(TreeNode36)
        Me.TreeView1.Nodes.Add(TreeNode37)
        Me.TreeView1.Nodes.Add(TreeNode38)
        Me.TreeView1.Nodes.Add(TreeNode39)
        Me.TreeView1.Nodes.Add(TreeNode40)
        Me.TreeView1.Nodes.Add(TreeNode41)
        Me.TreeView1.Nodes.Add(TreeNode42)
        Me.TreeView1.Nodes.Add(TreeNode43)
        Me.TreeView1.Nodes.Add(TreeNode44)
        Me.TreeView1.Nodes.Add(TreeNode45)
        Me.TreeView1.Nodes.Add(TreeNode46)
        Me.TreeView1.Nodes.Add(TreeNode47)
        Me.TreeView1.Nodes.Add(TreeNode48)
        Me.TreeView1.Nodes.Add(TreeNode49)
        Me.TreeView1.SelectedImageIndex = 1
        Me.TreeView1.Size = New System.Drawing.Size(232, 192)
        '
        'ImageList1
        '
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.ImageList1.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        '
        'ME_STARTFORMULAR
        '
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
