' Startup code for a Windows Forms form. Its Load handler gathers dozens of input boxes placed on
' the form into indexed arrays, then fills them with a starting example. Outline corners use 40
' slots split across _vertexXBoxes and _vertexYBoxes. Bars use 60 slots split across _ferriBoxes,
' _barXBoxes and _barYBoxes, so other code can loop over slot numbers instead of naming each
' control. The defaults are written through those arrays, so the mapping must be built first.
' Three combo boxes then get starting selections, and UpdateCalculateState runs last, once the
' whole starting state exists.
Partial Public Class ELST_2_VerSezQ

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These nine boxes are declared WithEvents, so Handles clauses in this class can attach to
    ''' their events. The Load handler below neither reads nor writes them.
    ''' </summary>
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
    ''' Runs once through Handles MyBase.Load, before the form is first shown. The order of its
    ''' steps matters: arrays are filled, then values are written through them, then selections are
    ''' made, then UpdateCalculateState is called.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The shared printing helper receives the form itself and the factor 5.8 to place the
        ' title. This happens before any input box is touched.
        Printing.ReportPrinter.CenterTitle(Me, 5.8)
        ' The label starts transparent and with no text, so nothing shows in it until other code
        ' writes to it.
        GetLabel1.BackColor = System.Drawing.Color.Transparent
        GetLabel1.Text = ""

        ' Slot 0 is not assigned here; corners are numbered from 1 to 40. Slots 1 to 10 and 35 to
        ' 40 use the vertexX control of the same number. Slots 13 to 34 run down the odd-numbered
        ' GetBox controls, so slot k gets GetBox(69 - 2k): for example, slot 13 gives 69 - 26 = 43
        ' and slot 34 gives GetBox01.
        _vertexXBoxes(1) = vertexX1
        _vertexXBoxes(2) = vertexX2
        _vertexXBoxes(3) = vertexX3
        _vertexXBoxes(4) = vertexX4
        _vertexXBoxes(5) = vertexX5
        _vertexXBoxes(6) = vertexX6
        _vertexXBoxes(7) = vertexX7
        _vertexXBoxes(8) = vertexX8
        _vertexXBoxes(9) = vertexX9
        _vertexXBoxes(10) = vertexX10
        _vertexXBoxes(11) = GetNumericBox4
        _vertexXBoxes(12) = GetNumericBox2
        _vertexXBoxes(13) = GetBox43
        _vertexXBoxes(14) = GetBox41
        _vertexXBoxes(15) = GetBox39
        _vertexXBoxes(16) = GetBox37
        _vertexXBoxes(17) = GetBox35
        _vertexXBoxes(18) = GetBox33
        _vertexXBoxes(19) = GetBox31
        _vertexXBoxes(20) = GetBox29
        _vertexXBoxes(21) = GetBox27
        _vertexXBoxes(22) = GetBox25
        _vertexXBoxes(23) = GetBox23
        _vertexXBoxes(24) = GetBox21
        _vertexXBoxes(25) = GetBox19
        _vertexXBoxes(26) = GetBox17
        _vertexXBoxes(27) = GetBox15
        _vertexXBoxes(28) = GetBox13
        _vertexXBoxes(29) = GetBox11
        _vertexXBoxes(30) = GetBox09
        _vertexXBoxes(31) = GetBox07
        _vertexXBoxes(32) = GetBox05
        _vertexXBoxes(33) = GetBox03
        _vertexXBoxes(34) = GetBox01
        _vertexXBoxes(35) = vertexX35
        _vertexXBoxes(36) = vertexX36
        _vertexXBoxes(37) = vertexX37
        _vertexXBoxes(38) = vertexX38
        _vertexXBoxes(39) = vertexX39
        _vertexXBoxes(40) = vertexX40

        ' Pairs slot by slot with _vertexXBoxes. Corner i takes its first value from
        ' _vertexXBoxes(i) and its second from _vertexYBoxes(i). Both arrays must keep the same
        ' slot count and order.
        _vertexYBoxes(1) = vertexY1
        _vertexYBoxes(2) = vertexY2
        _vertexYBoxes(3) = vertexY3
        _vertexYBoxes(4) = vertexY4
        _vertexYBoxes(5) = vertexY5
        _vertexYBoxes(6) = vertexY6
        _vertexYBoxes(7) = vertexY7
        _vertexYBoxes(8) = vertexY8
        _vertexYBoxes(9) = vertexY9
        _vertexYBoxes(10) = vertexY10
        _vertexYBoxes(11) = GetNumericBox3
        _vertexYBoxes(12) = GetNumericBox15
        ' The same pattern on the even numbers: slot k from 13 to 33 gets GetBox(68 - 2k). So slot
        ' 13 is GetBox42 and slot 33 is GetBox02, each beside the odd box in _vertexXBoxes at that
        ' slot.
        _vertexYBoxes(13) = GetBox42
        _vertexYBoxes(14) = GetBox40
        _vertexYBoxes(15) = GetBox38
        _vertexYBoxes(16) = GetBox36
        _vertexYBoxes(17) = GetBox34
        _vertexYBoxes(18) = GetBox32
        _vertexYBoxes(19) = GetBox30
        _vertexYBoxes(20) = GetBox28
        _vertexYBoxes(21) = GetBox26
        _vertexYBoxes(22) = GetBox24
        _vertexYBoxes(23) = GetBox22
        _vertexYBoxes(24) = GetBox20
        _vertexYBoxes(25) = GetBox18
        _vertexYBoxes(26) = GetBox16
        _vertexYBoxes(27) = GetBox14
        _vertexYBoxes(28) = GetBox12
        _vertexYBoxes(29) = GetBox10
        _vertexYBoxes(30) = GetBox08
        _vertexYBoxes(31) = GetBox06
        _vertexYBoxes(32) = GetBox04
        _vertexYBoxes(33) = GetBox02
        _vertexYBoxes(34) = _vertexY34
        _vertexYBoxes(35) = vertexY35
        _vertexYBoxes(36) = vertexY36
        _vertexYBoxes(37) = vertexY37
        _vertexYBoxes(38) = vertexY38
        _vertexYBoxes(39) = vertexY39
        _vertexYBoxes(40) = vertexY40

        ' The bar arrays have 60 slots, against 40 for the outline. Slot i of _ferriBoxes,
        ' _barXBoxes and _barYBoxes all describe bar i.
        _ferriBoxes(1) = GetFerriBox68
        ' Slots 1 to 51 point at GetFerriBox controls in no numeric order, so the slot number
        ' cannot be worked out from the control name. Any control added or swapped here must also
        ' change at the same slot in _barXBoxes and _barYBoxes.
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
        ' The last nine slots run the GetRebarBox controls backwards: slot s gets GetRebarBox(61 -
        ' s). So slot 52 is GetRebarBox9 and slot 60 is GetRebarBox1.
        _ferriBoxes(52) = GetRebarBox9
        _ferriBoxes(53) = GetRebarBox8
        _ferriBoxes(54) = GetRebarBox7
        _ferriBoxes(55) = GetRebarBox6
        _ferriBoxes(56) = GetRebarBox5
        _ferriBoxes(57) = GetRebarBox4
        _ferriBoxes(58) = GetRebarBox3
        _ferriBoxes(59) = GetRebarBox2
        _ferriBoxes(60) = GetRebarBox1

        ' The first value of bar i. It pairs with _barYBoxes(i) at the same slot.
        _barXBoxes(1) = GetCoordinateBox01
        _barXBoxes(2) = GetNumericBox62
        _barXBoxes(3) = GetNumericBox58
        _barXBoxes(4) = GetNumericBox54
        _barXBoxes(5) = GetCoordinateBox05
        _barXBoxes(6) = GetNumericBox46
        _barXBoxes(7) = GetNumericBox42
        _barXBoxes(8) = GetNumericBox38
        _barXBoxes(9) = GetNumericBox343
        _barXBoxes(10) = GetNumericBox302
        _barXBoxes(11) = GetNumericBox063
        _barXBoxes(12) = GetCoordinateBox12
        _barXBoxes(13) = GetNumericBox432
        _barXBoxes(14) = GetNumericBox41
        _barXBoxes(15) = GetNumericBox39
        _barXBoxes(16) = GetNumericBox37
        _barXBoxes(17) = GetCoordinateBox17
        _barXBoxes(18) = GetNumericBox332
        _barXBoxes(19) = GetNumericBox312
        _barXBoxes(20) = GetNumericBox293
        _barXBoxes(21) = GetNumericBox172
        _barXBoxes(22) = GetCoordinateBox22
        _barXBoxes(23) = GetNumericBox13
        _barXBoxes(24) = GetCoordinateBox24
        _barXBoxes(25) = GetNumericBox092
        _barXBoxes(26) = GetNumericBox072
        _barXBoxes(27) = GetNumericBox052
        _barXBoxes(28) = GetNumericBox032
        _barXBoxes(29) = GetNumericBox012
        _barXBoxes(30) = GetNumericBox43
        _barXBoxes(31) = GetNumericBox31
        _barXBoxes(32) = GetNumericBox292
        _barXBoxes(33) = GetNumericBox272
        _barXBoxes(34) = GetNumericBox252
        _barXBoxes(35) = GetNumericBox232
        _barXBoxes(36) = GetNumericBox21
        _barXBoxes(37) = GetNumericBox192
        _barXBoxes(38) = GetNumericBox173
        _barXBoxes(39) = GetNumericBox153
        _barXBoxes(40) = GetNumericBox134
        _barXBoxes(41) = GetNumericBox1
        _barXBoxes(42) = GetNumericBox33
        _barXBoxes(43) = GetNumericBox313
        _barXBoxes(44) = GetNumericBox29
        _barXBoxes(45) = GetNumericBox27
        _barXBoxes(46) = GetNumericBox25
        _barXBoxes(47) = GetNumericBox23
        _barXBoxes(48) = GetNumericBox212
        _barXBoxes(49) = GetNumericBox19
        _barXBoxes(50) = GetNumericBox17
        _barXBoxes(51) = GetNumericBox152
        _barXBoxes(52) = GetNumericBox132
        _barXBoxes(53) = GetNumericBox112
        _barXBoxes(54) = GetNumericBox09
        _barXBoxes(55) = GetNumericBox07
        _barXBoxes(56) = GetNumericBox05
        _barXBoxes(57) = GetNumericBox03
        _barXBoxes(58) = GetNumericBox01
        _barXBoxes(59) = GetNumericBox133
        _barXBoxes(60) = GetNumericBox11

        ' The second value of bar i, paired with _barXBoxes(i).
        _barYBoxes(1) = GetNumericBox64
        _barYBoxes(2) = GetNumericBox60
        _barYBoxes(3) = GetNumericBox56
        _barYBoxes(4) = GetNumericBox52
        _barYBoxes(5) = GetNumericBox48
        _barYBoxes(6) = GetLastBox06
        _barYBoxes(7) = GetNumericBox402
        _barYBoxes(8) = GetNumericBox362
        _barYBoxes(9) = GetNumericBox322
        _barYBoxes(10) = GetNumericBox283
        _barYBoxes(11) = GetLastBox11
        _barYBoxes(12) = GetNumericBox45
        _barYBoxes(13) = GetNumericBox422
        _barYBoxes(14) = GetNumericBox40
        _barYBoxes(15) = GetNumericBox382
        _barYBoxes(16) = GetNumericBox36
        _barYBoxes(17) = GetNumericBox342
        _barYBoxes(18) = GetNumericBox32
        _barYBoxes(19) = GetNumericBox30
        _barYBoxes(20) = GetNumericBox282
        _barYBoxes(21) = GetNumericBox16
        _barYBoxes(22) = GetNumericBox14
        _barYBoxes(23) = GetNumericBox123
        _barYBoxes(24) = GetNumericBox10
        _barYBoxes(25) = GetNumericBox08
        _barYBoxes(26) = GetNumericBox062
        _barYBoxes(27) = GetNumericBox04
        _barYBoxes(28) = GetNumericBox022
        _barYBoxes(29) = GetNumericBox44
        _barYBoxes(30) = GetLastBox30
        _barYBoxes(31) = GetNumericBox303
        _barYBoxes(32) = GetNumericBox28
        _barYBoxes(33) = GetNumericBox26
        _barYBoxes(34) = GetNumericBox242
        _barYBoxes(35) = GetNumericBox22
        _barYBoxes(36) = GetLastBox36
        _barYBoxes(37) = GetNumericBox18
        _barYBoxes(38) = GetLastBox38
        _barYBoxes(39) = GetNumericBox144
        _barYBoxes(40) = GetNumericBox122
        _barYBoxes(41) = GetNumericBox34
        _barYBoxes(42) = GetNumericBox323
        _barYBoxes(43) = GetLastBox43
        _barYBoxes(44) = GetNumericBox284
        _barYBoxes(45) = GetNumericBox262
        _barYBoxes(46) = GetNumericBox24
        _barYBoxes(47) = GetNumericBox222
        _barYBoxes(48) = GetNumericBox20
        _barYBoxes(49) = GetNumericBox182
        _barYBoxes(50) = GetNumericBox162
        _barYBoxes(51) = GetNumericBox142
        _barYBoxes(52) = GetNumericBox124
        _barYBoxes(53) = GetNumericBox103
        _barYBoxes(54) = GetNumericBox082
        _barYBoxes(55) = GetNumericBox06
        _barYBoxes(56) = GetLastBox56
        _barYBoxes(57) = GetNumericBox02
        _barYBoxes(58) = GetNumericBox143
        _barYBoxes(59) = GetNumericBox12
        _barYBoxes(60) = GetNumericBox102

        ' These five boxes get fixed starting numbers directly rather than through an array. They
        ' are set before the final UpdateCalculateState call, like every other default.
        GetNumericBox6.Valore = -100000.0
        GetNumericBox5.Valore = 2500000.0
        GetNumericBox7.Valore = 1000000.0
        GetNumericBox9.Valore = 16.0
        GetNumericBox8.Valore = 16.0

        ' Each default here is written through the slot arrays, so it only works once the mapping
        ' above is in place. Only slots 1 to 16 get values; slots 17 to 40 keep what they already
        ' held.
        _vertexXBoxes(1).Valore = 120.0
        _vertexYBoxes(1).Valore = 70.0
        _vertexXBoxes(2).Valore = 120.0
        _vertexYBoxes(2).Valore = 0.0
        _vertexXBoxes(3).Valore = 0.0
        _vertexYBoxes(3).Valore = 0.0
        _vertexXBoxes(4).Valore = 0.0
        _vertexYBoxes(4).Valore = 70.0
        ' Slots 1 to 5 trace the outer rectangle from x 0 to 120 and y 0 to 70. Slot 5 repeats
        ' slot 1 at (120, 70) to close it.
        _vertexXBoxes(5).Valore = 120.0
        _vertexYBoxes(5).Valore = 70.0
        ' Slots 6 to 16 form a second path that starts and ends at (110, 60). It runs along y = 60
        ' to x = 10, down to y = 10, and back up at x = 50. It then crosses to x = 70, goes down
        ' to y = 10 and over to x = 110. This covers two rectangles, x 10 to 50 and x 70 to 110,
        ' each spanning y 10 to 60.
        _vertexXBoxes(6).Valore = 110.0
        _vertexYBoxes(6).Valore = 60.0
        _vertexXBoxes(7).Valore = 70.0
        _vertexYBoxes(7).Valore = 60.0
        _vertexXBoxes(8).Valore = 50.0
        _vertexYBoxes(8).Valore = 60.0
        _vertexXBoxes(9).Valore = 10.0
        _vertexYBoxes(9).Valore = 60.0
        _vertexXBoxes(10).Valore = 10.0
        _vertexYBoxes(10).Valore = 10.0
        _vertexXBoxes(11).Valore = 50.0
        _vertexYBoxes(11).Valore = 10.0
        _vertexXBoxes(12).Valore = 50.0
        _vertexYBoxes(12).Valore = 60.0
        _vertexXBoxes(13).Valore = 70.0
        _vertexYBoxes(13).Valore = 60.0
        _vertexXBoxes(14).Valore = 70.0
        _vertexYBoxes(14).Valore = 10.0
        _vertexXBoxes(15).Valore = 110.0
        _vertexYBoxes(15).Valore = 10.0
        _vertexXBoxes(16).Valore = 110.0
        _vertexYBoxes(16).Valore = 60.0

        ' The first 16 bars have their text cleared and each sits 4 units inside the outer edge,
        ' with x at 4 or 116, or y at 4 or 66. Starting at corner (116, 66), they go down the
        ' right side to (116, 4), along the bottom to (4, 4), up the left side to (4, 66), and
        ' along the top to (104, 66). Bars 17 to 60 are left as they were.
        _ferriBoxes(1).Testo = ""
        _barXBoxes(1).Valore = 116.0
        _barYBoxes(1).Valore = 66.0
        _ferriBoxes(2).Testo = ""
        _barXBoxes(2).Valore = 116.0
        _barYBoxes(2).Valore = 54.0
        _ferriBoxes(3).Testo = ""
        _barXBoxes(3).Valore = 116.0
        _barYBoxes(3).Valore = 16.0
        _ferriBoxes(4).Testo = ""
        _barXBoxes(4).Valore = 116.0
        _barYBoxes(4).Valore = 4.0
        _ferriBoxes(5).Testo = ""
        _barXBoxes(5).Valore = 104.0
        _barYBoxes(5).Valore = 4.0
        _ferriBoxes(6).Testo = ""
        _barXBoxes(6).Valore = 66.0
        _barYBoxes(6).Valore = 4.0
        _ferriBoxes(7).Testo = ""
        _barXBoxes(7).Valore = 54.0
        _barYBoxes(7).Valore = 4.0
        _ferriBoxes(8).Testo = ""
        _barXBoxes(8).Valore = 16.0
        _barYBoxes(8).Valore = 4.0
        _ferriBoxes(9).Testo = ""
        _barXBoxes(9).Valore = 4.0
        _barYBoxes(9).Valore = 4.0
        _ferriBoxes(10).Testo = ""
        _barXBoxes(10).Valore = 4.0
        _barYBoxes(10).Valore = 16.0
        _ferriBoxes(11).Testo = ""
        _barXBoxes(11).Valore = 4.0
        _barYBoxes(11).Valore = 54.0
        _ferriBoxes(12).Testo = ""
        _barXBoxes(12).Valore = 4.0
        _barYBoxes(12).Valore = 66.0
        _ferriBoxes(13).Testo = ""
        _barXBoxes(13).Valore = 16.0
        _barYBoxes(13).Valore = 66.0
        _ferriBoxes(14).Testo = ""
        _barXBoxes(14).Valore = 54.0
        _barYBoxes(14).Valore = 66.0
        _ferriBoxes(15).Testo = ""
        _barXBoxes(15).Valore = 66.0
        _barYBoxes(15).Valore = 66.0
        _ferriBoxes(16).Testo = ""
        _barXBoxes(16).Valore = 104.0
        _barYBoxes(16).Valore = 66.0

        ' Setting SelectedIndex raises any SelectedIndexChanged handlers on these combo boxes.
        ' Each list must already hold at least 2, 4 and 1 items respectively, or the assignment
        ' throws ArgumentOutOfRangeException.
        cbClasse.SelectedIndex = 1
        cbAcciaio.SelectedIndex = 3
        modularRatioComboBox.SelectedIndex = 0
        ' Called last, so it runs against the finished defaults and selections rather than a
        ' half-filled form.
        UpdateCalculateState()
    End Sub
End Class
