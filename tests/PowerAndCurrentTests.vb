''' <summary>
''' The current, horse power and power leaves of the start window's tree.
''' </summary>
Public Class PowerAndCurrentTests

    <Fact>
    Sub DCCurrentFromHorsePower()
        Using f As New DCCurrentHP
            f.tb_hp.Text = "1" : f.tb_v.Text = "100" : f.tb_eff.Text = "75"
            f.MenuItem2.PerformClick()
            ' 746 W per horse power, with the efficiency in percent: 746/(100·0.75) = 9.946667.
            Shows("Current [A]: ", 9.946667, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub SinglePhaseCurrentFromHorsePower()
        Using f As New SinglePhaseCurrHP
            ' Checks the caption first, as this dialog's power box takes horse power.
            Assert.Equal("Horse Power:", f.Label2.Text)
            f.tb_power.Text = "1" : f.tb_v.Text = "230" : f.tb_eff.Text = "80" : f.tb_pfactor.Text = "0.85"
            f.MenuItem2.PerformClick()
            ' 746/(230·0.80·0.85) = 4.769821.
            Shows("HP: single phase Current [A]: ", 4.769821, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub ThreePhaseCurrentFromHorsePower()
        Using f As New ThreePhaseCurrHP
            f.tb_power.Text = "10" : f.tb_v.Text = "400" : f.tb_eff.Text = "90" : f.tb_pfactor.Text = "0.85"
            f.MenuItem2.PerformClick()
            ' The three-phase expected values fit 1.732 for √3: 7460/(1.732·400·0.90·0.85) =
            ' 14.075684.
            Shows("HP: three phase Current [A]: ", 14.075684, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub DCCurrentFromWatts()
        Using f As New DCCurrentKW
            f.tb_power.Text = "60" : f.tb_v.Text = "12"
            f.MenuItem2.PerformClick()
            ' Exact text; the label starts with KW, but the expected 5 is 60/12, the power box
            ' taken in watts.
            Assert.Equal("KW: DC Current [A]: 5", f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub SinglePhaseCurrentFromWatts()
        Using f As New SinglePhaseCurrKW
            f.tb_power.Text = "1000" : f.tb_v.Text = "230" : f.tb_pfactor.Text = "0.8"
            f.MenuItem2.PerformClick()
            ' 1000/(230·0.8) = 5.434783.
            Shows("Current [A]: ", 5.434783, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub ThreePhaseCurrentFromWatts()
        Using f As New ThreePhaseCurrKW
            f.tb_power.Text = "10000" : f.tb_v.Text = "400" : f.tb_pfactor.Text = "0.9"
            f.MenuItem2.PerformClick()
            ' 10000/(1.732·400·0.9) = 16.037978.
            Shows("Current [A]: ", 16.037978, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub DCHorsePower()
        Using f As New DCHorsePower
            f.tb_curr.Text = "10" : f.tb_v.Text = "240" : f.tb_eff.Text = "90"
            f.MenuItem2.PerformClick()
            ' 10·240·0.90/746 = 2.895442.
            Shows("Horse Power: ", 2.895442, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub SinglePhaseHorsePower()
        Using f As New SinglePhaseHP
            f.tb_curr.Text = "10" : f.tb_v.Text = "230" : f.tb_eff.Text = "90" : f.tb_pfactor.Text = "0.8"
            f.MenuItem2.PerformClick()
            ' 10·230·0.90·0.8/746 = 2.219839.
            Shows("Single Phase HP: ", 2.219839, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub ThreePhaseHorsePower()
        Using f As New ThreePhaseHP
            f.tb_curr.Text = "10" : f.tb_v.Text = "400" : f.tb_eff.Text = "90" : f.tb_pfactor.Text = "0.85"
            f.MenuItem2.PerformClick()
            ' 10·400·0.90·0.85·1.732/746 = 7.10445.
            Shows("Horse Power: ", 7.10445, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub DCPower()
        Using f As New DCPower
            f.tb_v.Text = "12" : f.tb_curr.Text = "0.5"
            f.MenuItem2.PerformClick()
            ' 12·0.5 = 6, read through Shows, so any text that parses to 6 passes.
            Shows("DC Power [W]: ", 6, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub SinglePhasePower()
        Using f As New SinglePhasePower
            f.tb_curr.Text = "10" : f.tb_v.Text = "230" : f.tb_pfactor.Text = "0.8"
            f.MenuItem2.PerformClick()
            ' 10·230·0.8 = 1840.
            Shows("Power [W]: ", 1840, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub ThreePhasePower()
        Using f As New ThreePhasePower
            f.tb_curr.Text = "10" : f.tb_v.Text = "400" : f.tb_pfactor.Text = "0.8"
            f.MenuItem2.PerformClick()
            ' 10·400·0.8·1.732 = 5542.4.
            Shows("Power [W]: ", 5542.4, f.lb_out.Text)
        End Using
    End Sub

End Class
