Partial Class Wid_Platte_Platte_Typ1
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_kappa As System.Windows.Forms.TextBox
    Friend WithEvents tb_d As System.Windows.Forms.TextBox
    Friend WithEvents tb_flaeche As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

    'Freihalteraum für den Windows Form-Designer.
    'Der Code kann mit dem Windows Form-Designer bearbeitet werden.  
    'Verwenden Sie nicht den Code-Editor zur Bearbeitung.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Wid_Platte_Platte_Typ1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tb_kappa = New System.Windows.Forms.TextBox()
        Me.tb_d = New System.Windows.Forms.TextBox()
        Me.tb_flaeche = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lb_out = New System.Windows.Forms.TextBox()
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel()
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem2.Text = "Calculate"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -40)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        Me.tb_kappa.Location = New System.Drawing.Point(124, 136)
        Me.tb_kappa.Text = ""
        Me.tb_d.Location = New System.Drawing.Point(124, 96)
        Me.tb_d.Text = ""
        Me.tb_flaeche.Location = New System.Drawing.Point(124, 56)
        Me.tb_flaeche.Text = ""
        Me.Label3.Location = New System.Drawing.Point(120, 120)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Kappa:"
        Me.Label2.Location = New System.Drawing.Point(120, 80)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Distance d [m]:"
        Me.Label1.Location = New System.Drawing.Point(120, 40)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Area A [m2]:"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 40)
        Me.PictureBox2.Size = New System.Drawing.Size(100, 104)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        Me.lb_out.Location = New System.Drawing.Point(16, 168)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(208, 48)
        Me.lb_out.Text = "Resistance [Ohm]:"
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_kappa)
        Me.Controls.Add(Me.tb_d)
        Me.Controls.Add(Me.tb_flaeche)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

#End Region

End Class
