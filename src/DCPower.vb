''' <summary>
''' Computes DC power on a form with voltage and current text boxes. The second menu item hides the
''' input panel and calls enter, which parses both boxes, multiplies them and writes watts to
''' lb_out. Any failure shows a "Wrong Input" message instead. The input panel is shown only while
''' either text box has focus, and the first menu item closes the form.
''' </summary>
Public Class DCPower

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    Public Sub enter()
        ' CType throws on empty or non-numeric text. enter has no handler of its own, so callers
        ' must catch.
        Dim v As Decimal = CType(tb_v.Text, Decimal)
        Dim curr As Decimal = CType(tb_curr.Text, Decimal)

        Dim dcp As Decimal

        ' Example: 12 volts and 0.5 amps give 6.0 watts.
        dcp = v * curr

        lb_out.Text = "DC Power [W]: " + CType(dcp, String)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' The panel is disabled before parsing, so it stays hidden even when the input is
        ' rejected.
        InputPanel1.Enabled = False
        Try
            enter()
        Catch ex As System.Exception
            ' Parse errors and Decimal overflow from the product all end up here with the same
            ' message.
            System.Windows.Forms.MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End Try


    End Sub

    Private Sub tb_v_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_v_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_v.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub

    Private Sub tb_curr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.GotFocus
        Me.InputPanel1.Enabled = True
    End Sub

    Private Sub tb_curr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_curr.LostFocus
        Me.InputPanel1.Enabled = False
    End Sub
End Class
