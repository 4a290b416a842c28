<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ind_SpuleRingkern
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Ind_SpuleRingkern))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.tb_n = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tb_mur = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_b = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tb_r1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tb_r2 = New System.Windows.Forms.TextBox()
        Me.lb_out = New System.Windows.Forms.TextBox()
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Calculate"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -32)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(16, 40)
        Me.PictureBox3.Size = New System.Drawing.Size(88, 80)
        '
        'tb_n
        '
        Me.tb_n.Location = New System.Drawing.Point(128, 104)
        Me.tb_n.Text = ""
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(120, 40)
        Me.CheckBox1.Text = "specify µr"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(112, 64)
        Me.Label1.Text = "µr:"
        '
        'tb_mur
        '
        Me.tb_mur.Enabled = False
        Me.tb_mur.Location = New System.Drawing.Point(128, 64)
        Me.tb_mur.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(128, 88)
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.Text = "Winding number N:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(64, 128)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Width b [m]:"
        '
        'tb_b
        '
        Me.tb_b.Location = New System.Drawing.Point(128, 128)
        Me.tb_b.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 152)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.Text = "Radius r1 [m]:"
        '
        'tb_r1
        '
        Me.tb_r1.Location = New System.Drawing.Point(16, 168)
        Me.tb_r1.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(128, 152)
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.Text = "Radius r2 [m]:"
        '
        'tb_r2
        '
        Me.tb_r2.Location = New System.Drawing.Point(128, 168)
        Me.tb_r2.Text = ""
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 192)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(212, 40)
        Me.lb_out.Text = "Inductance [H]:"
        '
        'Ind_SpuleRingkern
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.tb_r2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_r1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_b)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tb_mur)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.tb_n)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_n As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_mur As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_b As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_r1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_r2 As System.Windows.Forms.TextBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

#End Region

End Class
