Partial Public Class spannung_strom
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_u As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_f As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_r As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_l As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_c As System.Windows.Forms.TextBox
    Friend WithEvents lb_i As System.Windows.Forms.Label
    Friend WithEvents tb_i As System.Windows.Forms.TextBox
    Friend WithEvents lb_ur As System.Windows.Forms.Label
    Friend WithEvents tb_ur As System.Windows.Forms.TextBox
    Friend WithEvents lb_ul As System.Windows.Forms.Label
    Friend WithEvents tb_ul As System.Windows.Forms.TextBox
    Friend WithEvents lb_uc As System.Windows.Forms.Label
    Friend WithEvents tb_uc As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_u = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_f = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_r = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_l = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb_c = New System.Windows.Forms.TextBox
        Me.lb_i = New System.Windows.Forms.Label
        Me.tb_i = New System.Windows.Forms.TextBox
        Me.lb_ur = New System.Windows.Forms.Label
        Me.tb_ur = New System.Windows.Forms.TextBox
        Me.lb_ul = New System.Windows.Forms.Label
        Me.tb_ul = New System.Windows.Forms.TextBox
        Me.lb_uc = New System.Windows.Forms.Label
        Me.tb_uc = New System.Windows.Forms.TextBox
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Exit"
        Me.MenuItem2.Text = "Calculate"
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Size = New System.Drawing.Size(232, 24)
        Me.Label1.Text = "U and I Calculation for RLC"
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.Text = "U [V]:"
        Me.tb_u.Location = New System.Drawing.Point(96, 40)
        Me.tb_u.Size = New System.Drawing.Size(112, 20)
        Me.tb_u.Text = ""
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.Text = "f [Hz]:"
        Me.tb_f.Location = New System.Drawing.Point(96, 64)
        Me.tb_f.Size = New System.Drawing.Size(112, 20)
        Me.tb_f.Text = ""
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.Text = "R [Ohm]:"
        Me.tb_r.Location = New System.Drawing.Point(96, 88)
        Me.tb_r.Size = New System.Drawing.Size(112, 20)
        Me.tb_r.Text = ""
        Me.Label5.Location = New System.Drawing.Point(16, 112)
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.Text = "L [H]:"
        Me.tb_l.Location = New System.Drawing.Point(96, 112)
        Me.tb_l.Size = New System.Drawing.Size(112, 20)
        Me.tb_l.Text = ""
        Me.Label6.Location = New System.Drawing.Point(16, 136)
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.Text = "C [F]:"
        Me.tb_c.Location = New System.Drawing.Point(96, 136)
        Me.tb_c.Size = New System.Drawing.Size(112, 20)
        Me.tb_c.Text = ""
        Me.lb_i.Location = New System.Drawing.Point(16, 168)
        Me.lb_i.Size = New System.Drawing.Size(32, 16)
        Me.lb_i.Text = "I:"
        Me.tb_i.Location = New System.Drawing.Point(48, 168)
        Me.tb_i.ReadOnly = True
        Me.tb_i.Size = New System.Drawing.Size(72, 20)
        Me.tb_i.Text = ""
        Me.lb_ur.Location = New System.Drawing.Point(128, 168)
        Me.lb_ur.Size = New System.Drawing.Size(32, 16)
        Me.lb_ur.Text = "UR:"
        Me.tb_ur.Location = New System.Drawing.Point(160, 168)
        Me.tb_ur.ReadOnly = True
        Me.tb_ur.Size = New System.Drawing.Size(72, 20)
        Me.tb_ur.Text = ""
        Me.lb_ul.Location = New System.Drawing.Point(16, 192)
        Me.lb_ul.Size = New System.Drawing.Size(32, 16)
        Me.lb_ul.Text = "UL:"
        Me.tb_ul.Location = New System.Drawing.Point(48, 192)
        Me.tb_ul.ReadOnly = True
        Me.tb_ul.Size = New System.Drawing.Size(72, 20)
        Me.tb_ul.Text = ""
        Me.lb_uc.Location = New System.Drawing.Point(128, 192)
        Me.lb_uc.Size = New System.Drawing.Size(32, 16)
        Me.lb_uc.Text = "UC:"
        Me.tb_uc.Location = New System.Drawing.Point(160, 192)
        Me.tb_uc.ReadOnly = True
        Me.tb_uc.Size = New System.Drawing.Size(72, 20)
        Me.tb_uc.Text = ""
        Me.Controls.Add(Me.tb_uc)
        Me.Controls.Add(Me.lb_uc)
        Me.Controls.Add(Me.tb_ul)
        Me.Controls.Add(Me.lb_ul)
        Me.Controls.Add(Me.tb_ur)
        Me.Controls.Add(Me.lb_ur)
        Me.Controls.Add(Me.tb_i)
        Me.Controls.Add(Me.lb_i)
        Me.Controls.Add(Me.tb_c)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tb_l)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_r)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_f)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_u)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
