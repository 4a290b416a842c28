Partial Public Class Plattenkondensator_Typ1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents tb_epsilon As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_abstand As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_flaeche As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Plattenkondensator_Typ1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tb_epsilon = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_abstand = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tb_flaeche = New System.Windows.Forms.TextBox()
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -40)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        '
        'tb_epsilon
        '
        Me.tb_epsilon.Location = New System.Drawing.Point(120, 152)
        Me.tb_epsilon.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 152)
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.Text = "Epsilon:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_abstand
        '
        Me.tb_abstand.Location = New System.Drawing.Point(120, 120)
        Me.tb_abstand.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(112, 96)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Distance d [m]:"
        '
        'tb_flaeche
        '
        Me.tb_flaeche.Location = New System.Drawing.Point(120, 64)
        Me.tb_flaeche.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(112, 40)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Area [m2]:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 40)
        Me.PictureBox2.Size = New System.Drawing.Size(72, 80)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(24, 176)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(196, 40)
        Me.lb_out.Text = "Capacity [F]:"
        '
        'Plattenkondensator_Typ1
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_epsilon)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_abstand)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tb_flaeche)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

#End Region

End Class
