Partial Public Class Form1
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rb_r As System.Windows.Forms.RadioButton
    Friend WithEvents rb_l As System.Windows.Forms.RadioButton
    Friend WithEvents rb_c As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_x1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_x2 As System.Windows.Forms.TextBox
    Friend WithEvents lb_out As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rb_r = New System.Windows.Forms.RadioButton
        Me.rb_l = New System.Windows.Forms.RadioButton
        Me.rb_c = New System.Windows.Forms.RadioButton
        Me.rb1 = New System.Windows.Forms.RadioButton
        Me.rb2 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_x1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_x2 = New System.Windows.Forms.TextBox
        Me.lb_out = New System.Windows.Forms.Label
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem2.Text = "Calculate"
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.Text = "Seriel-/Parallel Circuit RLC"
        Me.rb_r.Checked = True
        Me.rb_r.Location = New System.Drawing.Point(8, 4)
        Me.rb_r.Size = New System.Drawing.Size(48, 20)
        Me.rb_r.Text = "R"
        Me.rb_l.Location = New System.Drawing.Point(80, 4)
        Me.rb_l.Size = New System.Drawing.Size(48, 20)
        Me.rb_l.Text = "L"
        Me.rb_c.Location = New System.Drawing.Point(152, 4)
        Me.rb_c.Size = New System.Drawing.Size(48, 20)
        Me.rb_c.Text = "C"
        Me.Panel1.Controls.Add(Me.rb_r)
        Me.Panel1.Controls.Add(Me.rb_l)
        Me.Panel1.Controls.Add(Me.rb_c)
        Me.Panel1.Location = New System.Drawing.Point(8, 40)
        Me.Panel1.Size = New System.Drawing.Size(224, 28)
        Me.rb1.Checked = True
        Me.rb1.Location = New System.Drawing.Point(16, 72)
        Me.rb1.Size = New System.Drawing.Size(80, 20)
        Me.rb1.Text = "Series"
        Me.rb2.Location = New System.Drawing.Point(120, 72)
        Me.rb2.Size = New System.Drawing.Size(88, 20)
        Me.rb2.Text = "Parallel"
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.Text = "Value 1:"
        Me.tb_x1.Location = New System.Drawing.Point(96, 104)
        Me.tb_x1.Size = New System.Drawing.Size(112, 20)
        Me.tb_x1.Text = ""
        Me.Label3.Location = New System.Drawing.Point(16, 136)
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.Text = "Value 2:"
        Me.tb_x2.Location = New System.Drawing.Point(96, 136)
        Me.tb_x2.Size = New System.Drawing.Size(112, 20)
        Me.tb_x2.Text = ""
        Me.lb_out.Location = New System.Drawing.Point(16, 176)
        Me.lb_out.Size = New System.Drawing.Size(208, 32)
        Me.lb_out.Text = "Total:"
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.tb_x2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_x1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rb2)
        Me.Controls.Add(Me.rb1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
