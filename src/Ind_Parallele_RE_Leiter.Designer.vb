Partial Class Ind_Parallele_RE_Leiter
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

	'Das Formular überschreibt den Löschvorgang der Basisklasse.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
	'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
	'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tb_h As System.Windows.Forms.TextBox
    Friend WithEvents tb_b As System.Windows.Forms.TextBox
    Friend WithEvents tb_laenge As System.Windows.Forms.TextBox
    Friend WithEvents tb_perm As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents lb_out As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Ind_Parallele_RE_Leiter))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tb_h = New System.Windows.Forms.TextBox
        Me.tb_b = New System.Windows.Forms.TextBox
        Me.tb_laenge = New System.Windows.Forms.TextBox
        Me.tb_perm = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lb_out = New System.Windows.Forms.TextBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem3)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem3.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem3.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem3.Text = "Options"
        Me.MenuItem4.MenuItems.Add(Me.MenuItem6)
        Me.MenuItem4.Text = "Fall 1"
        Me.MenuItem6.Checked = True
        Me.MenuItem6.Text = "a<<b, a<<h"
        Me.MenuItem5.MenuItems.Add(Me.MenuItem7)
        Me.MenuItem5.Text = "Fall 2"
        Me.MenuItem7.Text = "a<<b, a<<h, b<<h"
        Me.MenuItem2.Text = "Berechnen"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -32)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        Me.tb_h.Location = New System.Drawing.Point(120, 160)
        Me.tb_h.Text = ""
        Me.tb_b.Location = New System.Drawing.Point(120, 136)
        Me.tb_b.Text = ""
        Me.tb_laenge.Location = New System.Drawing.Point(120, 96)
        Me.tb_laenge.Text = ""
        Me.tb_perm.Location = New System.Drawing.Point(120, 56)
        Me.tb_perm.Text = ""
        Me.Label4.Location = New System.Drawing.Point(16, 160)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.Text = "Height h [m]:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Location = New System.Drawing.Point(120, 120)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.Text = "Width b [m]:"
        Me.Label2.Location = New System.Drawing.Point(120, 80)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.Text = "Length l [m]:"
        Me.Label1.Location = New System.Drawing.Point(120, 40)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Permeability µ:"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 48)
        Me.PictureBox2.Size = New System.Drawing.Size(96, 104)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Size = New System.Drawing.Size(240, 32)
        Me.lb_out.Location = New System.Drawing.Point(16, 184)
        Me.lb_out.Multiline = True
        Me.lb_out.ReadOnly = True
        Me.lb_out.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lb_out.Size = New System.Drawing.Size(208, 40)
        Me.lb_out.Text = "Inductance [H]:"
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.tb_h)
        Me.Controls.Add(Me.tb_b)
        Me.Controls.Add(Me.tb_laenge)
        Me.Controls.Add(Me.tb_perm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

#End Region

End Class
