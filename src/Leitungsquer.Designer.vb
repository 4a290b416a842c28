Partial Class Leitungsquer
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents querschnitt As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cb_material As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents verlegeart As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents adern As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Leitungsquer))
        Me.lb_out = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.querschnitt = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cb_material = New System.Windows.Forms.ComboBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.label = New System.Windows.Forms.Label
        Me.verlegeart = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.adern = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(24, 202)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(192, 40)
        Me.lb_out.Text = "Horse Power:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 170)
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.Text = "Efficiency [%]:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Start"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -24)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 304)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem4)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Exit"
        '
        'MenuItem4
        '
        Me.MenuItem4.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem4.Text = "Option"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "Temperature"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(56, 40)
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.Text = "Width:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'querschnitt
        '
        Me.querschnitt.Location = New System.Drawing.Point(136, 40)
        Me.querschnitt.Size = New System.Drawing.Size(80, 21)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 192)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(192, 48)
        Me.TextBox1.Text = "Output in Ampere!"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(72, 64)
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.Text = "Material:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cb_material
        '
        Me.cb_material.Location = New System.Drawing.Point(136, 64)
        Me.cb_material.Size = New System.Drawing.Size(80, 21)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(216, 64)
        Me.PictureBox3.Size = New System.Drawing.Size(16, 17)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(216, 88)
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        '
        'label
        '
        Me.label.Location = New System.Drawing.Point(24, 88)
        Me.label.Size = New System.Drawing.Size(96, 16)
        Me.label.Text = "Laying Procedure"
        Me.label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'verlegeart
        '
        Me.verlegeart.Location = New System.Drawing.Point(136, 88)
        Me.verlegeart.Size = New System.Drawing.Size(80, 21)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 112)
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.Text = "Number of Wires"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'adern
        '
        Me.adern.Location = New System.Drawing.Point(136, 112)
        Me.adern.Size = New System.Drawing.Size(80, 21)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(216, 40)
        Me.Label3.Size = New System.Drawing.Size(28, 20)
        Me.Label3.Text = "mm²"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(136, 136)
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(136, 168)
        Me.ComboBox2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 136)
        Me.Label6.Size = New System.Drawing.Size(120, 56)
        Me.Label6.Text = "Ambient Temperature"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 168)
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.Text = "Working Temperature"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(216, 168)
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(216, 192)
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(216, 224)
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        '
        'Leitungsquer
        '
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.adern)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.verlegeart)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cb_material)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.querschnitt)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.Label4)
        Me.Menu = Me.MainMenu1
        Me.Text = "Leitungsquer"

    End Sub
End Class
