Partial Public Class LumIntLight

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents tb_lumint As System.Windows.Forms.TextBox
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_lumflux As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_solidangle As System.Windows.Forms.TextBox
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LumIntLight))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.rb3 = New System.Windows.Forms.RadioButton
        Me.rb2 = New System.Windows.Forms.RadioButton
        Me.rb1 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.tb_solidangle = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_lumflux = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_lumint = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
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
        'rb3
        '
        Me.rb3.Location = New System.Drawing.Point(168, 192)
        Me.rb3.Size = New System.Drawing.Size(56, 20)
        Me.rb3.Text = "S.A."
        '
        'rb2
        '
        Me.rb2.Location = New System.Drawing.Point(96, 192)
        Me.rb2.Size = New System.Drawing.Size(56, 20)
        Me.rb2.Text = "L.F."
        '
        'rb1
        '
        Me.rb1.Checked = True
        Me.rb1.Location = New System.Drawing.Point(24, 192)
        Me.rb1.Size = New System.Drawing.Size(64, 20)
        Me.rb1.Text = "L.I."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 176)
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.Text = "Select one:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(188, 144)
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.Text = "Sr"
        '
        'tb_solidangle
        '
        Me.tb_solidangle.Location = New System.Drawing.Point(132, 144)
        Me.tb_solidangle.Size = New System.Drawing.Size(48, 20)
        Me.tb_solidangle.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 144)
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.Text = "Solid Angle:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(188, 112)
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.Text = "lumens"
        '
        'tb_lumflux
        '
        Me.tb_lumflux.Location = New System.Drawing.Point(132, 112)
        Me.tb_lumflux.Size = New System.Drawing.Size(48, 20)
        Me.tb_lumflux.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 112)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.Text = "Luminous Flux:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(188, 80)
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.Text = "Cd"
        '
        'tb_lumint
        '
        Me.tb_lumint.Enabled = False
        Me.tb_lumint.Location = New System.Drawing.Point(132, 80)
        Me.tb_lumint.Size = New System.Drawing.Size(48, 20)
        Me.tb_lumint.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Size = New System.Drawing.Size(128, 20)
        Me.Label2.Text = "Luminous Intensity:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(28, 40)
        Me.Label1.Size = New System.Drawing.Size(168, 32)
        Me.Label1.Text = "Light Calculation"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'LumIntLight
        '
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.rb3)
        Me.Controls.Add(Me.rb2)
        Me.Controls.Add(Me.rb1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tb_solidangle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_lumflux)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_lumint)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
