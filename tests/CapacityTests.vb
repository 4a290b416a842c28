''' <summary>
''' The leaves under "Capacity Calculation": each dialog's Calculate on the dialog as the tree creates it.
''' </summary>
Public Class CapacityTests

    ''' <summary>
    ''' Assert.Equal compares the whole text, so the dialog must print exactly 4, which is
    ''' 2·0.5/0.25; the other capacity tests parse the number through Shows instead.
    ''' </summary>
    <Fact>
    Sub PlateTypeCapacitorType1()
        Using f As New Plattenkondensator_Typ1
            f.tb_epsilon.Text = "2" : f.tb_flaeche.Text = "0.5" : f.tb_abstand.Text = "0.25"
            f.MenuItem2.PerformClick()
            Assert.Equal("Capacity [F]: 4", f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub PlateTypeCapacitorType2()
        Using f As New Plattenkondensator_Typ2
            f.tb_flaeche.Text = "6" : f.tb_abstand1.Text = "2" : f.tb_epsilon1.Text = "2" : f.tb_abstand2.Text = "4" : f.tb_epsilon2.Text = "2"
            f.MenuItem2.PerformClick()
            ' Two layers in series give 6/(2/2 + 4/2) = 6/3 = 2.
            Shows("Capacity [F]: ", 2, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub CylinderTypeCapacitorType1()
        Using f As New Zylinderkondensator_Typ1
            f.tb_epsilon.Text = "1" : f.tb_laenge.Text = "1" : f.tb_r1.Text = "0.01" : f.tb_r2.Text = "0.02"
            f.MenuItem2.PerformClick()
            ' 2π·1·1/ln(0.02/0.01) = 6.28319/0.69315 = 9.06472.
            Shows("Capacity [F]: ", 9.06472, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub CylinderTypeCapacitorType2()
        Using f As New Zylinderkondensator_Typ2
            ' Both radius ratios, 2/1 and 4/2, are 2, so each layer adds ln 2 divided by its own
            ' epsilon.
            f.tb_laenge.Text = "1" : f.tb_epsilon1.Text = "1" : f.tb_epsilon2.Text = "2" : f.tb_r1.Text = "1" : f.tb_r2.Text = "2" : f.tb_r3.Text = "4"
            f.MenuItem2.PerformClick()
            ' 2π / (ln 2 / 1 + ln 2 / 2)
            Shows("Capacity [F]: ", 6.04315, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub BallTypeCapacitor()
        Using f As New Kugelkondensator
            f.tb_r1.Text = "1" : f.tb_r2.Text = "2" : f.tb_epsilon.Text = "1"
            f.MenuItem2.PerformClick()
            ' 4π·1·2·1/(2 − 1) = 25.13274, since r1·r2/(r2 − r1) is 2 here.
            Shows("Capacity [F]: ", 25.13274, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub ParallelConductor()
        Using f As New Parallele_Leiter
            f.tb_epsilon.Text = "1" : f.tb_laenge.Text = "1" : f.tb_a.Text = "2" : f.tb_r1.Text = "1"
            f.MenuItem2.PerformClick()
            ' π/arcosh(2/1) = 3.14159/1.31696 = 2.38549.
            Shows("Capacity [F]: ", 2.38549, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub SingleConductorToGround()
        Using f As New Einzelleiter_Erde
            f.tb_epsilon.Text = "1" : f.tb_laenge.Text = "1" : f.tb_a.Text = "2" : f.tb_r1.Text = "1"
            f.MenuItem2.PerformClick()
            ' Same inputs as the parallel conductor, and the expected value is twice that one:
            ' 2π/arcosh(2) = 4.77098.
            Shows("Capacity [F]: ", 4.77098, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub BallToBall()
        Using f As New Kugel_Kugel
            f.tb_epsilon.Text = "1" : f.tb_r1.Text = "1" : f.tb_a.Text = "1"
            f.MenuItem2.PerformClick()
            ' 12.56637 is 4π to five places.
            Shows("Capacity [F]: ", 12.56637, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub BallToInfinity()
        Using f As New Kugel_unendlich
            f.tb_r1.Text = "2" : f.tb_epsilon.Text = "1"
            f.MenuItem2.PerformClick()
            ' 4π·1·2 = 25.13274, the same number as the ball capacitor above.
            Shows("Capacity [F]: ", 25.13274, f.lb_out.Text)
        End Using
    End Sub

End Class
