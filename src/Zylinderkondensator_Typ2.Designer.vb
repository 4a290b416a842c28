Partial Class Zylinderkondensator_Typ2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_epsilon1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_epsilon2 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_r2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_r3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents tb_laenge As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents tb_r1 As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Zylinderkondensator_Typ2))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tb_epsilon2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tb_epsilon1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tb_laenge = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tb_r3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_r2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tb_r1 = New System.Windows.Forms.TextBox()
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -24)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        Me.tb_epsilon2.Location = New System.Drawing.Point(8, 216)
        Me.tb_epsilon2.Size = New System.Drawing.Size(80, 20)
        Me.tb_epsilon2.Text = ""
        Me.Label6.Location = New System.Drawing.Point(8, 200)
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.Text = "Epsilon 2:"
        Me.tb_epsilon1.Location = New System.Drawing.Point(8, 176)
        Me.tb_epsilon1.Size = New System.Drawing.Size(80, 20)
        Me.tb_epsilon1.Text = ""
        Me.Label5.Location = New System.Drawing.Point(8, 160)
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.Text = "Epsilon 1:"
        Me.tb_laenge.Location = New System.Drawing.Point(124, 176)
        Me.tb_laenge.Text = ""
        Me.Label4.Location = New System.Drawing.Point(124, 160)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.Text = "Length l [m]:"
        Me.tb_r3.Location = New System.Drawing.Point(124, 136)
        Me.tb_r3.Text = ""
        Me.Label3.Location = New System.Drawing.Point(124, 120)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Radius r3 [m]:"
        Me.tb_r2.Location = New System.Drawing.Point(124, 96)
        Me.tb_r2.Text = ""
        Me.Label2.Location = New System.Drawing.Point(124, 80)
        Me.Label2.Text = "Radius r2 [m]:"
        Me.tb_r1.Location = New System.Drawing.Point(124, 56)
        Me.tb_r1.Text = ""
        Me.Label1.Location = New System.Drawing.Point(124, 40)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Radius r1 [m]:"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 40)
        Me.PictureBox2.Size = New System.Drawing.Size(104, 104)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        Me.lb_out.Location = New System.Drawing.Point(96, 200)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(136, 40)
        Me.lb_out.Text = "Capacity [F]:"
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_epsilon2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tb_epsilon1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_laenge)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_r3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_r2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tb_r1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

#End Region

End Class
