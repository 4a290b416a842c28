Partial Class SinglePhaseCurrHP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_power As System.Windows.Forms.TextBox
    Friend WithEvents tb_v As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_pfactor As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_eff As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SinglePhaseCurrHP))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_power = New System.Windows.Forms.TextBox
        Me.tb_v = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_pfactor = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_eff = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lb_out = New System.Windows.Forms.TextBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Size = New System.Drawing.Size(216, 32)
        Me.Label1.Text = "Single Phase Current"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.Text = "Horse Power:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_power
        '
        Me.tb_power.Location = New System.Drawing.Point(112, 72)
        Me.tb_power.Text = ""
        '
        'tb_v
        '
        Me.tb_v.Location = New System.Drawing.Point(112, 96)
        Me.tb_v.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 96)
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.Text = "Voltage [V]:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_pfactor
        '
        Me.tb_pfactor.Location = New System.Drawing.Point(112, 120)
        Me.tb_pfactor.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 120)
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.Text = "Power Factor:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_eff
        '
        Me.tb_eff.Location = New System.Drawing.Point(112, 144)
        Me.tb_eff.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 144)
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.Text = "Efficiency [%]:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 168)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(196, 48)
        Me.lb_out.Text = "HP: single phase Current [A]:"
        '
        'SinglePhaseCurrHP
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_eff)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_pfactor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_v)
        Me.Controls.Add(Me.tb_power)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
