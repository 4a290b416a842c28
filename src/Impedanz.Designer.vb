Partial Class Impedanz
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    'Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich. Verwenden Sie hierzu
    'nicht den Code-Editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_imp As System.Windows.Forms.TextBox
    Friend WithEvents tb_xc As System.Windows.Forms.TextBox
    Friend WithEvents tb_xl As System.Windows.Forms.TextBox
    Friend WithEvents lb_imp As System.Windows.Forms.Label
    Friend WithEvents lb_xc As System.Windows.Forms.Label
    Friend WithEvents lb_xl As System.Windows.Forms.Label
    Friend WithEvents tb_c As System.Windows.Forms.TextBox
    Friend WithEvents tb_l As System.Windows.Forms.TextBox
    Friend WithEvents tb_r As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_f As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Impedanz))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tb_imp = New System.Windows.Forms.TextBox()
        Me.tb_xc = New System.Windows.Forms.TextBox()
        Me.tb_xl = New System.Windows.Forms.TextBox()
        Me.lb_imp = New System.Windows.Forms.Label()
        Me.lb_xc = New System.Windows.Forms.Label()
        Me.lb_xl = New System.Windows.Forms.Label()
        Me.tb_c = New System.Windows.Forms.TextBox()
        Me.tb_l = New System.Windows.Forms.TextBox()
        Me.tb_r = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_f = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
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
        'tb_imp
        '
        Me.tb_imp.Location = New System.Drawing.Point(120, 208)
        Me.tb_imp.ReadOnly = True
        Me.tb_imp.Size = New System.Drawing.Size(112, 20)
        Me.tb_imp.Text = ""
        '
        'tb_xc
        '
        Me.tb_xc.Location = New System.Drawing.Point(160, 184)
        Me.tb_xc.ReadOnly = True
        Me.tb_xc.Size = New System.Drawing.Size(72, 20)
        Me.tb_xc.Text = ""
        '
        'tb_xl
        '
        Me.tb_xl.Location = New System.Drawing.Point(48, 184)
        Me.tb_xl.ReadOnly = True
        Me.tb_xl.Size = New System.Drawing.Size(72, 20)
        Me.tb_xl.Text = ""
        '
        'lb_imp
        '
        Me.lb_imp.Location = New System.Drawing.Point(16, 208)
        Me.lb_imp.Size = New System.Drawing.Size(104, 16)
        Me.lb_imp.Text = "Impedance [Ohm]:"
        '
        'lb_xc
        '
        Me.lb_xc.Location = New System.Drawing.Point(128, 184)
        Me.lb_xc.Size = New System.Drawing.Size(24, 16)
        Me.lb_xc.Text = "XC:"
        '
        'lb_xl
        '
        Me.lb_xl.Location = New System.Drawing.Point(16, 184)
        Me.lb_xl.Size = New System.Drawing.Size(32, 16)
        Me.lb_xl.Text = "XL:"
        '
        'tb_c
        '
        Me.tb_c.Location = New System.Drawing.Point(96, 160)
        Me.tb_c.Size = New System.Drawing.Size(80, 20)
        Me.tb_c.Text = ""
        '
        'tb_l
        '
        Me.tb_l.Location = New System.Drawing.Point(96, 136)
        Me.tb_l.Size = New System.Drawing.Size(80, 20)
        Me.tb_l.Text = ""
        '
        'tb_r
        '
        Me.tb_r.Location = New System.Drawing.Point(96, 112)
        Me.tb_r.Size = New System.Drawing.Size(80, 20)
        Me.tb_r.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 160)
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.Text = "C [F]:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 136)
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.Text = "L [H]:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 112)
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.Text = "R [Ohm]:"
        '
        'tb_f
        '
        Me.tb_f.Location = New System.Drawing.Point(96, 88)
        Me.tb_f.Size = New System.Drawing.Size(80, 20)
        Me.tb_f.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 88)
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.Text = "Frequency:"
        '
        'rb2
        '
        Me.rb2.Location = New System.Drawing.Point(124, 64)
        Me.rb2.Size = New System.Drawing.Size(88, 20)
        Me.rb2.Text = "Parallel"
        '
        'rb1
        '
        Me.rb1.Checked = True
        Me.rb1.Location = New System.Drawing.Point(44, 64)
        Me.rb1.Text = "Series"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(4, 32)
        Me.Label1.Size = New System.Drawing.Size(232, 32)
        Me.Label1.Text = "Impedance Calculation"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'Impedanz
        '
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.tb_imp)
        Me.Controls.Add(Me.tb_xc)
        Me.Controls.Add(Me.tb_xl)
        Me.Controls.Add(Me.lb_imp)
        Me.Controls.Add(Me.lb_xc)
        Me.Controls.Add(Me.lb_xl)
        Me.Controls.Add(Me.tb_c)
        Me.Controls.Add(Me.tb_l)
        Me.Controls.Add(Me.tb_r)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_f)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rb2)
        Me.Controls.Add(Me.rb1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

#End Region

End Class
