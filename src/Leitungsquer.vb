''' <summary>
''' This form looks up the permitted current from the tables filled in Leitungsquer_Load. Start
''' computes the value, and Option, Temperature toggles the ambient and operating temperature
''' correction.
''' </summary>
Public Class Leitungsquer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The upper bounds are inclusive, so quer and ut hold 16 entries and mat and art hold 3. The
    ''' Load handler fills the combos in array order, so each SelectedIndex equals the array index.
    ''' </summary>
    Dim quer(15) As Decimal, mat(2), art(2) As String, ad(1), bt(1) As Integer, ut(15) As Integer
    ''' <summary>
    ''' grad_1_1 and grad_1_2 hold the factors that MenuItem2_Click multiplies into the looked-up
    ''' current. Both are indexed by ComboBox1.SelectedIndex, so entry n belongs to ambient
    ''' temperature ut(n). grad_1_1 is used when ComboBox2 reads 70, and grad_1_2 when it reads 90.
    ''' </summary>
    Dim grad_1_1(15), grad_1_2(15) As Decimal
    ''' <summary>
    ''' Table names follow the branches in MenuItem2_Click. The first digit is the insulation (1
    ''' PVC, 2 VPE or XLPE), the second is the laying method (1 Tube, 2 Wall, 3 Air) and the third
    ''' is the core count (1 two, 2 three). Each table has 16 entries, indexed like quer.
    ''' </summary>
    Dim amp_1_1_1(15), amp_1_1_2(15), amp_1_2_1(15), amp_1_2_2(15), amp_1_3_1(15), amp_1_3_2(15) As Decimal
    Dim amp_2_1_1(15), amp_2_1_2(15), amp_2_2_1(15), amp_2_2_2(15), amp_2_3_1(15), amp_2_3_2(15) As Decimal

    ''' <summary>
    ''' Fills every lookup table first and then the six combo boxes from quer, ut, mat, art, ad and
    ''' bt. MenuItem2_Click indexes the tables by SelectedIndex and compares combo Text with these
    ''' literals, so each array and its combo must keep the same order and content.
    ''' </summary>
    Private Sub Leitungsquer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' grad_1_1 is exactly 1 at index 4, which is ut(4) = 30, so 30 °C leaves the table current
        ' unchanged. Cooler rows raise it and warmer rows lower it. Entries 12 to 15 (70 to 85 °C)
        ' are 0, and the 70 branch reports 0 as not allowed.
        grad_1_1(0) = 1.22
        grad_1_1(1) = 1.17
        grad_1_1(2) = 1.12
        grad_1_1(3) = 1.06
        grad_1_1(4) = 1
        grad_1_1(5) = 0.94
        grad_1_1(6) = 0.87
        grad_1_1(7) = 0.79
        grad_1_1(8) = 0.71
        grad_1_1(9) = 0.61
        grad_1_1(10) = 0.5
        grad_1_1(11) = 0.35
        grad_1_1(12) = 0
        grad_1_1(13) = 0
        grad_1_1(14) = 0
        grad_1_1(15) = 0
        ' grad_1_2 is also 1 at index 4 (30 °C) and stays above 0 up to index 15 (85 °C). For that
        ' reason the 90 branch in MenuItem2_Click has no zero check.
        grad_1_2(0) = 1.15
        grad_1_2(1) = 1.12
        grad_1_2(2) = 1.08
        grad_1_2(3) = 1.04
        grad_1_2(4) = 1
        grad_1_2(5) = 0.96
        grad_1_2(6) = 0.91
        grad_1_2(7) = 0.87
        grad_1_2(8) = 0.82
        grad_1_2(9) = 0.76
        grad_1_2(10) = 0.71
        grad_1_2(11) = 0.65
        grad_1_2(12) = 0.58
        grad_1_2(13) = 0.5
        grad_1_2(14) = 0.41
        grad_1_2(15) = 0.29
        ' An entry of 0 marks a cross-section with no value in that table. The branches in
        ' MenuItem2_Click that check for 0 show "Not allowed" for it.
        amp_1_1_1(0) = 16.5
        amp_1_1_1(1) = 23
        amp_1_1_1(2) = 30
        amp_1_1_1(3) = 38
        amp_1_1_1(4) = 52
        amp_1_1_1(5) = 69
        amp_1_1_1(6) = 90
        amp_1_1_1(7) = 111
        amp_1_1_1(8) = 133
        amp_1_1_1(9) = 168
        amp_1_1_1(10) = 201
        amp_1_1_1(11) = 232
        ' Indices 12 to 15 are cross-sections 150 to 300 in quer. The two-core and three-core Tube
        ' tables for both insulations are 0 there.
        amp_1_1_1(12) = 0
        amp_1_1_1(13) = 0
        amp_1_1_1(14) = 0
        amp_1_1_1(15) = 0
        amp_1_1_2(0) = 15
        amp_1_1_2(1) = 20
        amp_1_1_2(2) = 27
        amp_1_1_2(3) = 34
        amp_1_1_2(4) = 46
        amp_1_1_2(5) = 62
        amp_1_1_2(6) = 80
        amp_1_1_2(7) = 99
        amp_1_1_2(8) = 118
        amp_1_1_2(9) = 149
        amp_1_1_2(10) = 179
        amp_1_1_2(11) = 206
        amp_1_1_2(12) = 0
        amp_1_1_2(13) = 0
        amp_1_1_2(14) = 0
        amp_1_1_2(15) = 0
        amp_1_2_1(0) = 19.5
        amp_1_2_1(1) = 27
        amp_1_2_1(2) = 36
        amp_1_2_1(3) = 46
        amp_1_2_1(4) = 63
        amp_1_2_1(5) = 85
        amp_1_2_1(6) = 112
        amp_1_2_1(7) = 138
        amp_1_2_1(8) = 168
        amp_1_2_1(9) = 213
        amp_1_2_1(10) = 258
        amp_1_2_1(11) = 299
        amp_1_2_1(12) = 344
        amp_1_2_1(13) = 392
        amp_1_2_1(14) = 461
        amp_1_2_1(15) = 530
        amp_1_2_2(0) = 17.5
        amp_1_2_2(1) = 24
        amp_1_2_2(2) = 32
        amp_1_2_2(3) = 41
        amp_1_2_2(4) = 57
        amp_1_2_2(5) = 76
        amp_1_2_2(6) = 96
        amp_1_2_2(7) = 119
        amp_1_2_2(8) = 144
        amp_1_2_2(9) = 184
        amp_1_2_2(10) = 223
        amp_1_2_2(11) = 259
        amp_1_2_2(12) = 299
        amp_1_2_2(13) = 341
        amp_1_2_2(14) = 403
        amp_1_2_2(15) = 464
        amp_1_3_1(0) = 22
        amp_1_3_1(1) = 30
        amp_1_3_1(2) = 40
        amp_1_3_1(3) = 51
        amp_1_3_1(4) = 70
        amp_1_3_1(5) = 94
        amp_1_3_1(6) = 119
        amp_1_3_1(7) = 148
        amp_1_3_1(8) = 180
        amp_1_3_1(9) = 232
        amp_1_3_1(10) = 282
        amp_1_3_1(11) = 328
        amp_1_3_1(12) = 379
        amp_1_3_1(13) = 434
        amp_1_3_1(14) = 514
        amp_1_3_1(15) = 593
        amp_1_3_2(0) = 18.5
        amp_1_3_2(1) = 25
        amp_1_3_2(2) = 34
        amp_1_3_2(3) = 43
        amp_1_3_2(4) = 60
        amp_1_3_2(5) = 80
        amp_1_3_2(6) = 101
        amp_1_3_2(7) = 126
        amp_1_3_2(8) = 153
        amp_1_3_2(9) = 196
        amp_1_3_2(10) = 238
        amp_1_3_2(11) = 276
        amp_1_3_2(12) = 319
        amp_1_3_2(13) = 364
        amp_1_3_2(14) = 430
        amp_1_3_2(15) = 497

        ' Both VPE and XLPE use these tables, because MenuItem2_Click sends both names down one
        ' branch. Their values are above the matching PVC ones: for example, amp_2_2_1(4) is 80
        ' against amp_1_2_1(4) at 63.
        amp_2_1_1(0) = 22
        amp_2_1_1(1) = 30
        amp_2_1_1(2) = 40
        amp_2_1_1(3) = 51
        amp_2_1_1(4) = 69
        amp_2_1_1(5) = 91
        amp_2_1_1(6) = 119
        amp_2_1_1(7) = 146
        amp_2_1_1(8) = 175
        amp_2_1_1(9) = 221
        amp_2_1_1(10) = 265
        amp_2_1_1(11) = 305
        amp_2_1_1(12) = 0
        amp_2_1_1(13) = 0
        amp_2_1_1(14) = 0
        amp_2_1_1(15) = 0
        amp_2_1_2(0) = 19.5
        amp_2_1_2(1) = 26
        amp_2_1_2(2) = 35
        amp_2_1_2(3) = 44
        amp_2_1_2(4) = 60
        amp_2_1_2(5) = 80
        amp_2_1_2(6) = 105
        amp_2_1_2(7) = 128
        amp_2_1_2(8) = 154
        amp_2_1_2(9) = 194
        amp_2_1_2(10) = 233
        amp_2_1_2(11) = 268
        amp_2_1_2(12) = 0
        amp_2_1_2(13) = 0
        amp_2_1_2(14) = 0
        amp_2_1_2(15) = 0
        amp_2_2_1(0) = 24
        amp_2_2_1(1) = 33
        amp_2_2_1(2) = 45
        amp_2_2_1(3) = 58
        amp_2_2_1(4) = 80
        amp_2_2_1(5) = 107
        amp_2_2_1(6) = 138
        amp_2_2_1(7) = 171
        amp_2_2_1(8) = 209
        amp_2_2_1(9) = 269
        amp_2_2_1(10) = 328
        amp_2_2_1(11) = 382
        amp_2_2_1(12) = 441
        amp_2_2_1(13) = 506
        amp_2_2_1(14) = 599
        amp_2_2_1(15) = 693
        amp_2_2_2(0) = 22
        amp_2_2_2(1) = 30
        amp_2_2_2(2) = 40
        amp_2_2_2(3) = 52
        amp_2_2_2(4) = 71
        amp_2_2_2(5) = 96
        amp_2_2_2(6) = 119
        amp_2_2_2(7) = 147
        amp_2_2_2(8) = 179
        amp_2_2_2(9) = 229
        amp_2_2_2(10) = 278
        amp_2_2_2(11) = 322
        amp_2_2_2(12) = 371
        amp_2_2_2(13) = 424
        amp_2_2_2(14) = 500
        amp_2_2_2(15) = 576
        amp_2_3_1(0) = 26
        amp_2_3_1(1) = 36
        amp_2_3_1(2) = 49
        amp_2_3_1(3) = 63
        amp_2_3_1(4) = 86
        amp_2_3_1(5) = 115
        amp_2_3_1(6) = 149
        amp_2_3_1(7) = 185
        amp_2_3_1(8) = 225
        amp_2_3_1(9) = 289
        amp_2_3_1(10) = 352
        amp_2_3_1(11) = 410
        amp_2_3_1(12) = 473
        amp_2_3_1(13) = 542
        amp_2_3_1(14) = 641
        amp_2_3_1(15) = 741
        amp_2_3_2(0) = 23
        amp_2_3_2(1) = 32
        amp_2_3_2(2) = 42
        amp_2_3_2(3) = 54
        amp_2_3_2(4) = 75
        amp_2_3_2(5) = 100
        amp_2_3_2(6) = 127
        amp_2_3_2(7) = 158
        amp_2_3_2(8) = 192
        amp_2_3_2(9) = 246
        amp_2_3_2(10) = 298
        amp_2_3_2(11) = 346
        amp_2_3_2(12) = 399
        amp_2_3_2(13) = 456
        amp_2_3_2(14) = 538
        amp_2_3_2(15) = 621

        ' quer fills querschnitt, and its index selects the entry in every amp table. So quer(4) =
        ' 10 pairs with amp_1_2_1(4) = 63.
        quer(0) = 1.5
        quer(1) = 2.5
        quer(2) = 4
        quer(3) = 6
        quer(4) = 10
        quer(5) = 16
        quer(6) = 25
        quer(7) = 35
        quer(8) = 50
        quer(9) = 70
        quer(10) = 95
        quer(11) = 120
        quer(12) = 150
        quer(13) = 185
        quer(14) = 240
        quer(15) = 300
        ' These strings are the combo items that MenuItem2_Click compares against literally. "VPE"
        ' and "XLPE" lead to the same tables.
        mat(0) = ("PVC")
        mat(1) = ("VPE")
        mat(2) = ("XLPE")
        art(0) = ("Tube")
        art(1) = ("Wall")
        art(2) = ("Air")
        ' ad and bt are Integers, so the combo items display as "2", "3", "70" and "90". Those are
        ' the exact texts MenuItem2_Click tests.
        ad(0) = 2
        ad(1) = 3
        bt(0) = 70
        bt(1) = 90
        ' ut runs from 10 to 85 in steps of 5, giving one entry per row of grad_1_1 and grad_1_2.
        ut(0) = 10
        ut(1) = 15
        ut(2) = 20
        ut(3) = 25
        ut(4) = 30
        ut(5) = 35
        ut(6) = 40
        ut(7) = 45
        ut(8) = 50
        ut(9) = 55
        ut(10) = 60
        ut(11) = 65
        ut(12) = 70
        ut(13) = 75
        ut(14) = 80
        ut(15) = 85

        ' i, j and k are only loop counters. Each loop bound equals the upper bound of the array
        ' it copies.
        Dim i, j, k As Integer
        ' Clearing first removes any items the combo already holds, so combo index n lines up with
        ' array index n from 0.
        querschnitt.Items.Clear()
        For j = 0 To 15
            querschnitt.Items.Add(quer(j))
        Next
        ComboBox1.Items.Clear()
        For j = 0 To 15
            ComboBox1.Items.Add(ut(j))
        Next
        cb_material.Items.Clear()
        For k = 0 To 2
            cb_material.Items.Add(mat(k))
        Next
        verlegeart.Items.Clear()
        For k = 0 To 2
            verlegeart.Items.Add(art(k))
        Next
        adern.Items.Clear()
        For i = 0 To 1
            adern.Items.Add(ad(i))
        Next
        ComboBox2.Items.Clear()
        For i = 0 To 1
            ComboBox2.Items.Add(bt(i))
        Next

    End Sub

    ''' <summary>
    ''' Shows the temperature pair for the selected insulation: index 0 (PVC) gives 70, and indices
    ''' 1 and 2 (VPE, XLPE) give 90, matching the two choices in ComboBox2. With no material
    ''' selected, SelectedIndex is -1 and nothing is shown. MenuItem5_Click makes this picture
    ''' visible only while the temperature option is off.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If cb_material.SelectedIndex = 0 Then MessageBox.Show("Ambient Temperature: 70 °C;Working Temperature: 30 °C", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If cb_material.SelectedIndex = 1 Or cb_material.SelectedIndex = 2 Then MessageBox.Show("Ambient Temperature: 90 °C;Working Temperature: 30 °C", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Indices 0, 1 and 2 follow the art order Tube, Wall, Air. With nothing selected, no message
    ''' appears.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If verlegeart.SelectedIndex = 0 Then MessageBox.Show("Multi-core cable or multi-core jacket cable", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If verlegeart.SelectedIndex = 1 Then MessageBox.Show("Single or multi-core cable or single or multi-core jacket cable", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If verlegeart.SelectedIndex = 2 Then MessageBox.Show("Multi-core cable or multi-core jacket cable - Distance min.: 0,3*diameter", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Material picks the amp_1 or amp_2 group, laying method picks the second digit, core count
    ''' picks the third, and querschnitt.SelectedIndex picks the entry. The result goes to both
    ''' Ampere and TextBox1. When MenuItem5 is checked, Ampere is then scaled by a temperature
    ''' factor. Ampere starts at 0 and stays 0 if a combo text matches no branch.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim Ampere As Decimal
        ' Every lookup below indexes its table with the cross-section, and the temperature step with
        ' the ambient temperature, so neither may be left unselected.
        If querschnitt.SelectedIndex = -1 Or (MenuItem5.Checked And ComboBox1.SelectedIndex = -1) Then
            ' Leaving here keeps every later array access from receiving index -1, which would
            ' throw IndexOutOfRangeException.
            MessageBox.Show("Wrong Input", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The branches compare the combo text with the literals added in Leitungsquer_Load. Renaming
        ' an entry in mat, art, ad or bt makes its branch unreachable.
        If cb_material.Text = "PVC" Then
            ' Example: PVC, Tube, 2 cores and 1.5 selected (index 0) reads amp_1_1_1(0) = 16.5.
            If verlegeart.Text = "Tube" Then
                If adern.Text = "2" Then
                    ' The string "0" is converted to a number for the comparison with the Decimal
                    ' entry. Showing the message does not leave the handler, so the 0 still
                    ' reaches TextBox1 and Ampere.
                    If amp_1_1_1(querschnitt.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    ' Assigning a Decimal to Text converts it with the current culture, so 16.5
                    ' can appear as 16,5.
                    TextBox1.Text = (amp_1_1_1(querschnitt.SelectedIndex))
                    Ampere = amp_1_1_1(querschnitt.SelectedIndex)
                ElseIf adern.Text = "3" Then
                    If amp_1_1_2(querschnitt.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Ampere = amp_1_1_2(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_1_1_2(querschnitt.SelectedIndex))
                End If
            ElseIf verlegeart.Text = "Wall" Then
                If adern.Text = "2" Then
                    If amp_1_2_1(querschnitt.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Ampere = amp_1_2_1(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_1_2_1(querschnitt.SelectedIndex))
                ElseIf adern.Text = "3" Then
                    If amp_1_2_2(querschnitt.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Ampere = amp_1_2_2(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_1_2_2(querschnitt.SelectedIndex))
                End If
            ElseIf verlegeart.Text = "Air" Then
                If adern.Text = "2" Then
                    ' Both Air tables are filled for all 16 cross-sections, so the Air branches
                    ' need no zero check.
                    Ampere = amp_1_3_1(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_1_3_1(querschnitt.SelectedIndex))
                ElseIf adern.Text = "3" Then
                    Ampere = amp_1_3_2(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_1_3_2(querschnitt.SelectedIndex))
                End If
            End If
        ElseIf cb_material.Text = "VPE" Or cb_material.Text = "XLPE" Then
            ' VPE and XLPE share the amp_2 tables, indexed the same way as the PVC tables above.
            If verlegeart.Text = "Tube" Then
                If adern.Text = "2" Then
                    If amp_2_1_1(querschnitt.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Ampere = amp_2_1_1(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_2_1_1(querschnitt.SelectedIndex))
                ElseIf adern.Text = "3" Then
                    If amp_2_1_2(querschnitt.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Ampere = amp_2_1_2(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_2_1_2(querschnitt.SelectedIndex))
                End If
            ElseIf verlegeart.Text = "Wall" Then
                If adern.Text = "2" Then
                    ' amp_2_2_1 and amp_2_2_2 have values for all 16 sizes, so this Wall branch
                    ' has no zero check, unlike the Tube branch.
                    Ampere = amp_2_2_1(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_2_2_1(querschnitt.SelectedIndex))
                ElseIf adern.Text = "3" Then
                    Ampere = amp_2_2_2(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_2_2_2(querschnitt.SelectedIndex))
                End If
            ElseIf verlegeart.Text = "Air" Then
                If adern.Text = "2" Then
                    Ampere = amp_2_3_1(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_2_3_1(querschnitt.SelectedIndex))
                ElseIf adern.Text = "3" Then
                    Ampere = amp_2_3_2(querschnitt.SelectedIndex)
                    TextBox1.Text = (amp_2_3_2(querschnitt.SelectedIndex))
                End If
            End If
        End If
        ' Scales Ampere, the number set by the lookup above, rather than re-reading TextBox1.
        ' Example: PVC, Wall, 2 cores, 10 mm² gives 63; with ComboBox2 at 70 and ambient 40 (index
        ' 6), the result is 63 × 0.87 = 54.81. The validation at the top guarantees
        ' ComboBox1.SelectedIndex is not -1 here.
        If MenuItem5.Checked = True Then
            ' If ComboBox2 has no selection, its text matches neither branch, and TextBox1 keeps
            ' the uncorrected table value.
            If ComboBox2.Text = "70" Then
                ' Indices 12 to 15 (70 to 85 °C) are 0 in grad_1_1. Execution continues after the
                ' message, so the product shown is 0.
                If grad_1_1(ComboBox1.SelectedIndex) = "0" Then MessageBox.Show("Not allowed", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Ampere = Ampere * grad_1_1(ComboBox1.SelectedIndex)
                TextBox1.Text = (Ampere)
            ElseIf ComboBox2.Text = "90" Then
                ' Example: VPE, Air, 3 cores, 25 mm² (index 6) gives 127; with ambient 50 (index
                ' 8), the result is 127 × 0.82 = 104.14.
                Ampere = Ampere * grad_1_2(ComboBox1.SelectedIndex)
                TextBox1.Text = (Ampere)
            End If
        End If
    End Sub

    ''' <summary>
    ''' TextBox1 is also the result box, so this text replaces any computed current until
    ''' MenuItem2_Click writes to it again.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Me.TextBox1.Text = "Capacity of cables and lines for a firm transfer in buildings at a main frequency of 50 Hz/60 Hz. Norm DIN VDE 0298-4 "

    End Sub

    ''' <summary>
    ''' Uses the same TextBox1 as the result and info text above, overwriting whatever was shown.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Me.TextBox1.Text = "< 2,5 A ; 0,5 - 0,75 mm2 = Taillight, sidelights, interior lighting, monitoring lights -- < 8 A 1.5 mm2 indicator, headlight, windscreen-wiper, (simple) horn, < 16 A 2.5 mm2 collecting lines for headlights < 40 A 6.0 mm2 power supply ignition lock/safeguarding box -- > 40 A 16 - 35 mm2 starter (dependent on line length and performance) "

    End Sub

    ''' <summary>
    ''' Flips the Checked state that MenuItem2_Click reads to decide whether to apply the
    ''' temperature step. Turning it on shows the two temperature combos with their labels and
    ''' PictureBox5, and hides PictureBox3 and PictureBox4. Turning it off reverses this.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        If Me.MenuItem5.Checked = False Then
            Me.MenuItem5.Checked = True
        Else
            Me.MenuItem5.Checked = False
        End If
        If MenuItem5.Checked = False Then
            Label6.Visible = False
            Label7.Visible = False
            ComboBox1.Visible = False
            ComboBox2.Visible = False
            PictureBox3.Visible = True
            PictureBox4.Visible = True
            PictureBox5.Visible = False
        Else
            Label6.Visible = True
            Label7.Visible = True
            ComboBox1.Visible = True
            ComboBox2.Visible = True
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            PictureBox5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This picture is visible only while MenuItem5 is checked, next to the temperature combos.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        MessageBox.Show("Permitted and recommended operating temperature!", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

    End Sub
End Class
