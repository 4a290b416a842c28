Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextIf As System.Windows.Forms.TextBox
    Friend WithEvents TextK As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextR As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextIf = New System.Windows.Forms.TextBox()
        Me.TextK = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextR = New System.Windows.Forms.TextBox()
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -48)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Size = New System.Drawing.Size(100, 32)
        Me.Label3.Text = "incremental resistance"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(120, 88)
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "forward current"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(120, 56)
        Me.Label1.Size = New System.Drawing.Size(112, 20)
        Me.Label1.Text = "Voltage temperature"
        '
        'TextIf
        '
        Me.TextIf.Location = New System.Drawing.Point(8, 88)
        Me.TextIf.MaxLength = 30
        Me.TextIf.Text = "0.0"
        '
        'TextK
        '
        Me.TextK.Location = New System.Drawing.Point(8, 56)
        Me.TextK.MaxLength = 30
        Me.TextK.Text = "0.025"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'TextR
        '
        Me.TextR.Location = New System.Drawing.Point(88, 120)
        Me.TextR.MaxLength = 30
        Me.TextR.Multiline = True
        Me.TextR.ReadOnly = True
        Me.TextR.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextR.Size = New System.Drawing.Size(136, 40)
        Me.TextR.Text = "0.0"
        '
        'Form2
        '
        Me.Controls.Add(Me.TextR)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextIf)
        Me.Controls.Add(Me.TextK)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
