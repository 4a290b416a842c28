Partial Class Wid_Viertelkreisbogen

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_kappa As System.Windows.Forms.TextBox
    Friend WithEvents tb_b As System.Windows.Forms.TextBox
    Friend WithEvents tb_r2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_r1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Wid_Viertelkreisbogen))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tb_kappa = New System.Windows.Forms.TextBox()
        Me.tb_b = New System.Windows.Forms.TextBox()
        Me.tb_r2 = New System.Windows.Forms.TextBox()
        Me.tb_r1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -24)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 288)
        '
        'tb_kappa
        '
        Me.tb_kappa.Location = New System.Drawing.Point(112, 168)
        Me.tb_kappa.Text = ""
        '
        'tb_b
        '
        Me.tb_b.Location = New System.Drawing.Point(112, 144)
        Me.tb_b.Text = ""
        '
        'tb_r2
        '
        Me.tb_r2.Location = New System.Drawing.Point(144, 96)
        Me.tb_r2.Size = New System.Drawing.Size(88, 20)
        Me.tb_r2.Text = ""
        '
        'tb_r1
        '
        Me.tb_r1.Location = New System.Drawing.Point(144, 56)
        Me.tb_r1.Size = New System.Drawing.Size(88, 20)
        Me.tb_r1.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 168)
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.Text = "Kappa:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 144)
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.Text = "Width b [m]:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(144, 80)
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.Text = "Radius r2 [m]:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(144, 40)
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.Text = "Radius r1 [m]:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 40)
        Me.PictureBox2.Size = New System.Drawing.Size(128, 96)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 192)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(208, 40)
        Me.lb_out.Text = "Resistance [Ohm]:"
        '
        'Wid_Viertelkreisbogen
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_kappa)
        Me.Controls.Add(Me.tb_b)
        Me.Controls.Add(Me.tb_r2)
        Me.Controls.Add(Me.tb_r1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
