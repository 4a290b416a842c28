''' <summary>
''' Computes three-phase power from the current, voltage and power factor typed into three text
''' boxes, and shows the result when the second menu item is clicked. Each box enables the input
''' panel while it has focus and disables it when focus leaves. The calculate handler also disables
''' the panel first. The first menu item closes the form.
''' </summary>
Public Class ThreePhasePower
    Inherits System.Windows.Forms.Form

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Sub enter()
        Dim curr, v, pfactor, p As Decimal

        ' CDec throws on empty or non-numeric text, and the exception passes up to the caller's
        ' Try.
        curr = CDec(tb_curr.Text)
        v = CDec(tb_v.Text)
        pfactor = CDec(tb_pfactor.Text)

        ' 1.732 approximates the square root of three; for example, 10 A, 400 V and factor 0.8
        ' give 5542.4 W.
        p = (curr * v * 1.732 * pfactor)
        lb_out.Text = "Power [W]: " & p
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.InputPanel1.Enabled = False
        Try
            ' If conversion fails, lb_out keeps its previous text.
            enter()
        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub tb_curr_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_curr.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_curr_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_curr.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_pfactor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_pfactor.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_pfactor_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_pfactor.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub
End Class
