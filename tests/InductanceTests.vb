''' <summary>
''' The leaves under "Inductance Calculation".
''' </summary>
Public Class InductanceTests

    <Fact>
    Sub ParallelRoundConductors()
        Using f As New Ind_Parallele_R_Leiter
            f.tb_perm.Text = "1" : f.tb_laenge.Text = "1" : f.tb_a.Text = "0.01" : f.tb_r1.Text = "0.001"
            f.MenuItem2.PerformClick()
            Shows("Inductance [H]: ", 1.033149, f.lb_out.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(False, 0.258127)>
    <InlineData(True, 0.31831)>
    Sub ParallelRectangularConductorsInBothCases(ByVal fall2 As Boolean, ByVal expected As Double)
        Using f As New Ind_Parallele_RE_Leiter
            f.tb_perm.Text = "1" : f.tb_laenge.Text = "1" : f.tb_b.Text = "1" : f.tb_h.Text = "1"
            ' MenuItem7 switches the dialog to its second case before Calculate; with b and h of 1
            ' that case expects 0.31831, which is 1/π to five places.
            If fall2 Then f.MenuItem7.PerformClick()
            f.MenuItem2.PerformClick()
            Shows("Inductance [H]: ", expected, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub CoaxialConductor()
        Using f As New Ind_Koaxialleiter
            f.tb_laenge.Text = "1" : f.tb_r1.Text = "0.001" : f.tb_r2.Text = "0.004"
            f.MenuItem2.PerformClick()
            ' No permeability box is filled here: 4π·10⁻⁷/(2π)·ln(0.004/0.001) = 2·10⁻⁷·1.386294 =
            ' 2.77259·10⁻⁷.
            Shows("Inductance [H]: ", 0.000000277259, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub Toroid()
        Using f As New Ind_Ringpsule
            f.tb_radius.Text = "0.1" : f.tb_d.Text = "0.002"
            f.MenuItem2.PerformClick()
            Shows("Inductance [H]: ", 0.000000610119, f.lb_out.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(False, 0.0000138629)>
    <InlineData(True, 0.0000277259)>
    Sub CoilWithRingCoreWithAndWithoutMuR(ByVal withMuR As Boolean, ByVal expected As Double)
        Using f As New Ind_SpuleRingkern
            f.tb_n.Text = "100" : f.tb_b.Text = "0.01" : f.tb_r1.Text = "0.01" : f.tb_r2.Text = "0.02" : f.tb_mur.Text = "2"
            ' Unchecked, the expected value is 2·10⁻⁷·100²·0.01·ln(0.02/0.01) = 1.38629·10⁻⁵;
            ' checked, it doubles with tb_mur at 2, so the box counts only when CheckBox1 is set.
            f.CheckBox1.Checked = withMuR
            f.MenuItem2.PerformClick()
            Shows("Inductance [H]: ", expected, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub LongAirCoreCoil()
        Using f As New Ind_langeLuftspule
            f.tb_n.Text = "100" : f.tb_r.Text = "0.01" : f.tb_l.Text = "0.1"
            f.MenuItem2.PerformClick()
            ' 4π·10⁻⁷·100²·π·0.01²/0.1 = 3.94784·10⁻⁵.
            Shows("Inductance [H]: ", 0.0000394784, f.lb_out.Text)
        End Using
    End Sub

End Class
