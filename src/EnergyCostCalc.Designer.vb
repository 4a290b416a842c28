Partial Class EnergyCostCalc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_totw As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_hpd As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_cpkwh As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_cpd As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tb_cpw As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tb_cpm As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tb_cpy As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EnergyCostCalc))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tb_totw = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_hpd = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_cpkwh = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tb_cpd = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb_cpw = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tb_cpm = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tb_cpy = New System.Windows.Forms.TextBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -24)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 296)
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
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Size = New System.Drawing.Size(240, 32)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 40)
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.Text = "Energy Cost Calculation:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.Text = "Total Watts:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_totw
        '
        Me.tb_totw.Location = New System.Drawing.Point(88, 64)
        Me.tb_totw.Size = New System.Drawing.Size(64, 20)
        Me.tb_totw.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("kWatts")
        Me.ComboBox1.Items.Add("Watts")
        Me.ComboBox1.Location = New System.Drawing.Point(160, 64)
        Me.ComboBox1.Size = New System.Drawing.Size(72, 21)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.Text = "Hours / Day:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_hpd
        '
        Me.tb_hpd.Location = New System.Drawing.Point(88, 88)
        Me.tb_hpd.Size = New System.Drawing.Size(64, 20)
        Me.tb_hpd.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 112)
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.Text = "Cost / kWh:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_cpkwh
        '
        Me.tb_cpkwh.Location = New System.Drawing.Point(88, 112)
        Me.tb_cpkwh.Size = New System.Drawing.Size(64, 20)
        Me.tb_cpkwh.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.Text = "Cost / Day:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_cpd
        '
        Me.tb_cpd.Location = New System.Drawing.Point(88, 136)
        Me.tb_cpd.ReadOnly = True
        Me.tb_cpd.Size = New System.Drawing.Size(136, 20)
        Me.tb_cpd.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 160)
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.Text = "Cost / Week:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_cpw
        '
        Me.tb_cpw.Location = New System.Drawing.Point(88, 160)
        Me.tb_cpw.ReadOnly = True
        Me.tb_cpw.Size = New System.Drawing.Size(136, 20)
        Me.tb_cpw.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 184)
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.Text = "Cost / Month:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_cpm
        '
        Me.tb_cpm.Location = New System.Drawing.Point(88, 184)
        Me.tb_cpm.ReadOnly = True
        Me.tb_cpm.Size = New System.Drawing.Size(136, 20)
        Me.tb_cpm.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 208)
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.Text = "Cost / Year:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb_cpy
        '
        Me.tb_cpy.Location = New System.Drawing.Point(88, 208)
        Me.tb_cpy.ReadOnly = True
        Me.tb_cpy.Size = New System.Drawing.Size(136, 20)
        Me.tb_cpy.Text = ""
        '
        'InputPanel1
        '
        '
        'EnergyCostCalc
        '
        Me.Controls.Add(Me.tb_cpy)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tb_cpm)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tb_cpw)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tb_cpd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_cpkwh)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_hpd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.tb_totw)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Mobile Electronic"

    End Sub

End Class
