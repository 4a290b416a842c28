Imports Microsoft.WindowsCE.Forms

Partial Public Class Wid_Platte_Platte_Typ2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Wid_Platte_Platte_Typ2))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tb_kappa2 = New System.Windows.Forms.TextBox()
        Me.tb_kappa1 = New System.Windows.Forms.TextBox()
        Me.tb_d2 = New System.Windows.Forms.TextBox()
        Me.tb_d1 = New System.Windows.Forms.TextBox()
        Me.tb_flaeche = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.PictureBox1.Location = New System.Drawing.Point(0, -24)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        '
        'tb_kappa2
        '
        Me.tb_kappa2.Location = New System.Drawing.Point(124, 184)
        Me.tb_kappa2.Text = ""
        '
        'tb_kappa1
        '
        Me.tb_kappa1.Location = New System.Drawing.Point(124, 160)
        Me.tb_kappa1.Text = ""
        '
        'tb_d2
        '
        Me.tb_d2.Location = New System.Drawing.Point(124, 134)
        Me.tb_d2.Text = ""
        '
        'tb_d1
        '
        Me.tb_d1.Location = New System.Drawing.Point(124, 94)
        Me.tb_d1.Text = ""
        '
        'tb_flaeche
        '
        Me.tb_flaeche.Location = New System.Drawing.Point(124, 54)
        Me.tb_flaeche.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 184)
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.Text = "Kappa 2:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 160)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.Text = "Kappa 1:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(124, 118)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Distance d2 [m]:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(124, 78)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Distance d1 [m]:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(124, 38)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Area A [m2]:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 38)
        Me.PictureBox2.Size = New System.Drawing.Size(100, 104)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        '
        'lb_out
        '
        Me.lb_out.Location = New System.Drawing.Point(16, 208)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(208, 32)
        Me.lb_out.Text = "Resistance [Ohm]:"
        '
        'Wid_Platte_Platte_Typ2
        '
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_kappa2)
        Me.Controls.Add(Me.tb_kappa1)
        Me.Controls.Add(Me.tb_d2)
        Me.Controls.Add(Me.tb_d1)
        Me.Controls.Add(Me.tb_flaeche)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_kappa2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kappa1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_d2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_d1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_flaeche As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

End Class
