''' <summary>
''' Computes the capacitance of a cylindrical capacitor from four text boxes as 2·π·ε·L / ln(r2/r1)
''' and writes it to a label. The calculate menu item calls enter inside a Try, and each input box
''' shows the input panel while it has focus.
''' </summary>
Public Class Zylinderkondensator_Typ1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        'Beim Schließen  
        Me.Close()

    End Sub

    
    ' Eingabe
    Public Sub enter()

        ' The Text values are converted to Decimal implicitly, so empty or non-numeric input
        ' throws here.
        Dim epsilon, laenge, radius1, radius2, output As Decimal

        epsilon = tb_epsilon.Text
        laenge = tb_laenge.Text
        radius1 = tb_r1.Text
        radius2 = tb_r2.Text


        ' Example: ε=1, L=1, r1=1, r2≈2.718 gives ln≈1 and about 6.283. A zero r1 throws on the
        ' Decimal division; equal radii give ln=0 and an infinite Double, which throws when stored
        ' in the Decimal.
        output = (2 * Math.PI * epsilon * laenge) / (Math.Log(radius2 / radius1))

        lb_out.Text = "Capacity [F]: " & output

    End Sub

    
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        'Berechnung 
        InputPanel1.Enabled = False
        Try
            ' Any exception from enter shows the error box, and the label keeps its last result.
            enter()

        Catch ex As Exception
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)


        End Try
    End Sub

    
    Private Sub tb_r1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.GotFocus
        InputPanel1.Enabled = True

    End Sub

    
    Private Sub tb_r1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r1.LostFocus
        InputPanel1.Enabled = False

    End Sub

    
    Private Sub tb_r2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r2.GotFocus
        InputPanel1.Enabled = True

    End Sub

    
    Private Sub tb_r2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_r2.LostFocus
        InputPanel1.Enabled = False

    End Sub

    
    Private Sub tb_laenge_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.GotFocus
        InputPanel1.Enabled = True
    End Sub

    
    Private Sub tb_laenge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_laenge.LostFocus
        InputPanel1.Enabled = False

    End Sub

    
    Private Sub tb_epsilon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.GotFocus
        InputPanel1.Enabled = True

    End Sub

    
    Private Sub tb_epsilon_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_epsilon.LostFocus
        InputPanel1.Enabled = False

    End Sub

End Class
