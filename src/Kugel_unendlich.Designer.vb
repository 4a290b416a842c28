Partial Class Kugel_unendlich
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_epsilon As System.Windows.Forms.TextBox
    Friend WithEvents tb_r1 As System.Windows.Forms.TextBox
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

#End Region

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Kugel_unendlich))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tb_epsilon = New System.Windows.Forms.TextBox
        Me.tb_r1 = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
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
        'tb_epsilon
        '
        Me.tb_epsilon.Location = New System.Drawing.Point(120, 144)
        Me.tb_epsilon.Text = ""
        '
        'tb_r1
        '
        Me.tb_r1.Location = New System.Drawing.Point(120, 120)
        Me.tb_r1.Text = ""
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(16, 144)
        Me.label2.Size = New System.Drawing.Size(100, 16)
        Me.label2.Text = "Epsilon:"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(16, 120)
        Me.label1.Size = New System.Drawing.Size(100, 16)
        Me.label1.Text = "Radius r1 [m]:"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(64, 40)
        Me.PictureBox2.Size = New System.Drawing.Size(100, 64)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 168)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(204, 40)
        Me.lb_out.Text = "Capacity [F]:"
        '
        'Kugel_unendlich
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_epsilon)
        Me.Controls.Add(Me.tb_r1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem

End Class
