Partial Public Class Ind_langeLuftspule
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_n As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_r As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_l As System.Windows.Forms.TextBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Ind_langeLuftspule))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tb_n = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tb_r = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_l = New System.Windows.Forms.TextBox()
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -40)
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
        Me.PictureBox3.Location = New System.Drawing.Point(8, 32)
        Me.PictureBox3.Size = New System.Drawing.Size(128, 96)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 136)
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.Text = "Winding number N:"
        '
        'tb_n
        '
        Me.tb_n.Location = New System.Drawing.Point(136, 136)
        Me.tb_n.Size = New System.Drawing.Size(96, 20)
        Me.tb_n.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 40)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Radius R [m]:"
        '
        'tb_r
        '
        Me.tb_r.Location = New System.Drawing.Point(136, 56)
        Me.tb_r.Size = New System.Drawing.Size(96, 20)
        Me.tb_r.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(136, 80)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Length l [m]:"
        '
        'tb_l
        '
        Me.tb_l.Location = New System.Drawing.Point(136, 96)
        Me.tb_l.Size = New System.Drawing.Size(96, 20)
        Me.tb_l.Text = ""
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(24, 168)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(192, 40)
        Me.lb_out.Text = "Inductance [H]:"
        '
        'Ind_langeLuftspule
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.tb_l)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_r)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tb_n)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem

#End Region

End Class
