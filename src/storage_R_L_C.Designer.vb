Partial Public Class storage_R_L_C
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
    Friend WithEvents rb_r As System.Windows.Forms.RadioButton
    Friend WithEvents rb_l As System.Windows.Forms.RadioButton
    Friend WithEvents rb_c As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_value As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_u As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_i As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_t As System.Windows.Forms.TextBox
    Friend WithEvents lb_out As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.rb_r = New System.Windows.Forms.RadioButton
        Me.rb_l = New System.Windows.Forms.RadioButton
        Me.rb_c = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_value = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_u = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_i = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_t = New System.Windows.Forms.TextBox
        Me.lb_out = New System.Windows.Forms.Label
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem2.Text = "Calculate"
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.Text = "Energy/Storage Calculation"
        Me.rb_r.Location = New System.Drawing.Point(16, 40)
        Me.rb_r.Size = New System.Drawing.Size(48, 20)
        Me.rb_r.Text = "R"
        Me.rb_l.Location = New System.Drawing.Point(88, 40)
        Me.rb_l.Size = New System.Drawing.Size(48, 20)
        Me.rb_l.Text = "L"
        Me.rb_c.Checked = True
        Me.rb_c.Location = New System.Drawing.Point(160, 40)
        Me.rb_c.Size = New System.Drawing.Size(48, 20)
        Me.rb_c.Text = "C"
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Size = New System.Drawing.Size(80, 32)
        Me.Label2.Text = "R [Ohm], L [H] or C [F]:"
        Me.tb_value.Location = New System.Drawing.Point(104, 72)
        Me.tb_value.Size = New System.Drawing.Size(112, 20)
        Me.tb_value.Text = ""
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.Text = "U [V]:"
        Me.tb_u.Location = New System.Drawing.Point(104, 112)
        Me.tb_u.Size = New System.Drawing.Size(112, 20)
        Me.tb_u.Text = ""
        Me.Label4.Location = New System.Drawing.Point(16, 136)
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.Text = "I [A]:"
        Me.tb_i.Location = New System.Drawing.Point(104, 136)
        Me.tb_i.Size = New System.Drawing.Size(112, 20)
        Me.tb_i.Text = ""
        Me.Label5.Location = New System.Drawing.Point(16, 160)
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.Text = "t [s]:"
        Me.tb_t.Location = New System.Drawing.Point(104, 160)
        Me.tb_t.Size = New System.Drawing.Size(112, 20)
        Me.tb_t.Text = ""
        Me.lb_out.Location = New System.Drawing.Point(16, 192)
        Me.lb_out.Size = New System.Drawing.Size(208, 32)
        Me.lb_out.Text = "Energy [Ws]:"
        Me.Controls.Add(Me.lb_out)
        Me.Controls.Add(Me.tb_t)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_i)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_u)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_value)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rb_c)
        Me.Controls.Add(Me.rb_l)
        Me.Controls.Add(Me.rb_r)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
