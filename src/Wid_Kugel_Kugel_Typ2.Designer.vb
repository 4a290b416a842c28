Partial Class Wid_Kugel_Kugel_Typ2
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_kappa As System.Windows.Forms.TextBox
    Friend WithEvents tb_a As System.Windows.Forms.TextBox
    Friend WithEvents tb_r1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    'Hinweis: Die folgende Prozedur ist für den Windows-Formular-Designer erforderlich.
    'Das Bearbeiten der Prozedur im Windows-Formular-Designer vorgenommen werden.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Wid_Kugel_Kugel_Typ2))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tb_kappa = New System.Windows.Forms.TextBox
        Me.tb_a = New System.Windows.Forms.TextBox
        Me.tb_r1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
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
        'tb_kappa
        '
        Me.tb_kappa.Location = New System.Drawing.Point(128, 128)
        Me.tb_kappa.Text = ""
        '
        'tb_a
        '
        Me.tb_a.Location = New System.Drawing.Point(128, 96)
        Me.tb_a.Text = ""
        '
        'tb_r1
        '
        Me.tb_r1.Location = New System.Drawing.Point(128, 56)
        Me.tb_r1.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Kappa:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(128, 80)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Distance a [m]:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(128, 40)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Radius r1 [m]:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 40)
        Me.PictureBox2.Size = New System.Drawing.Size(120, 72)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 160)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(212, 56)
        Me.lb_out.Text = "Resistance [Ohm]:"
        '
        'Wid_Kugel_Kugel_Typ2
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_kappa)
        Me.Controls.Add(Me.tb_a)
        Me.Controls.Add(Me.tb_r1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub
End Class
