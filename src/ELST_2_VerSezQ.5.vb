Partial Public Class ELST_2_VerSezQ

    Inherits System.Windows.Forms.Form

    Friend WithEvents GetPlateWidthBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetPlateHeightBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetFlangeBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetWebBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetLoadBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetSpanBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetStressBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetLimitBox As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents GetResultBox As BoxTesto.BoxTesto.BoxTesto

    ''' <summary>
    ''' Fills the window with a complete starting example. The box arrays must be filled before any
    ''' default is written, because the defaults are reached through the arrays.
    ''' </summary>
    Private Sub OnFormLoad(ByVal e As Object, ByVal o As System.EventArgs) Handles MyBase.Load

        ' Centres the window title before any values are shown. The label is emptied so that it
        ' starts blank over the form background.
        Printing.ReportPrinter.CenterTitle(Me, 5.8)
        GetLabel1.BackColor = System.Drawing.Color.Transparent
        GetLabel1.Text = ""

        ' Slots are numbered from 1 and slot 0 is never assigned. The slot number, not the control
        ' name, decides which corner a box holds, so moving a box to another slot moves its
        ' corner.
        _upperNumericBoxes(1) = WidthBox
        _upperNumericBoxes(2) = TemperatureBox
        _upperNumericBoxes(3) = DensityBox
        _upperNumericBoxes(4) = ApexBox
        _upperNumericBoxes(5) = ChordBox
        _upperNumericBoxes(6) = SurfaceBox
        _upperNumericBoxes(7) = AngleBox
        _upperNumericBoxes(8) = DiameterBox
        _upperNumericBoxes(9) = BaseBox
        _upperNumericBoxes(10) = PerimeterBox
        _upperNumericBoxes(11) = GetNumericBox4
        _upperNumericBoxes(12) = GetNumericBox2
        _upperNumericBoxes(13) = GetBox43
        _upperNumericBoxes(14) = GetBox41
        _upperNumericBoxes(15) = GetBox39
        _upperNumericBoxes(16) = GetBox37
        _upperNumericBoxes(17) = GetBox35
        _upperNumericBoxes(18) = GetBox33
        _upperNumericBoxes(19) = GetBox31
        _upperNumericBoxes(20) = GetBox29
        _upperNumericBoxes(21) = GetBox27
        _upperNumericBoxes(22) = GetBox25
        _upperNumericBoxes(23) = GetBox23
        _upperNumericBoxes(24) = GetBox21
        _upperNumericBoxes(25) = GetBox19
        _upperNumericBoxes(26) = GetBox17
        _upperNumericBoxes(27) = GetBox15
        _upperNumericBoxes(28) = GetBox13
        _upperNumericBoxes(29) = GetBox11
        _upperNumericBoxes(30) = GetBox09
        _upperNumericBoxes(31) = GetBox07
        _upperNumericBoxes(32) = GetBox05
        _upperNumericBoxes(33) = GetBox03
        _upperNumericBoxes(34) = GetBox01
        _upperNumericBoxes(35) = FactorBox
        _upperNumericBoxes(36) = CurrentBox
        _upperNumericBoxes(37) = FrequencyBox
        _upperNumericBoxes(38) = EnergyBox
        _upperNumericBoxes(39) = MomentBox
        _upperNumericBoxes(40) = TimeBox

        ' Pairs slot by slot with _upperNumericBoxes. Corner i takes its first value from
        ' _upperNumericBoxes(i) and its second from _barBoxes(i). Both arrays must keep the same
        ' slot count and order.
        _barBoxes(1) = PressureBox
        _barBoxes(2) = WeightBox
        _barBoxes(3) = MassBox
        _barBoxes(4) = SlantBox
        _barBoxes(5) = ApothemBox
        _barBoxes(6) = VolumeBox
        _barBoxes(7) = CircumferenceBox
        _barBoxes(8) = SideBox
        _barBoxes(9) = RadiusBox
        _barBoxes(10) = AreaBox
        _barBoxes(11) = GetNumericBox3
        _barBoxes(12) = GetNumericBox15
        _barBoxes(13) = GetBox42
        _barBoxes(14) = GetBox40
        _barBoxes(15) = GetBox38
        _barBoxes(16) = GetBox36
        _barBoxes(17) = GetBox34
        _barBoxes(18) = GetBox32
        _barBoxes(19) = GetBox30
        _barBoxes(20) = GetBox28
        _barBoxes(21) = GetBox26
        _barBoxes(22) = GetBox24
        _barBoxes(23) = GetBox22
        _barBoxes(24) = GetBox20
        _barBoxes(25) = GetBox18
        _barBoxes(26) = GetBox16
        _barBoxes(27) = GetBox14
        _barBoxes(28) = GetBox12
        _barBoxes(29) = GetBox10
        _barBoxes(30) = GetBox08
        _barBoxes(31) = GetBox06
        _barBoxes(32) = GetBox04
        _barBoxes(33) = GetBox02
        _barBoxes(34) = OffsetBox
        _barBoxes(35) = MassRatioBox
        _barBoxes(36) = VoltageBox
        _barBoxes(37) = PowerBox
        _barBoxes(38) = ForceBox
        _barBoxes(39) = DistanceBox
        _barBoxes(40) = SpeedBox

        ' The bar arrays have 60 slots, against 40 for the outline. Slot i of _ferriBoxes,
        ' _coordinateBoxes and _lastNumericBoxes all describe bar i.
        _ferriBoxes(1) = GetFerriBox68
        _ferriBoxes(2) = GetFerriBox26
        _ferriBoxes(3) = GetFerriBox24
        _ferriBoxes(4) = GetFerriBox222
        _ferriBoxes(5) = GetFerriBox202
        _ferriBoxes(6) = GetFerriBox18
        _ferriBoxes(7) = GetFerriBox16
        _ferriBoxes(8) = GetFerriBox14
        _ferriBoxes(9) = GetFerriBox12
        _ferriBoxes(10) = GetFerriBox10
        _ferriBoxes(11) = GetFerriBox082
        _ferriBoxes(12) = GetFerriBox27
        _ferriBoxes(13) = GetFerriBox262
        _ferriBoxes(14) = GetFerriBox25
        _ferriBoxes(15) = GetFerriBox242
        _ferriBoxes(16) = GetFerriBox23
        _ferriBoxes(17) = GetFerriBox22
        _ferriBoxes(18) = GetFerriBox21
        _ferriBoxes(19) = GetFerriBox20
        _ferriBoxes(20) = GetFerriBox19
        _ferriBoxes(21) = GetFerriBox182
        _ferriBoxes(22) = GetFerriBox41
        _ferriBoxes(23) = GetFerriBox40
        _ferriBoxes(24) = GetFerriBox39
        _ferriBoxes(25) = GetFerriBox38
        _ferriBoxes(26) = GetFerriBox37
        _ferriBoxes(27) = GetFerriBox36
        _ferriBoxes(28) = GetFerriBox35
        _ferriBoxes(29) = GetFerriBox34
        _ferriBoxes(30) = GetFerriBox33
        _ferriBoxes(31) = GetFerriBox32
        _ferriBoxes(32) = GetFerriBox11
        _ferriBoxes(33) = GetFerriBox102
        _ferriBoxes(34) = GetFerriBox9
        _ferriBoxes(35) = GetFerriBox8
        _ferriBoxes(36) = GetFerriBox7
        _ferriBoxes(37) = GetFerriBox6
        _ferriBoxes(38) = GetFerriBox5
        _ferriBoxes(39) = GetFerriBox4
        _ferriBoxes(40) = GetFerriBox3
        _ferriBoxes(41) = GetFerriBox2
        _ferriBoxes(42) = GetFerriBox103
        _ferriBoxes(43) = GetFerriBox09
        _ferriBoxes(44) = GetFerriBox08
        _ferriBoxes(45) = GetFerriBox07
        _ferriBoxes(46) = GetFerriBox06
        _ferriBoxes(47) = GetFerriBox05
        _ferriBoxes(48) = GetFerriBox04
        _ferriBoxes(49) = GetFerriBox03
        _ferriBoxes(50) = GetFerriBox02
        _ferriBoxes(51) = GetFerriBox01
        _ferriBoxes(52) = GetRebarBox9
        _ferriBoxes(53) = GetRebarBox8
        _ferriBoxes(54) = GetRebarBox7
        _ferriBoxes(55) = GetRebarBox6
        _ferriBoxes(56) = GetRebarBox5
        _ferriBoxes(57) = GetRebarBox4
        _ferriBoxes(58) = GetRebarBox3
        _ferriBoxes(59) = GetRebarBox2
        _ferriBoxes(60) = GetRebarBox1

        ' The first value of bar i. It pairs with _lastNumericBoxes(i) at the same slot.
        _coordinateBoxes(1) = GetCoordinateBox01
        _coordinateBoxes(2) = GetNumericBox62
        _coordinateBoxes(3) = GetNumericBox58
        _coordinateBoxes(4) = GetNumericBox54
        _coordinateBoxes(5) = GetCoordinateBox05
        _coordinateBoxes(6) = GetNumericBox46
        _coordinateBoxes(7) = GetNumericBox42
        _coordinateBoxes(8) = GetNumericBox38
        _coordinateBoxes(9) = GetNumericBox343
        _coordinateBoxes(10) = GetNumericBox302
        _coordinateBoxes(11) = GetNumericBox063
        _coordinateBoxes(12) = GetCoordinateBox12
        _coordinateBoxes(13) = GetNumericBox432
        _coordinateBoxes(14) = GetNumericBox41
        _coordinateBoxes(15) = GetNumericBox39
        _coordinateBoxes(16) = GetNumericBox37
        _coordinateBoxes(17) = GetCoordinateBox17
        _coordinateBoxes(18) = GetNumericBox332
        _coordinateBoxes(19) = GetNumericBox312
        _coordinateBoxes(20) = GetNumericBox293
        _coordinateBoxes(21) = GetNumericBox172
        _coordinateBoxes(22) = GetCoordinateBox22
        _coordinateBoxes(23) = GetNumericBox13
        _coordinateBoxes(24) = GetCoordinateBox24
        _coordinateBoxes(25) = GetNumericBox092
        _coordinateBoxes(26) = GetNumericBox072
        _coordinateBoxes(27) = GetNumericBox052
        _coordinateBoxes(28) = GetNumericBox032
        _coordinateBoxes(29) = GetNumericBox012
        _coordinateBoxes(30) = GetNumericBox43
        _coordinateBoxes(31) = GetNumericBox31
        _coordinateBoxes(32) = GetNumericBox292
        _coordinateBoxes(33) = GetNumericBox272
        _coordinateBoxes(34) = GetNumericBox252
        _coordinateBoxes(35) = GetNumericBox232
        _coordinateBoxes(36) = GetNumericBox21
        _coordinateBoxes(37) = GetNumericBox192
        _coordinateBoxes(38) = GetNumericBox173
        _coordinateBoxes(39) = GetNumericBox153
        _coordinateBoxes(40) = GetNumericBox134
        _coordinateBoxes(41) = GetNumericBox1
        _coordinateBoxes(42) = GetNumericBox33
        _coordinateBoxes(43) = GetNumericBox313
        _coordinateBoxes(44) = GetNumericBox29
        _coordinateBoxes(45) = GetNumericBox27
        _coordinateBoxes(46) = GetNumericBox25
        _coordinateBoxes(47) = GetNumericBox23
        _coordinateBoxes(48) = GetNumericBox212
        _coordinateBoxes(49) = GetNumericBox19
        _coordinateBoxes(50) = GetNumericBox17
        _coordinateBoxes(51) = GetNumericBox152
        _coordinateBoxes(52) = GetNumericBox132
        _coordinateBoxes(53) = GetNumericBox112
        _coordinateBoxes(54) = GetNumericBox09
        _coordinateBoxes(55) = GetNumericBox07
        _coordinateBoxes(56) = GetNumericBox05
        _coordinateBoxes(57) = GetNumericBox03
        _coordinateBoxes(58) = GetNumericBox01
        _coordinateBoxes(59) = GetNumericBox133
        _coordinateBoxes(60) = GetNumericBox11

        ' The second value of bar i, paired with _coordinateBoxes(i).
        _lastNumericBoxes(1) = GetNumericBox64
        _lastNumericBoxes(2) = GetNumericBox60
        _lastNumericBoxes(3) = GetNumericBox56
        _lastNumericBoxes(4) = GetNumericBox52
        _lastNumericBoxes(5) = GetNumericBox48
        _lastNumericBoxes(6) = GetLastBox06
        _lastNumericBoxes(7) = GetNumericBox402
        _lastNumericBoxes(8) = GetNumericBox362
        _lastNumericBoxes(9) = GetNumericBox322
        _lastNumericBoxes(10) = GetNumericBox283
        _lastNumericBoxes(11) = GetLastBox11
        _lastNumericBoxes(12) = GetNumericBox45
        _lastNumericBoxes(13) = GetNumericBox422
        _lastNumericBoxes(14) = GetNumericBox40
        _lastNumericBoxes(15) = GetNumericBox382
        _lastNumericBoxes(16) = GetNumericBox36
        _lastNumericBoxes(17) = GetNumericBox342
        _lastNumericBoxes(18) = GetNumericBox32
        _lastNumericBoxes(19) = GetNumericBox30
        _lastNumericBoxes(20) = GetNumericBox282
        _lastNumericBoxes(21) = GetNumericBox16
        _lastNumericBoxes(22) = GetNumericBox14
        _lastNumericBoxes(23) = GetNumericBox123
        _lastNumericBoxes(24) = GetNumericBox10
        _lastNumericBoxes(25) = GetNumericBox08
        _lastNumericBoxes(26) = GetNumericBox062
        _lastNumericBoxes(27) = GetNumericBox04
        _lastNumericBoxes(28) = GetNumericBox022
        _lastNumericBoxes(29) = GetNumericBox44
        _lastNumericBoxes(30) = GetLastBox30
        _lastNumericBoxes(31) = GetNumericBox303
        _lastNumericBoxes(32) = GetNumericBox28
        _lastNumericBoxes(33) = GetNumericBox26
        _lastNumericBoxes(34) = GetNumericBox242
        _lastNumericBoxes(35) = GetNumericBox22
        _lastNumericBoxes(36) = GetLastBox36
        _lastNumericBoxes(37) = GetNumericBox18
        _lastNumericBoxes(38) = GetLastBox38
        _lastNumericBoxes(39) = GetNumericBox144
        _lastNumericBoxes(40) = GetNumericBox122
        _lastNumericBoxes(41) = GetNumericBox34
        _lastNumericBoxes(42) = GetNumericBox323
        _lastNumericBoxes(43) = GetLastBox43
        _lastNumericBoxes(44) = GetNumericBox284
        _lastNumericBoxes(45) = GetNumericBox262
        _lastNumericBoxes(46) = GetNumericBox24
        _lastNumericBoxes(47) = GetNumericBox222
        _lastNumericBoxes(48) = GetNumericBox20
        _lastNumericBoxes(49) = GetNumericBox182
        _lastNumericBoxes(50) = GetNumericBox162
        _lastNumericBoxes(51) = GetNumericBox142
        _lastNumericBoxes(52) = GetNumericBox124
        _lastNumericBoxes(53) = GetNumericBox103
        _lastNumericBoxes(54) = GetNumericBox082
        _lastNumericBoxes(55) = GetNumericBox06
        _lastNumericBoxes(56) = GetLastBox56
        _lastNumericBoxes(57) = GetNumericBox02
        _lastNumericBoxes(58) = GetNumericBox143
        _lastNumericBoxes(59) = GetNumericBox12
        _lastNumericBoxes(60) = GetNumericBox102

        ' Default load and material values. They must be in place before UpdateCalculateState runs
        ' so that the first state check sees them.
        GetNumericBox6.Valore = -100000.0
        GetNumericBox5.Valore = 2500000.0
        GetNumericBox7.Valore = 1000000.0
        GetNumericBox9.Valore = 16.0
        GetNumericBox8.Valore = 16.0

        ' Starting outline, set corner by corner. Corners 1 to 4 are (120, 70), (120, 0), (0, 0)
        ' and (0, 70), a 120 by 70 rectangle.
        _upperNumericBoxes(1).Valore = 120.0
        _barBoxes(1).Valore = 70.0
        _upperNumericBoxes(2).Valore = 120.0
        _barBoxes(2).Valore = 0.0
        _upperNumericBoxes(3).Valore = 0.0
        _barBoxes(3).Valore = 0.0
        _upperNumericBoxes(4).Valore = 0.0
        _barBoxes(4).Valore = 70.0
        ' Corner 5 repeats corner 1, so the outer rectangle closes before the outline moves
        ' inward.
        _upperNumericBoxes(5).Valore = 120.0
        _barBoxes(5).Valore = 70.0
        ' Corners 6 to 16 trace two 40 by 50 openings. One spans 10 to 50 and the other 70 to 110
        ' in the first value, and both span 10 to 60 in the second. They are joined along 60 and
        ' end back at (110, 60). Only corners 1 to 16 get defaults here; the higher slots keep
        ' whatever value they already hold.
        _upperNumericBoxes(6).Valore = 110.0
        _barBoxes(6).Valore = 60.0
        _upperNumericBoxes(7).Valore = 70.0
        _barBoxes(7).Valore = 60.0
        _upperNumericBoxes(8).Valore = 50.0
        _barBoxes(8).Valore = 60.0
        _upperNumericBoxes(9).Valore = 10.0
        _barBoxes(9).Valore = 60.0
        _upperNumericBoxes(10).Valore = 10.0
        _barBoxes(10).Valore = 10.0
        _upperNumericBoxes(11).Valore = 50.0
        _barBoxes(11).Valore = 10.0
        _upperNumericBoxes(12).Valore = 50.0
        _barBoxes(12).Valore = 60.0
        _upperNumericBoxes(13).Valore = 70.0
        _barBoxes(13).Valore = 60.0
        _upperNumericBoxes(14).Valore = 70.0
        _barBoxes(14).Valore = 10.0
        _upperNumericBoxes(15).Valore = 110.0
        _barBoxes(15).Valore = 10.0
        _upperNumericBoxes(16).Valore = 110.0
        _barBoxes(16).Valore = 60.0

        ' Starting bars, 16 of them, with the text of each one's _ferriBoxes entry emptied. Every
        ' bar sits 4 in from the outer edge of the 120 by 70 rectangle: 4 or 116 in the first
        ' value, and 4 or 66 in the second. Bars at 16, 54, 66 and 104 fall outside both openings.
        ' For example, bar 7 at (54, 4) lies between the openings (50 to 70) and below them (10 to
        ' 60). Bars 17 to 60 are left as they are.
        _ferriBoxes(1).Testo = ""
        _coordinateBoxes(1).Valore = 116.0
        _lastNumericBoxes(1).Valore = 66.0
        _ferriBoxes(2).Testo = ""
        _coordinateBoxes(2).Valore = 116.0
        _lastNumericBoxes(2).Valore = 54.0
        _ferriBoxes(3).Testo = ""
        _coordinateBoxes(3).Valore = 116.0
        _lastNumericBoxes(3).Valore = 16.0
        _ferriBoxes(4).Testo = ""
        _coordinateBoxes(4).Valore = 116.0
        _lastNumericBoxes(4).Valore = 4.0
        _ferriBoxes(5).Testo = ""
        _coordinateBoxes(5).Valore = 104.0
        _lastNumericBoxes(5).Valore = 4.0
        _ferriBoxes(6).Testo = ""
        _coordinateBoxes(6).Valore = 66.0
        _lastNumericBoxes(6).Valore = 4.0
        _ferriBoxes(7).Testo = ""
        _coordinateBoxes(7).Valore = 54.0
        _lastNumericBoxes(7).Valore = 4.0
        _ferriBoxes(8).Testo = ""
        _coordinateBoxes(8).Valore = 16.0
        _lastNumericBoxes(8).Valore = 4.0
        _ferriBoxes(9).Testo = ""
        _coordinateBoxes(9).Valore = 4.0
        _lastNumericBoxes(9).Valore = 4.0
        _ferriBoxes(10).Testo = ""
        _coordinateBoxes(10).Valore = 4.0
        _lastNumericBoxes(10).Valore = 16.0
        _ferriBoxes(11).Testo = ""
        _coordinateBoxes(11).Valore = 4.0
        _lastNumericBoxes(11).Valore = 54.0
        _ferriBoxes(12).Testo = ""
        _coordinateBoxes(12).Valore = 4.0
        _lastNumericBoxes(12).Valore = 66.0
        _ferriBoxes(13).Testo = ""
        _coordinateBoxes(13).Valore = 16.0
        _lastNumericBoxes(13).Valore = 66.0
        _ferriBoxes(14).Testo = ""
        _coordinateBoxes(14).Valore = 54.0
        _lastNumericBoxes(14).Valore = 66.0
        _ferriBoxes(15).Testo = ""
        _coordinateBoxes(15).Valore = 66.0
        _lastNumericBoxes(15).Valore = 66.0
        _ferriBoxes(16).Testo = ""
        _coordinateBoxes(16).Valore = 104.0
        _lastNumericBoxes(16).Valore = 66.0

        ' Indexes are zero-based, so each list must already hold at least 2, 4 and 1 items, or
        ' Windows Forms throws ArgumentOutOfRangeException. Setting SelectedIndex can raise each
        ' combo's SelectedIndexChanged handler while the window is still loading.
        cbClasse.SelectedIndex = 1
        cbAcciaio.SelectedIndex = 3
        CountComboBox.SelectedIndex = 0
        ' Runs last, after every default and selection is in place, so that the first state check
        ' reflects the full starting example.
        UpdateCalculateState()
    End Sub
End Class
