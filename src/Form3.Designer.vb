Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form3))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem3)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem3.Text = "Reset"
        Me.MenuItem2.Text = "Calculate"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -40)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 312)
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline)
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.Text = "Ohm's LAW"
        Me.TextBox3.Location = New System.Drawing.Point(88, 48)
        Me.TextBox3.MaxLength = 30
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.Text = "0.0"
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton5.Size = New System.Drawing.Size(84, 20)
        Me.RadioButton5.Text = "Resistance"
        Me.RadioButton4.Location = New System.Drawing.Point(8, 96)
        Me.RadioButton4.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton4.Text = "Current"
        Me.RadioButton3.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton3.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton3.Text = "Voltage"
        Me.TextBox5.Location = New System.Drawing.Point(88, 96)
        Me.TextBox5.MaxLength = 30
        Me.TextBox5.Size = New System.Drawing.Size(64, 20)
        Me.TextBox5.Text = "0.0"
        Me.TextBox4.Location = New System.Drawing.Point(88, 72)
        Me.TextBox4.MaxLength = 30
        Me.TextBox4.Size = New System.Drawing.Size(64, 20)
        Me.TextBox4.Text = "0.0"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        Me.TextBox1.Location = New System.Drawing.Point(88, 120)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.Text = "0.0"
        Me.RadioButton1.Location = New System.Drawing.Point(8, 120)
        Me.RadioButton1.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton1.Text = "Power"
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.Text = "Formulae:"
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton2.Size = New System.Drawing.Size(64, 20)
        Me.RadioButton2.Text = "V = W/I"
        Me.RadioButton7.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton7.Size = New System.Drawing.Size(64, 20)
        Me.RadioButton7.Text = "V = I * R"
        Me.RadioButton8.Location = New System.Drawing.Point(152, 24)
        Me.RadioButton8.Size = New System.Drawing.Size(64, 20)
        Me.RadioButton8.Text = "I² = W/R"
        Me.RadioButton9.Location = New System.Drawing.Point(80, 24)
        Me.RadioButton9.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton9.Text = "R = V²/W"
        Me.RadioButton11.Location = New System.Drawing.Point(80, 48)
        Me.RadioButton11.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton11.Text = "W = I² * R"
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton7)
        Me.Panel1.Controls.Add(Me.RadioButton8)
        Me.Panel1.Controls.Add(Me.RadioButton9)
        Me.Panel1.Controls.Add(Me.RadioButton11)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(8, 152)
        Me.Panel1.Size = New System.Drawing.Size(224, 72)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(184, 80)
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
