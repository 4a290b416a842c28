''' <summary>
''' The leaves outside the tree's groups: circuits, Ohm's law, wire, light, impedance, energy and
''' cable width.
''' </summary>
Public Class OtherCalculatorTests

    ''' <summary>
    ''' Form1's enter reads only rb1 and rb_c, so the R and L rows take the same branches; rb_c
    ''' flips them, which is why C in series expects 10·40/50 = 8 and in parallel 10 + 40 = 50.
    ''' </summary>
    <Theory>
    <InlineData("R", True, "100", "300", 400)>
    <InlineData("R", False, "100", "300", 75)>
    <InlineData("L", True, "0.1", "0.3", 0.4)>
    <InlineData("L", False, "0.1", "0.3", 0.075)>
    <InlineData("C", True, "10", "40", 8)>
    <InlineData("C", False, "10", "40", 50)>
    Sub SeriesParallelCircuit(ByVal kind As String, ByVal series As Boolean, ByVal x1 As String, ByVal x2 As String, ByVal expected As Double)
        Using f As New Form1
            ' Every kind and mode button is set outright, checked or not, so the result does not
            ' hang on which button the designer left checked.
            f.rb_r.Checked = kind = "R" : f.rb_l.Checked = kind = "L" : f.rb_c.Checked = kind = "C"
            f.rb1.Checked = series : f.rb2.Checked = Not series
            f.tb_x1.Text = x1 : f.tb_x2.Text = x2
            f.MenuItem2.PerformClick()
            Shows("Total: ", expected, f.lb_out.Text)
        End Using
    End Sub

    <Fact>
    Sub DiodeSeriesResistor()
        Using f As New Form2
            f.TextK.Text = "0.025" : f.TextIf.Text = "0.005"
            f.MenuItem2.PerformClick()
            ' Exact text compare; 5 is 0.025/0.005.
            Assert.Equal("5", f.TextR.Text)
        End Using
    End Sub

    ''' <summary>
    ''' R 24, V 12, I 0.5 and W 6 stand in their boxes; the checked formula and quantity recompute
    ''' one of them.
    ''' </summary>
    <Theory>
    <InlineData("V = W/I", "Voltage", 12)>
    <InlineData("V = W/I", "Power", 6)>
    <InlineData("V = W/I", "Current", 0.5)>
    <InlineData("V = I * R", "Resistance", 24)>
    <InlineData("V = I * R", "Voltage", 12)>
    <InlineData("V = I * R", "Current", 0.5)>
    <InlineData("I² = W/R", "Resistance", 24)>
    <InlineData("I² = W/R", "Power", 6)>
    <InlineData("I² = W/R", "Current", 0.5)>
    <InlineData("R = V²/W", "Power", 6)>
    <InlineData("R = V²/W", "Voltage", 12)>
    <InlineData("R = V²/W", "Resistance", 24)>
    <InlineData("W = I² * R", "Power", 6)>
    <InlineData("W = I² * R", "Current", 0.5)>
    <InlineData("W = I² * R", "Resistance", 24)>
    Sub OhmsLawFormulae(ByVal formula As String, ByVal quantity As String, ByVal expected As Double)
        Using f As New Form3
            ' Formula buttons are searched inside Panel1 and quantity buttons among the form's own
            ' controls; Single throws if a caption is missing or appears twice.
            f.Panel1.Controls.OfType(Of RadioButton)().Single(Function(b) b.Text = formula).Checked = True
            Dim boxes As New Dictionary(Of String, TextBox) From {
                {"Resistance", f.TextBox3}, {"Voltage", f.TextBox4}, {"Current", f.TextBox5}, {"Power", f.TextBox1}}
            For Each pair In {("Resistance", "24"), ("Voltage", "12"), ("Current", "0.5"), ("Power", "6")}
                ' The wanted quantity's box is emptied, so the test passes only if Calculate
                ' writes it back; the other three agree with each other (0.5·24 = 12, 12·0.5 = 6).
                boxes(pair.Item1).Text = If(pair.Item1 = quantity, "", pair.Item2)
            Next
            f.Controls.OfType(Of RadioButton)().Single(Function(b) b.Text = quantity).Checked = True
            f.MenuItem2.PerformClick()
            ' Compared to six decimal places after parsing the box's text.
            Assert.Equal(expected, Double.Parse(boxes(quantity).Text), 6)
        End Using
    End Sub

    <Fact>
    Sub OhmsLawResetZeroesAllFourBoxes()
        Using f As New Form3
            f.TextBox1.Text = "6" : f.TextBox3.Text = "24" : f.TextBox4.Text = "12" : f.TextBox5.Text = "0.5"
            ' MenuItem3 sets the boxes to the text 0, not to empty text.
            f.MenuItem3.PerformClick()
            Assert.Equal({"0", "0", "0", "0"}, {f.TextBox1.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})
        End Using
    End Sub

    <Fact>
    Sub OhmsLawDivisionByZeroKeepsTheResult()
        Using f As New Form3
            ' V = W/I with I = 0.
            f.TextBox1.Text = "6" : f.TextBox5.Text = "0" : f.TextBox4.Text = "7"
            f.RadioButton3.Checked = True
            ' The zero divisor is reported in a message box that Modal.Shown records and closes;
            ' the preset 7 in the voltage box shows nothing was written.
            Assert.Equal({"Division by zero exception"}, Modal.Shown(Sub() f.MenuItem2.PerformClick()))
            Assert.Equal("7", f.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Sub StarDeltaAndDeltaStar()
        Using f As New stern_dreieck
            f.TextBox1.Text = "1" : f.TextBox2.Text = "2" : f.TextBox3.Text = "3"
            f.MenuItem3.PerformClick()
            ' Star to delta: the sum of pairwise products 1·2 + 2·3 + 3·1 = 11 is divided by 3, 1
            ' and 2 in turn.
            Assert.Equal({3.666667, 11, 5.5}, {f.TextBox4, f.TextBox5, f.TextBox6}.Select(Function(b) Math.Round(Double.Parse(b.Text), 6)))
            f.MenuItem4.PerformClick()
            ' The second conversion works on the unchanged inputs 1, 2 and 3, not on the first
            ' results: 1·3/6, 1·2/6 and 2·3/6 with their sum 6.
            Assert.Equal({0.5, 0.333333, 1}, {f.TextBox4, f.TextBox5, f.TextBox6}.Select(Function(b) Math.Round(Double.Parse(b.Text), 6)))
        End Using
    End Sub

    <Fact>
    Sub VoltagesAndCurrentOfASeriesRLCCircuit()
        Using f As New spannung_strom
            f.tb_u.Text = "230" : f.tb_f.Text = "50" : f.tb_r.Text = "100" : f.tb_l.Text = "0.5" : f.tb_c.Text = "0.00001"
            f.MenuItem2.PerformClick()
            ' The result boxes hold bare numbers, hence the empty label; 121.2287, 190.4257 and
            ' 385.883 are I·R, I·XL and I·XC with I = 1.212287.
            Shows("", 1.212287, f.tb_i.Text)
            Shows("", 121.2287, f.tb_ur.Text)
            Shows("", 190.4257, f.tb_ul.Text)
            Shows("", 385.883, f.tb_uc.Text)
        End Using
    End Sub

    ''' <summary>
    ''' At 50 Hz the skin depth (9.3 mm) exceeds the 0.5 mm radius, so AC gives the DC value; at
    ''' 1 MHz the current flows in a skin 0.066 mm deep.
    ''' </summary>
    <Theory>
    <InlineData(True, "50", 0.216451)>
    <InlineData(False, "50", 0.216451)>
    <InlineData(False, "1000000", 0.824621)>
    Sub WireResistanceDCAndAC(ByVal dc As Boolean, ByVal frequency As String, ByVal expected As Double)
        Using f As New Draht_Widerstand
            f.Show()
            f.cb_material.SelectedItem = "Copper"
            f.rb_dc.Checked = dc : f.rb_ac.Checked = Not dc
            f.tb_laenge.Text = "10" : f.tb_radius.Text = "0.5" : f.tb_frequenz.Text = frequency
            f.MenuItem2.PerformClick()
            ' The DC row fits 0.017·10/(π·0.5²) = 0.216451 with length and radius as typed; only
            ' the 1 MHz row expects a different value.
            Shows("", expected, f.lb_out.Text, " Ohm")
        End Using
    End Sub

    <Theory>
    <InlineData(1, "1000", "", "4", "250")>
    <InlineData(2, "", "250", "4", "1000")>
    <InlineData(3, "1000", "250", "", "4")>
    Sub LightIntensityFluxAndSolidAngle(ByVal quantity As Integer, ByVal flux As String, ByVal intensity As String, ByVal angle As String, ByVal expected As String)
        Using f As New LumIntLight
            Dim rb As RadioButton() = {f.rb1, f.rb2, f.rb3}
            rb(quantity - 1).Checked = True
            f.tb_lumflux.Text = flux : f.tb_lumint.Text = intensity : f.tb_solidangle.Text = angle
            f.MenuItem2.PerformClick()
            ' The same index picks the button and the box it fills: 1000/4 = 250, 250·4 = 1000 and
            ' 1000/250 = 4, compared as exact text.
            Assert.Equal(expected, {f.tb_lumint, f.tb_lumflux, f.tb_solidangle}(quantity - 1).Text)
        End Using
    End Sub

    <Theory>
    <InlineData(True, 10.00861)>
    <InlineData(False, 9.999914)>
    Sub ImpedanceInSeriesAndParallel(ByVal series As Boolean, ByVal expected As Double)
        Using f As New Impedanz
            f.rb1.Checked = series : f.rb2.Checked = Not series
            f.tb_f.Text = "50" : f.tb_r.Text = "10" : f.tb_l.Text = "0.1" : f.tb_c.Text = "0.0001"
            f.MenuItem2.PerformClick()
            ' XC is shown negative; series expects √(10² + (31.41593 − 31.83099)²) = 10.00861 and
            ' parallel 1/√(1/10² + (1/31.41593 − 1/31.83099)²) = 9.999914.
            Shows("", 31.41593, f.tb_xl.Text)
            Shows("", -31.83099, f.tb_xc.Text)
            Shows("", expected, f.tb_imp.Text)
        End Using
    End Sub

    <Fact>
    Sub ImpedanceWithAnEmptyFieldChangesNothing()
        Using f As New Impedanz
            f.tb_f.Text = "50" : f.tb_r.Text = "10" : f.tb_l.Text = "" : f.tb_c.Text = "0.0001"
            f.tb_imp.Text = "7"
            ' An empty L box opens no window at all; both reactance boxes stay empty and the
            ' preset impedance 7 stays.
            Assert.Empty(Modal.Shown(Sub() f.MenuItem2.PerformClick()))
            Assert.Equal({"", "", "7"}, {f.tb_xl.Text, f.tb_xc.Text, f.tb_imp.Text})
        End Using
    End Sub

    <Theory>
    <InlineData("C", "0.001", "100", "", "", 5)>
    <InlineData("L", "0.2", "", "3", "", 0.9)>
    <InlineData("R", "10", "", "2", "60", 2400)>
    Sub EnergyStoredOrTurnedToHeat(ByVal kind As String, ByVal value As String, ByVal u As String, ByVal i As String, ByVal t As String, ByVal expected As Double)
        Using f As New storage_R_L_C
            ' rb_r itself is never read: the R row reaches the heat branch only because rb_c and
            ' rb_l are both cleared, and each row's empty boxes would make CDec throw if the
            ' chosen branch read them.
            f.rb_r.Checked = kind = "R" : f.rb_l.Checked = kind = "L" : f.rb_c.Checked = kind = "C"
            f.tb_value.Text = value : f.tb_u.Text = u : f.tb_i.Text = i : f.tb_t.Text = t
            f.MenuItem2.PerformClick()
            Shows("Energy [Ws]: ", expected, f.lb_out.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("kWatts", "0.1")>
    <InlineData("Watts", "100")>
    Sub EnergyCostInKWattsAndWatts(ByVal unit As String, ByVal power As String)
        Using f As New EnergyCostCalc
            f.Show()
            f.ComboBox1.SelectedItem = unit
            f.tb_totw.Text = power : f.tb_hpd.Text = "5" : f.tb_cpkwh.Text = "0.20"
            f.MenuItem2.PerformClick()
            ' Both rows mean 0.1 kW: 0.1·5 h·0.20 = 0.1 a day, then times 7, 30 and 365;
            ' Double.Parse must give exactly these values.
            Assert.Equal({0.1, 0.7, 3, 36.5}, {f.tb_cpd, f.tb_cpw, f.tb_cpm, f.tb_cpy}.Select(Function(b) Double.Parse(b.Text)))
        End Using
    End Sub

    ''' <summary>
    ''' 2.5 mm² PVC laid in a tube with two wires carries 23 A, and 0.87 of that at 40 °C ambient
    ''' with 70 °C working temperature; 150 mm² is not in the tube table.
    ''' </summary>
    <Theory>
    <InlineData("2.5", False, "23", "")>
    <InlineData("2.5", True, "20.01", "")>
    <InlineData("150", False, "0", "Not allowed")>
    Sub CableWidth(ByVal width As String, ByVal temperature As Boolean, ByVal expected As String, ByVal message As String)
        Using f As New Leitungsquer
            f.Show()
            ' The cross-section is chosen by matching each item's printed text, so width must
            ' equal an item as it is printed.
            f.querschnitt.SelectedIndex = f.querschnitt.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList().IndexOf(width)
            f.cb_material.SelectedItem = "PVC" : f.verlegeart.SelectedItem = "Tube" : f.adern.SelectedIndex = 0
            If temperature Then
                f.MenuItem5.PerformClick()
                ' MenuItem5 turns the temperature option on; ComboBox1 takes the ambient and
                ' ComboBox2 the working temperature, and 23·0.87 = 20.01.
                f.ComboBox1.SelectedItem = 40 : f.ComboBox2.SelectedItem = 70
            End If
            Dim seen As List(Of String) = Modal.Shown(Sub() f.MenuItem2.PerformClick())
            ' A width missing from the tube table writes 0 and raises the Not allowed box; the
            ' other rows must open no window at all.
            Assert.Equal(If(message = "", {}, {message}), seen)
            Assert.Equal(expected, f.TextBox1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Start with no cross-section, or with the temperature option but no ambient temperature,
    ''' says "Wrong Input" and writes nothing.
    ''' </summary>
    <Theory>
    <InlineData("", False)>
    <InlineData("2.5", True)>
    Sub CableWidthWithoutASelectionSaysWrongInput(ByVal width As String, ByVal temperature As Boolean)
        Using f As New Leitungsquer
            f.Show()
            ' Here the item is set as a Decimal rather than found by text, and the temperature row
            ' picks only the working temperature, leaving the ambient one unset.
            f.querschnitt.SelectedItem = If(width = "", Nothing, CObj(CDec(width)))
            f.cb_material.SelectedItem = "PVC" : f.verlegeart.SelectedItem = "Tube" : f.adern.SelectedIndex = 0
            If temperature Then
                f.MenuItem5.PerformClick()
                f.ComboBox2.SelectedItem = 70
            End If
            Assert.Equal({"Wrong Input"}, Modal.Shown(Sub() f.MenuItem2.PerformClick()))
            ' The box keeps its initial prompt, so nothing was written.
            Assert.Equal("Output in Ampere!", f.TextBox1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The dialogs that convert each box with CDec or by assignment share one path: the text that
    ''' does not convert throws, Calculate shows "Wrong Input" and the result stays.
    ''' </summary>
    <Fact>
    Sub BadInputShowsWrongInputAndKeepsTheResult()
        ' Each dialog has one bad box: a letter for the DC current, an empty second value, an
        ' empty voltage and an empty storage value; each result is preset so that its survival can
        ' be checked.
        Using f As New DCPower, g As New Form1, h As New spannung_strom, k As New storage_R_L_C
            f.tb_v.Text = "12" : f.tb_curr.Text = "a" : f.lb_out.Text = "DC Power [W]: 6"
            g.tb_x1.Text = "100" : g.tb_x2.Text = "" : g.lb_out.Text = "Total: 400"
            h.tb_u.Text = "" : h.tb_f.Text = "50" : h.tb_r.Text = "100" : h.tb_l.Text = "0.5" : h.tb_c.Text = "0.00001" : h.tb_i.Text = "1"
            k.tb_value.Text = "" : k.tb_u.Text = "100" : k.lb_out.Text = "Energy [Ws]: 5"
            For Each calculate As MenuItem In {f.MenuItem2, g.MenuItem2, h.MenuItem2, k.MenuItem2}
                ' Exactly one Wrong Input box per click; a second window or none fails the test.
                Assert.Equal({"Wrong Input"}, Modal.Shown(Sub() calculate.PerformClick()))
            Next
            Assert.Equal({"DC Power [W]: 6", "Total: 400", "1", "Energy [Ws]: 5"}, {f.lb_out.Text, g.lb_out.Text, h.tb_i.Text, k.lb_out.Text})
        End Using
    End Sub

End Class
