''' <summary>
''' The leaves under "Resistance Calculation".
''' </summary>
Public Class ResistanceTests

    ''' <summary>
    ''' Each test fills a calculator's text boxes, clicks MenuItem2 to run the calculation and
    ''' checks the text in lb_out; the form is never shown, and Using disposes it afterwards.
    ''' </summary>
    <Fact>
    Sub PlateToPlateType1()
        Using f As New Wid_Platte_Platte_Typ1
            f.tb_flaeche.Text = "2" : f.tb_d.Text = "0.5" : f.tb_kappa.Text = "0.25"
            f.MenuItem2.PerformClick()
            ' The inputs make 0.5 / (0.25 × 2) come out at exactly 1, and the label prints it with
            ' two decimals.
            Assert.Equal("Resistance [Ohm]: 1.00", f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub PlateToPlateType2()
        Using f As New Wid_Platte_Platte_Typ2
            f.tb_flaeche.Text = "2" : f.tb_d1.Text = "0.1" : f.tb_kappa1.Text = "0.5" : f.tb_d2.Text = "0.2" : f.tb_kappa2.Text = "1"
            f.MenuItem2.PerformClick()
            ' The expected 0.2 is the sum of the two layers: 0.1 / (0.5 × 2) + 0.2 / (1 × 2) = 0.1
            ' + 0.1.
            Shows("Resistance [Ohm]: ", 0.2, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub CylinderToCylinder()
        Using f As New Wid_Zylinder_Zylinder
            f.tb_r1.Text = "0.001" : f.tb_r2.Text = "0.002" : f.tb_kappa.Text = "1" : f.tb_laenge.Text = "1"
            f.MenuItem2.PerformClick()
            ' 0.110318 equals ln(0.002 / 0.001) / (2π × 1 × 1), that is 0.693147 / 6.283185.
            Shows("Resistance [Ohm]: ", 0.110318, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub QuarterCircleBend()
        Using f As New Wid_Viertelkreisbogen
            f.tb_r1.Text = "1" : f.tb_r2.Text = "2" : f.tb_b.Text = "1" : f.tb_kappa.Text = "1"
            f.MenuItem2.PerformClick()
            ' 2.26618 equals (π / 2) / ln(2 / 1), that is 1.570796 / 0.693147.
            Shows("Resistance [Ohm]: ", 2.26618, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub BallToBallType1()
        Using f As New Wid_Kugel_Kugel_Typ1
            f.tb_r1.Text = "1" : f.tb_r2.Text = "2" : f.tb_kappa.Text = "1"
            f.MenuItem2.PerformClick()
            ' 0.0397887 equals (1/1 − 1/2) / (4π × 1).
            Shows("Resistance [Ohm]: ", 0.0397887, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub BallToBallType2()
        Using f As New Wid_Kugel_Kugel_Typ2
            f.tb_r1.Text = "0.5" : f.tb_a.Text = "1" : f.tb_kappa.Text = "1"
            f.MenuItem2.PerformClick()
            Shows("Resistance [Ohm]: ", 0.238732, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub ParallelConductor()
        Using f As New Wid_Parallele_Leiter
            f.tb_r1.Text = "1" : f.tb_a.Text = "2" : f.tb_laenge.Text = "1" : f.tb_kappa.Text = "1"
            f.MenuItem2.PerformClick()
            ' 0.419201 equals arcosh(2 / 1) / (π × 1 × 1), that is 1.316958 / π.
            Shows("Resistance [Ohm]: ", 0.419201, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub BallToInfinity()
        Using f As New Wid_Kugel_unendlich
            f.tb_r1.Text = "0.5" : f.tb_kappa.Text = "0.01"
            f.MenuItem2.PerformClick()
            ' 15.91549 equals 1 / (4π × 0.01 × 0.5).
            Shows("Resistance [Ohm]: ", 15.91549, f.lb_out.Text)
        End Using
    End Sub

End Class
