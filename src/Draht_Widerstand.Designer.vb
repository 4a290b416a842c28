Partial Public Class Draht_Widerstand
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents rb_ac As System.Windows.Forms.RadioButton
    Friend WithEvents rb_dc As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cb_material As System.Windows.Forms.ComboBox
    Friend WithEvents tb_radius As System.Windows.Forms.TextBox
    Friend WithEvents tb_laenge As System.Windows.Forms.TextBox
    Friend WithEvents tb_frequenz As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Draht_Widerstand))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.rb_ac = New System.Windows.Forms.RadioButton
        Me.rb_dc = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cb_material = New System.Windows.Forms.ComboBox
        Me.tb_radius = New System.Windows.Forms.TextBox
        Me.tb_laenge = New System.Windows.Forms.TextBox
        Me.tb_frequenz = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -32)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        '
        'rb_ac
        '
        Me.rb_ac.Checked = True
        Me.rb_ac.Location = New System.Drawing.Point(64, 200)
        Me.rb_ac.Size = New System.Drawing.Size(64, 16)
        Me.rb_ac.Text = "R[AC]"
        '
        'rb_dc
        '
        Me.rb_dc.Location = New System.Drawing.Point(144, 200)
        Me.rb_dc.Size = New System.Drawing.Size(64, 16)
        Me.rb_dc.Text = "R[DC]"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 120)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.Text = "Material:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Radius [mm]:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Length [m]:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Frequency [Hz]:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cb_material
        '
        Me.cb_material.Location = New System.Drawing.Point(120, 120)
        Me.cb_material.Size = New System.Drawing.Size(100, 21)
        '
        'tb_radius
        '
        Me.tb_radius.Location = New System.Drawing.Point(120, 96)
        Me.tb_radius.Text = ""
        '
        'tb_laenge
        '
        Me.tb_laenge.Location = New System.Drawing.Point(120, 72)
        Me.tb_laenge.Text = ""
        '
        'tb_frequenz
        '
        Me.tb_frequenz.Location = New System.Drawing.Point(120, 48)
        Me.tb_frequenz.Text = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 152)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(208, 40)
        Me.lb_out.Text = "Result"
        '
        'Draht_Widerstand
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.rb_ac)
        Me.Controls.Add(Me.rb_dc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cb_material)
        Me.Controls.Add(Me.tb_radius)
        Me.Controls.Add(Me.tb_laenge)
        Me.Controls.Add(Me.tb_frequenz)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
