Partial Public Class stern_dreieck
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(stern_dreieck))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem2.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem2.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem2.Text = "Calculate"
        Me.MenuItem3.Text = "Star-Delta"
        Me.MenuItem4.Text = "Delta-Star"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -32)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
        Me.Label9.Location = New System.Drawing.Point(200, 160)
        Me.Label9.Size = New System.Drawing.Size(32, 20)
        Me.Label9.Text = "R31"
        Me.Label9.Visible = False
        Me.Label10.Location = New System.Drawing.Point(200, 136)
        Me.Label10.Size = New System.Drawing.Size(32, 20)
        Me.Label10.Text = "R23"
        Me.Label10.Visible = False
        Me.Label11.Location = New System.Drawing.Point(200, 112)
        Me.Label11.Size = New System.Drawing.Size(32, 20)
        Me.Label11.Text = "R12"
        Me.Label11.Visible = False
        Me.Label6.Location = New System.Drawing.Point(176, 160)
        Me.Label6.Size = New System.Drawing.Size(24, 20)
        Me.Label6.Text = "R3"
        Me.Label7.Location = New System.Drawing.Point(176, 136)
        Me.Label7.Size = New System.Drawing.Size(24, 20)
        Me.Label7.Text = "R2"
        Me.Label8.Location = New System.Drawing.Point(176, 112)
        Me.Label8.Size = New System.Drawing.Size(24, 20)
        Me.Label8.Text = "R1"
        Me.TextBox6.Location = New System.Drawing.Point(72, 160)
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Text = "0.0"
        Me.TextBox5.Location = New System.Drawing.Point(72, 136)
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Text = "0.0"
        Me.TextBox4.Location = New System.Drawing.Point(72, 112)
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Text = "0.0"
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.Text = "Input"
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Size = New System.Drawing.Size(56, 20)
        Me.Label4.Text = "Output"
        Me.Label3.Location = New System.Drawing.Point(176, 88)
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.Text = "R3/R31"
        Me.Label2.Location = New System.Drawing.Point(176, 64)
        Me.Label2.Size = New System.Drawing.Size(48, 20)
        Me.Label2.Text = "R2/R23"
        Me.Label1.Location = New System.Drawing.Point(176, 40)
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.Text = "R1/R12"
        Me.TextBox3.Location = New System.Drawing.Point(72, 88)
        Me.TextBox3.Text = "0.0"
        Me.TextBox2.Location = New System.Drawing.Point(72, 64)
        Me.TextBox2.Text = "0.0"
        Me.TextBox1.Location = New System.Drawing.Point(72, 40)
        Me.TextBox1.Text = "0.0"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(40, 184)
        Me.PictureBox3.Size = New System.Drawing.Size(176, 50)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
