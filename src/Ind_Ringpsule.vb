''' <summary>
''' Computes an inductance from a radius and a diameter typed into two text boxes and shows it in a
''' label. One menu item runs the calculation and another closes the form, while the input panel is
''' on only while a text box has focus.
''' </summary>
Public Class Ind_Ringpsule

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Code zum Beenden des Programms


    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Works out miu·r·(ln(r/(d/2)) + 0.25). For example, r = 0.1 and d = 0.002 give ln(100) + 0.25
    ''' ≈ 4.855, so the result is about 6.10E-7 H.
    ''' </summary>
    Sub enter()
        Dim miu, l, d, r, result As Decimal
        miu = 0.00000125663706143592D ' Permeabilitätskonstante
        r = CDec(tb_radius.Text)
        d = CDec(tb_d.Text)
        ' VB's / does floating division, so 1 / 4 is 0.25, not 0.
        result = (miu * r) * (Math.Log(r / (d / 2)) + 1 / 4)
        lb_out.Text = "Inductance [H]: " & result
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Errors thrown in enter(), such as from non-numeric text or d of zero, are caught here
        ' and shown as a message box.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub tb_radius_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_radius.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_radius_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_radius.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub tb_d_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_d.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub tb_d_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_d.LostFocus
        InputPanel1.Enabled = False
    End Sub

End Class
