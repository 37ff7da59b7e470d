Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    ' I controlli della finestra sotto i nomi con cui le routine li leggono

    ' aiuto, numero di vertici e di barre, copriferro
    Private Function GetLabel1() As Label
        ' Every getter here is Private, so only code of ELST_2_VerSezQ, in any of its partial
        ' files, can call it; each hands back its field as it stands at the call, with no check,
        ' so an unset field comes back as Nothing.
        Return helpLabel
    End Function
    ''' <summary>
    ''' The digits in these getter names follow no order of the fields they return: 9 reaches
    ''' vertexCountBox and 8 reaches barCountBox, so a caller has to pick a getter by the field it
    ''' returns, never by its number.
    ''' </summary>
    Private Function GetNumericBox9() As BoxNumerico.BoxNumerico
        Return vertexCountBox
    End Function
    Private Function GetNumericBox8() As BoxNumerico.BoxNumerico
        Return barCountBox
    End Function
    Private Function GetCoverBox() As BoxNumerico.BoxNumerico
        Return coverBox
    End Function

    ' sollecitazioni: N, Mx, My
    Private Function GetNumericBox6() As BoxNumerico.BoxNumerico
        ' The stress getters count 6, 5, 7 while their fields count 1, 2, 3, so calling
        ' GetNumericBox5, 6 and 7 in that order reads stressBox2, stressBox1 and stressBox3.
        Return stressBox1
    End Function
    Private Function GetNumericBox5() As BoxNumerico.BoxNumerico
        Return stressBox2
    End Function
    ''' <summary>
    ''' Of the three stress getters only GetNumericBox7 sits where its field does, as the third.
    ''' </summary>
    Private Function GetNumericBox7() As BoxNumerico.BoxNumerico
        Return stressBox3
    End Function

    ' risultati
    Private Function GetNumericBox70() As BoxNumerico.BoxNumerico
        ' The result getters step by two from 70 to 78 while their fields run 3, 2, 5, 4, 6: the
        ' first pair and the second pair are each crossed, and only the last, GetNumericBox78 with
        ' resultBox6, keeps the rising order.
        Return resultBox3
    End Function
    Private Function GetNumericBox72() As BoxNumerico.BoxNumerico
        Return resultBox2
    End Function
    ''' <summary>
    ''' All five result getters and all three stress getters return BoxNumerico.BoxNumerico, so a
    ''' call swapped between any two of them compiles and runs; only the field returned shows the
    ''' mistake.
    ''' </summary>
    Private Function GetNumericBox74() As BoxNumerico.BoxNumerico
        Return resultBox5
    End Function
    Private Function GetNumericBox76() As BoxNumerico.BoxNumerico
        Return resultBox4
    End Function
    Private Function GetNumericBox78() As BoxNumerico.BoxNumerico
        Return resultBox6
    End Function

    ' sezioni frequenti: tipo di sezione e dimensioni
    Private Function GetOptionsGroup() As GroupBox
        ' Of the frequent-section getters only this one returns a GroupBox; the rest return option
        ' controls or BoxNumerico boxes.
        Return fraTipoDiSezione
    End Function
    ''' <summary>
    ''' GetSectionOption reaches option1, and the type getters then run backwards through the
    ''' letters: C reaches option2, B option3 and A option4, so A, B, C in that order read option4,
    ''' option3, option2.
    ''' </summary>
    Private Function GetSectionOption() As Opzione.opzione
        Return option1
    End Function
    Private Function GetTypeOptionC() As Opzione.opzione
        Return option2
    End Function
    Private Function GetTypeOptionB() As Opzione.opzione
        Return option3
    End Function
    Private Function GetTypeOptionA() As Opzione.opzione
        Return option4
    End Function
    ''' <summary>
    ''' The six dimension getters follow their fields in order, groupValue1 to groupValue6, from top
    ''' width down to bottom thickness, so here getter order and field numbers agree.
    ''' </summary>
    Private Function GetTopWidthBox() As BoxNumerico.BoxNumerico
        Return groupValue1
    End Function
    Private Function GetWebWidthBox() As BoxNumerico.BoxNumerico
        Return groupValue2
    End Function
    Private Function GetBottomWidthBox() As BoxNumerico.BoxNumerico
        Return groupValue3
    End Function
    Private Function GetHeightBox() As BoxNumerico.BoxNumerico
        Return groupValue4
    End Function
    Private Function GetTopThicknessBox() As BoxNumerico.BoxNumerico
        Return groupValue5
    End Function
    Private Function GetBottomThicknessBox() As BoxNumerico.BoxNumerico
        Return groupValue6
    End Function

    ' vertici: Y9, poi X e Y dall'undicesimo
    Private Function GetVertexY9Box() As BoxNumerico.BoxNumerico
        ' The vertex block opens with vertexY9 alone, and vertices 11 and 12 go through
        ' GetNumericBox getters while later vertices use GetBox getters.
        Return vertexY9
    End Function
    ''' <summary>
    ''' Vertices 11 and 12 go through GetNumericBox4, 3, 2 and then 15 for X11, Y11, X12 and Y12:
    ''' the count falls by one until the last box, which jumps to 15.
    ''' </summary>
    Private Function GetNumericBox4() As BoxNumerico.BoxNumerico
        Return vertexX11
    End Function
    Private Function GetNumericBox3() As BoxNumerico.BoxNumerico
        Return vertexY11
    End Function
    Private Function GetNumericBox2() As BoxNumerico.BoxNumerico
        Return vertexX12
    End Function
    Private Function GetNumericBox15() As BoxNumerico.BoxNumerico
        Return vertexY12
    End Function
    ''' <summary>
    ''' From vertex 13 the getters count down one per box, X before Y: vertex n reaches its X
    ''' through GetBox(69 − 2n) and its Y through GetBox(68 − 2n), so vertex 13 gives 69 − 26 = 43
    ''' and 68 − 26 = 42.
    ''' </summary>
    Private Function GetBox43() As BoxNumerico.BoxNumerico
        ' From _vertexX13 on, the fields are spelled with a leading underscore, unlike vertexY9
        ' and vertexX11 to vertexY12; in Visual Basic _vertexX13 and vertexX13 would be two
        ' different names, so edits must keep the underscore.
        Return _vertexX13
    End Function
    Private Function GetBox42() As BoxNumerico.BoxNumerico
        Return _vertexY13
    End Function
    Private Function GetBox41() As BoxNumerico.BoxNumerico
        Return _vertexX14
    End Function
    Private Function GetBox40() As BoxNumerico.BoxNumerico
        Return _vertexY14
    End Function
    Private Function GetBox39() As BoxNumerico.BoxNumerico
        Return _vertexX15
    End Function
    Private Function GetBox38() As BoxNumerico.BoxNumerico
        Return _vertexY15
    End Function
    ''' <summary>
    ''' Trace for vertex 16: 69 − 32 = 37 and 68 − 32 = 36, which are GetBox37 for _vertexX16 and
    ''' GetBox36 for _vertexY16.
    ''' </summary>
    Private Function GetBox37() As BoxNumerico.BoxNumerico
        Return _vertexX16
    End Function
    Private Function GetBox36() As BoxNumerico.BoxNumerico
        Return _vertexY16
    End Function
    Private Function GetBox35() As BoxNumerico.BoxNumerico
        Return _vertexX17
    End Function
    Private Function GetBox34() As BoxNumerico.BoxNumerico
        Return _vertexY17
    End Function
    Private Function GetBox33() As BoxNumerico.BoxNumerico
        Return _vertexX18
    End Function
    Private Function GetBox32() As BoxNumerico.BoxNumerico
        Return _vertexY18
    End Function
    Private Function GetBox31() As BoxNumerico.BoxNumerico
        Return _vertexX19
    End Function
    Private Function GetBox30() As BoxNumerico.BoxNumerico
        Return _vertexY19
    End Function
    ''' <summary>
    ''' Vertex 20: 69 − 40 = 29 and 68 − 40 = 28, so GetBox29 and GetBox28 serve it.
    ''' </summary>
    Private Function GetBox29() As BoxNumerico.BoxNumerico
        Return _vertexX20
    End Function
    Private Function GetBox28() As BoxNumerico.BoxNumerico
        Return _vertexY20
    End Function
    Private Function GetBox27() As BoxNumerico.BoxNumerico
        Return _vertexX21
    End Function
    Private Function GetBox26() As BoxNumerico.BoxNumerico
        Return _vertexY21
    End Function
    Private Function GetBox25() As BoxNumerico.BoxNumerico
        Return _vertexX22
    End Function
    Private Function GetBox24() As BoxNumerico.BoxNumerico
        Return _vertexY22
    End Function
    Private Function GetBox23() As BoxNumerico.BoxNumerico
        Return _vertexX23
    End Function
    Private Function GetBox22() As BoxNumerico.BoxNumerico
        Return _vertexY23
    End Function
    Private Function GetBox21() As BoxNumerico.BoxNumerico
        Return _vertexX24
    End Function
    Private Function GetBox20() As BoxNumerico.BoxNumerico
        Return _vertexY24
    End Function
    ''' <summary>
    ''' Vertex 25: 69 − 50 = 19 gives GetBox19 for its X and 68 − 50 = 18 gives GetBox18 for its Y.
    ''' </summary>
    Private Function GetBox19() As BoxNumerico.BoxNumerico
        Return _vertexX25
    End Function
    Private Function GetBox18() As BoxNumerico.BoxNumerico
        Return _vertexY25
    End Function
    Private Function GetBox17() As BoxNumerico.BoxNumerico
        Return _vertexX26
    End Function
    Private Function GetBox16() As BoxNumerico.BoxNumerico
        Return _vertexY26
    End Function
    Private Function GetBox15() As BoxNumerico.BoxNumerico
        Return _vertexX27
    End Function
    Private Function GetBox14() As BoxNumerico.BoxNumerico
        Return _vertexY27
    End Function
    Private Function GetBox13() As BoxNumerico.BoxNumerico
        Return _vertexX28
    End Function
    Private Function GetBox12() As BoxNumerico.BoxNumerico
        Return _vertexY28
    End Function
    Private Function GetBox11() As BoxNumerico.BoxNumerico
        Return _vertexX29
    End Function
    Private Function GetBox10() As BoxNumerico.BoxNumerico
        Return _vertexY29
    End Function
    ''' <summary>
    ''' From vertex 30 the computed number falls below ten and the names are padded to two digits,
    ''' GetBox09 down to GetBox01, so the formula's 9 for vertex 30 means GetBox09.
    ''' </summary>
    Private Function GetBox09() As BoxNumerico.BoxNumerico
        Return _vertexX30
    End Function
    Private Function GetBox08() As BoxNumerico.BoxNumerico
        Return _vertexY30
    End Function
    Private Function GetBox07() As BoxNumerico.BoxNumerico
        Return _vertexX31
    End Function
    Private Function GetBox06() As BoxNumerico.BoxNumerico
        Return _vertexY31
    End Function
    Private Function GetBox05() As BoxNumerico.BoxNumerico
        Return _vertexX32
    End Function
    Private Function GetBox04() As BoxNumerico.BoxNumerico
        Return _vertexY32
    End Function
    Private Function GetBox03() As BoxNumerico.BoxNumerico
        Return _vertexX33
    End Function
    Private Function GetBox02() As BoxNumerico.BoxNumerico
        Return _vertexY33
    End Function
    ''' <summary>
    ''' GetBox01 ends the run: 69 − 2·34 = 1, so _vertexX34 is the last vertex box these getters
    ''' reach.
    ''' </summary>
    Private Function GetBox01() As BoxNumerico.BoxNumerico
        Return _vertexX34
    End Function

    ' barre: ferri, X e Y
    Private Function GetFerriBox68() As FerriBox.ferribox
        ' Each bar takes three getters in a row, whose fields all carry the bar's number, some
        ' spelled with a leading underscore; the getter names of the first bars follow no rule, as
        ' bar 1 uses GetFerriBox68, GetCoordinateBox01 and GetNumericBox64.
        Return ironBox1
    End Function
    ''' <summary>
    ''' Together with the GetLastBox getters, the GetCoordinateBox getters, for the X of bars 1, 5,
    ''' 12, 17, 22 and 24, carry the bar number in their digits.
    ''' </summary>
    Private Function GetCoordinateBox01() As BoxNumerico.BoxNumerico
        Return barX1
    End Function
    Private Function GetNumericBox64() As BoxNumerico.BoxNumerico
        Return barY1
    End Function
    ''' <summary>
    ''' For bars 2, 3 and 6 to 10 the ferribox getter is numbered 30 − 2n, so bar 7 gives 30 − 14 =
    ''' 16, GetFerriBox16; bars 4, 5 and 11 add a digit and use GetFerriBox222, 202 and 082.
    ''' </summary>
    Private Function GetFerriBox26() As FerriBox.ferribox
        Return ironBox2
    End Function
    ''' <summary>
    ''' The X and Y getters of a bar share the type BoxNumerico.BoxNumerico, so swapping one for the
    ''' other compiles and runs; only the field returned tells them apart.
    ''' </summary>
    Private Function GetNumericBox62() As BoxNumerico.BoxNumerico
        Return barX2
    End Function
    Private Function GetNumericBox60() As BoxNumerico.BoxNumerico
        Return barY2
    End Function
    Private Function GetFerriBox24() As FerriBox.ferribox
        Return ironBox3
    End Function
    Private Function GetNumericBox58() As BoxNumerico.BoxNumerico
        Return barX3
    End Function
    Private Function GetNumericBox56() As BoxNumerico.BoxNumerico
        Return barY3
    End Function
    ''' <summary>
    ''' GetFerriBox222 reaches ironBox4 and GetFerriBox202 ironBox5: the digits do not give the bar,
    ''' which is found only through the field each getter returns.
    ''' </summary>
    Private Function GetFerriBox222() As FerriBox.ferribox
        Return ironBox4
    End Function
    Private Function GetNumericBox54() As BoxNumerico.BoxNumerico
        Return barX4
    End Function
    Private Function GetNumericBox52() As BoxNumerico.BoxNumerico
        Return barY4
    End Function
    Private Function GetFerriBox202() As FerriBox.ferribox
        Return ironBox5
    End Function
    Private Function GetCoordinateBox05() As BoxNumerico.BoxNumerico
        Return barX5
    End Function
    Private Function GetNumericBox48() As BoxNumerico.BoxNumerico
        Return barY5
    End Function
    Private Function GetFerriBox18() As FerriBox.ferribox
        Return ironBox6
    End Function
    Private Function GetNumericBox46() As BoxNumerico.BoxNumerico
        Return barX6
    End Function
    ''' <summary>
    ''' A GetLastBox getter serves the Y of bars 6, 11, 30, 36, 38, 43 and 56, with the bar number
    ''' as its digits; it returns the same BoxNumerico.BoxNumerico type as the GetNumericBox getters
    ''' around it.
    ''' </summary>
    Private Function GetLastBox06() As BoxNumerico.BoxNumerico
        Return barY6
    End Function
    Private Function GetFerriBox16() As FerriBox.ferribox
        Return ironBox7
    End Function
    Private Function GetNumericBox42() As BoxNumerico.BoxNumerico
        Return barX7
    End Function
    Private Function GetNumericBox402() As BoxNumerico.BoxNumerico
        Return barY7
    End Function
    Private Function GetFerriBox14() As FerriBox.ferribox
        Return ironBox8
    End Function
    Private Function GetNumericBox38() As BoxNumerico.BoxNumerico
        Return barX8
    End Function
    Private Function GetNumericBox362() As BoxNumerico.BoxNumerico
        Return barY8
    End Function
    Private Function GetFerriBox12() As FerriBox.ferribox
        Return ironBox9
    End Function
    Private Function GetNumericBox343() As BoxNumerico.BoxNumerico
        Return barX9
    End Function
    Private Function GetNumericBox322() As BoxNumerico.BoxNumerico
        Return barY9
    End Function
    Private Function GetFerriBox10() As FerriBox.ferribox
        Return ironBox10
    End Function
    Private Function GetNumericBox302() As BoxNumerico.BoxNumerico
        Return barX10
    End Function
    Private Function GetNumericBox283() As BoxNumerico.BoxNumerico
        Return barY10
    End Function
    Private Function GetFerriBox082() As FerriBox.ferribox
        Return ironBox11
    End Function
    Private Function GetNumericBox063() As BoxNumerico.BoxNumerico
        Return barX11
    End Function
    Private Function GetLastBox11() As BoxNumerico.BoxNumerico
        Return barY11
    End Function
    ''' <summary>
    ''' Bars 12 to 21 reach ferribox fields spelled with a leading underscore, _ironBox12 to
    ''' _ironBox21, and from bar 13 the X and Y fields carry it too, while bar 12 keeps barX12 and
    ''' barY12 without it.
    ''' </summary>
    Private Function GetFerriBox27() As FerriBox.ferribox
        Return _ironBox12
    End Function
    Private Function GetCoordinateBox12() As BoxNumerico.BoxNumerico
        Return barX12
    End Function
    Private Function GetNumericBox45() As BoxNumerico.BoxNumerico
        Return barY12
    End Function
    ''' <summary>
    ''' For bars 14 and 16 to 20 the ferribox getter is numbered 39 − n, so bar 18 gives 39 − 18 =
    ''' 21, GetFerriBox21; bars 13, 15 and 21 take GetFerriBox262, 242 and 182 instead.
    ''' </summary>
    Private Function GetFerriBox262() As FerriBox.ferribox
        Return _ironBox13
    End Function
    Private Function GetNumericBox432() As BoxNumerico.BoxNumerico
        Return _barX13
    End Function
    Private Function GetNumericBox422() As BoxNumerico.BoxNumerico
        Return _barY13
    End Function
    Private Function GetFerriBox25() As FerriBox.ferribox
        Return _ironBox14
    End Function
    Private Function GetNumericBox41() As BoxNumerico.BoxNumerico
        Return _barX14
    End Function
    Private Function GetNumericBox40() As BoxNumerico.BoxNumerico
        Return _barY14
    End Function
    Private Function GetFerriBox242() As FerriBox.ferribox
        Return _ironBox15
    End Function
    Private Function GetNumericBox39() As BoxNumerico.BoxNumerico
        Return _barX15
    End Function
    Private Function GetNumericBox382() As BoxNumerico.BoxNumerico
        Return _barY15
    End Function
    Private Function GetFerriBox23() As FerriBox.ferribox
        Return _ironBox16
    End Function
    Private Function GetNumericBox37() As BoxNumerico.BoxNumerico
        Return _barX16
    End Function
    Private Function GetNumericBox36() As BoxNumerico.BoxNumerico
        Return _barY16
    End Function
    Private Function GetFerriBox22() As FerriBox.ferribox
        Return _ironBox17
    End Function
    Private Function GetCoordinateBox17() As BoxNumerico.BoxNumerico
        Return _barX17
    End Function
    Private Function GetNumericBox342() As BoxNumerico.BoxNumerico
        Return _barY17
    End Function
    Private Function GetFerriBox21() As FerriBox.ferribox
        Return _ironBox18
    End Function
    Private Function GetNumericBox332() As BoxNumerico.BoxNumerico
        Return _barX18
    End Function
    Private Function GetNumericBox32() As BoxNumerico.BoxNumerico
        Return _barY18
    End Function
    Private Function GetFerriBox20() As FerriBox.ferribox
        Return _ironBox19
    End Function
    Private Function GetNumericBox312() As BoxNumerico.BoxNumerico
        Return _barX19
    End Function
    Private Function GetNumericBox30() As BoxNumerico.BoxNumerico
        Return _barY19
    End Function
    Private Function GetFerriBox19() As FerriBox.ferribox
        Return _ironBox20
    End Function
    Private Function GetNumericBox293() As BoxNumerico.BoxNumerico
        Return _barX20
    End Function
    Private Function GetNumericBox282() As BoxNumerico.BoxNumerico
        Return _barY20
    End Function
    Private Function GetFerriBox182() As FerriBox.ferribox
        Return _ironBox21
    End Function
    Private Function GetNumericBox172() As BoxNumerico.BoxNumerico
        Return _barX21
    End Function
    Private Function GetNumericBox16() As BoxNumerico.BoxNumerico
        Return _barY21
    End Function
    ''' <summary>
    ''' From bar 22 the ferribox fields drop the underscore again, ironBox22 onward, while the X and
    ''' Y fields keep it through _barX29.
    ''' </summary>
    Private Function GetFerriBox41() As FerriBox.ferribox
        Return ironBox22
    End Function
    Private Function GetCoordinateBox22() As BoxNumerico.BoxNumerico
        Return _barX22
    End Function
    Private Function GetNumericBox14() As BoxNumerico.BoxNumerico
        Return _barY22
    End Function
    ''' <summary>
    ''' For bars 22 to 31 the ferribox getter is numbered 63 − n: this one, for bar 23, is 63 − 23 =
    ''' 40, and bar 31 ends the run at GetFerriBox32.
    ''' </summary>
    Private Function GetFerriBox40() As FerriBox.ferribox
        Return ironBox23
    End Function
    Private Function GetNumericBox13() As BoxNumerico.BoxNumerico
        Return _barX23
    End Function
    Private Function GetNumericBox123() As BoxNumerico.BoxNumerico
        Return _barY23
    End Function
    Private Function GetFerriBox39() As FerriBox.ferribox
        Return ironBox24
    End Function
    Private Function GetCoordinateBox24() As BoxNumerico.BoxNumerico
        Return _barX24
    End Function
    Private Function GetNumericBox10() As BoxNumerico.BoxNumerico
        Return _barY24
    End Function
    Private Function GetFerriBox38() As FerriBox.ferribox
        Return ironBox25
    End Function
    Private Function GetNumericBox092() As BoxNumerico.BoxNumerico
        Return _barX25
    End Function
    Private Function GetNumericBox08() As BoxNumerico.BoxNumerico
        Return _barY25
    End Function
    Private Function GetFerriBox37() As FerriBox.ferribox
        Return ironBox26
    End Function
    Private Function GetNumericBox072() As BoxNumerico.BoxNumerico
        Return _barX26
    End Function
    Private Function GetNumericBox062() As BoxNumerico.BoxNumerico
        Return _barY26
    End Function
    Private Function GetFerriBox36() As FerriBox.ferribox
        Return ironBox27
    End Function
    Private Function GetNumericBox052() As BoxNumerico.BoxNumerico
        Return _barX27
    End Function
    Private Function GetNumericBox04() As BoxNumerico.BoxNumerico
        Return _barY27
    End Function
    Private Function GetFerriBox35() As FerriBox.ferribox
        Return ironBox28
    End Function
    Private Function GetNumericBox032() As BoxNumerico.BoxNumerico
        Return _barX28
    End Function
    Private Function GetNumericBox022() As BoxNumerico.BoxNumerico
        Return _barY28
    End Function
    Private Function GetFerriBox34() As FerriBox.ferribox
        Return ironBox29
    End Function
    Private Function GetNumericBox012() As BoxNumerico.BoxNumerico
        Return _barX29
    End Function
    ''' <summary>
    ''' The Y field of bar 29 is barY29, without the underscore of its partner _barX29; from bar 30
    ''' both coordinates are spelled without it.
    ''' </summary>
    Private Function GetNumericBox44() As BoxNumerico.BoxNumerico
        Return barY29
    End Function
    Private Function GetFerriBox33() As FerriBox.ferribox
        Return ironBox30
    End Function
    Private Function GetNumericBox43() As BoxNumerico.BoxNumerico
        Return barX30
    End Function
    Private Function GetLastBox30() As BoxNumerico.BoxNumerico
        Return barY30
    End Function
    Private Function GetFerriBox32() As FerriBox.ferribox
        Return ironBox31
    End Function
    Private Function GetNumericBox31() As BoxNumerico.BoxNumerico
        Return barX31
    End Function
    Private Function GetNumericBox303() As BoxNumerico.BoxNumerico
        Return barY31
    End Function
    ''' <summary>
    ''' Bar 32 breaks the 63 − n count with GetFerriBox11, and bar 33 takes GetFerriBox102; bars 34
    ''' to 41 then follow 43 − n, so bar 38 gives 43 − 38 = 5, GetFerriBox5.
    ''' </summary>
    Private Function GetFerriBox11() As FerriBox.ferribox
        Return ironBox32
    End Function
    Private Function GetNumericBox292() As BoxNumerico.BoxNumerico
        Return barX32
    End Function
    Private Function GetNumericBox28() As BoxNumerico.BoxNumerico
        Return barY32
    End Function
    Private Function GetFerriBox102() As FerriBox.ferribox
        Return ironBox33
    End Function
    Private Function GetNumericBox272() As BoxNumerico.BoxNumerico
        Return barX33
    End Function
    Private Function GetNumericBox26() As BoxNumerico.BoxNumerico
        Return barY33
    End Function
    Private Function GetFerriBox9() As FerriBox.ferribox
        Return ironBox34
    End Function
    Private Function GetNumericBox252() As BoxNumerico.BoxNumerico
        Return barX34
    End Function
    Private Function GetNumericBox242() As BoxNumerico.BoxNumerico
        Return barY34
    End Function
    Private Function GetFerriBox8() As FerriBox.ferribox
        Return ironBox35
    End Function
    Private Function GetNumericBox232() As BoxNumerico.BoxNumerico
        Return barX35
    End Function
    Private Function GetNumericBox22() As BoxNumerico.BoxNumerico
        Return barY35
    End Function
    Private Function GetFerriBox7() As FerriBox.ferribox
        Return ironBox36
    End Function
    Private Function GetNumericBox21() As BoxNumerico.BoxNumerico
        Return barX36
    End Function
    Private Function GetLastBox36() As BoxNumerico.BoxNumerico
        Return barY36
    End Function
    Private Function GetFerriBox6() As FerriBox.ferribox
        Return ironBox37
    End Function
    Private Function GetNumericBox192() As BoxNumerico.BoxNumerico
        Return barX37
    End Function
    Private Function GetNumericBox18() As BoxNumerico.BoxNumerico
        Return barY37
    End Function
    Private Function GetFerriBox5() As FerriBox.ferribox
        Return ironBox38
    End Function
    Private Function GetNumericBox173() As BoxNumerico.BoxNumerico
        Return barX38
    End Function
    Private Function GetLastBox38() As BoxNumerico.BoxNumerico
        Return barY38
    End Function
    Private Function GetFerriBox4() As FerriBox.ferribox
        Return ironBox39
    End Function
    Private Function GetNumericBox153() As BoxNumerico.BoxNumerico
        Return barX39
    End Function
    Private Function GetNumericBox144() As BoxNumerico.BoxNumerico
        Return barY39
    End Function
    Private Function GetFerriBox3() As FerriBox.ferribox
        Return ironBox40
    End Function
    Private Function GetNumericBox134() As BoxNumerico.BoxNumerico
        Return barX40
    End Function
    Private Function GetNumericBox122() As BoxNumerico.BoxNumerico
        Return barY40
    End Function
    Private Function GetFerriBox2() As FerriBox.ferribox
        Return ironBox41
    End Function
    ''' <summary>
    ''' GetNumericBox1 reaches barX41, but GetNumericBox01 further down reaches barX58: a leading
    ''' zero makes a separate getter, not the same one.
    ''' </summary>
    Private Function GetNumericBox1() As BoxNumerico.BoxNumerico
        Return barX41
    End Function
    Private Function GetNumericBox34() As BoxNumerico.BoxNumerico
        Return barY41
    End Function
    ''' <summary>
    ''' Bar 42 takes GetFerriBox103; bars 43 to 51 then follow 52 − n with two-digit names, so bar
    ''' 47 gives 52 − 47 = 5 and uses GetFerriBox05, a different getter from GetFerriBox5 of bar 38.
    ''' </summary>
    Private Function GetFerriBox103() As FerriBox.ferribox
        Return ironBox42
    End Function
    ''' <summary>
    ''' Close names point far apart: GetNumericBox33 reaches barX42, GetNumericBox332 _barX18 and
    ''' GetNumericBox323 barY42, so a slip of one digit in a call reads another bar without any
    ''' error.
    ''' </summary>
    Private Function GetNumericBox33() As BoxNumerico.BoxNumerico
        Return barX42
    End Function
    Private Function GetNumericBox323() As BoxNumerico.BoxNumerico
        Return barY42
    End Function
    Private Function GetFerriBox09() As FerriBox.ferribox
        Return ironBox43
    End Function
    Private Function GetNumericBox313() As BoxNumerico.BoxNumerico
        Return barX43
    End Function
    Private Function GetLastBox43() As BoxNumerico.BoxNumerico
        Return barY43
    End Function
    Private Function GetFerriBox08() As FerriBox.ferribox
        Return ironBox44
    End Function
    Private Function GetNumericBox29() As BoxNumerico.BoxNumerico
        Return barX44
    End Function
    Private Function GetNumericBox284() As BoxNumerico.BoxNumerico
        Return barY44
    End Function
    Private Function GetFerriBox07() As FerriBox.ferribox
        Return ironBox45
    End Function
    Private Function GetNumericBox27() As BoxNumerico.BoxNumerico
        Return barX45
    End Function
    Private Function GetNumericBox262() As BoxNumerico.BoxNumerico
        Return barY45
    End Function
    Private Function GetFerriBox06() As FerriBox.ferribox
        Return ironBox46
    End Function
    ''' <summary>
    ''' For bars 44 to 51 the coordinate getters roughly follow 117 − 2n for X and 116 − 2n for Y,
    ''' bar 46 giving 117 − 92 = 25 and 116 − 92 = 24, but several names add a trailing digit, as
    ''' GetNumericBox212 for barX48, so the formula is only a guide.
    ''' </summary>
    Private Function GetNumericBox25() As BoxNumerico.BoxNumerico
        Return barX46
    End Function
    Private Function GetNumericBox24() As BoxNumerico.BoxNumerico
        Return barY46
    End Function
    Private Function GetFerriBox05() As FerriBox.ferribox
        Return ironBox47
    End Function
    Private Function GetNumericBox23() As BoxNumerico.BoxNumerico
        Return barX47
    End Function
    Private Function GetNumericBox222() As BoxNumerico.BoxNumerico
        Return barY47
    End Function
    Private Function GetFerriBox04() As FerriBox.ferribox
        Return ironBox48
    End Function
    Private Function GetNumericBox212() As BoxNumerico.BoxNumerico
        Return barX48
    End Function
    Private Function GetNumericBox20() As BoxNumerico.BoxNumerico
        Return barY48
    End Function
    Private Function GetFerriBox03() As FerriBox.ferribox
        Return ironBox49
    End Function
    Private Function GetNumericBox19() As BoxNumerico.BoxNumerico
        Return barX49
    End Function
    Private Function GetNumericBox182() As BoxNumerico.BoxNumerico
        Return barY49
    End Function
    Private Function GetFerriBox02() As FerriBox.ferribox
        Return ironBox50
    End Function
    Private Function GetNumericBox17() As BoxNumerico.BoxNumerico
        Return barX50
    End Function
    Private Function GetNumericBox162() As BoxNumerico.BoxNumerico
        Return barY50
    End Function
    Private Function GetFerriBox01() As FerriBox.ferribox
        Return ironBox51
    End Function
    Private Function GetNumericBox152() As BoxNumerico.BoxNumerico
        Return barX51
    End Function
    Private Function GetNumericBox142() As BoxNumerico.BoxNumerico
        Return barY51
    End Function
    ''' <summary>
    ''' Bars 52 to 60 use GetRebarBox getters numbered 61 − n, from GetRebarBox9 for bar 52 down to
    ''' GetRebarBox1 for bar 60, the highest bar these getters reach; bar 56, for example, gives 61
    ''' − 56 = 5.
    ''' </summary>
    Private Function GetRebarBox9() As FerriBox.ferribox
        Return ironBox52
    End Function
    Private Function GetNumericBox132() As BoxNumerico.BoxNumerico
        Return barX52
    End Function
    Private Function GetNumericBox124() As BoxNumerico.BoxNumerico
        Return barY52
    End Function
    Private Function GetRebarBox8() As FerriBox.ferribox
        Return ironBox53
    End Function
    Private Function GetNumericBox112() As BoxNumerico.BoxNumerico
        Return barX53
    End Function
    Private Function GetNumericBox103() As BoxNumerico.BoxNumerico
        Return barY53
    End Function
    Private Function GetRebarBox7() As FerriBox.ferribox
        Return ironBox54
    End Function
    ''' <summary>
    ''' GetNumericBox09 reaches barX54, while GetNumericBox9 near the top reaches vertexCountBox, so
    ''' dropping the zero changes which box is read.
    ''' </summary>
    Private Function GetNumericBox09() As BoxNumerico.BoxNumerico
        Return barX54
    End Function
    Private Function GetNumericBox082() As BoxNumerico.BoxNumerico
        Return barY54
    End Function
    Private Function GetRebarBox6() As FerriBox.ferribox
        Return ironBox55
    End Function
    ''' <summary>
    ''' GetNumericBox07 and GetNumericBox06 read bar 55, but GetNumericBox7 and GetNumericBox6 read
    ''' stressBox3 and stressBox1; padded and unpadded names must not be mixed.
    ''' </summary>
    Private Function GetNumericBox07() As BoxNumerico.BoxNumerico
        Return barX55
    End Function
    Private Function GetNumericBox06() As BoxNumerico.BoxNumerico
        Return barY55
    End Function
    Private Function GetRebarBox5() As FerriBox.ferribox
        Return ironBox56
    End Function
    Private Function GetNumericBox05() As BoxNumerico.BoxNumerico
        Return barX56
    End Function
    Private Function GetLastBox56() As BoxNumerico.BoxNumerico
        Return barY56
    End Function
    Private Function GetRebarBox4() As FerriBox.ferribox
        Return ironBox57
    End Function
    ''' <summary>
    ''' GetNumericBox03 and GetNumericBox02 belong to bar 57, while GetNumericBox3 and
    ''' GetNumericBox2 return vertexY11 and vertexX12.
    ''' </summary>
    Private Function GetNumericBox03() As BoxNumerico.BoxNumerico
        Return barX57
    End Function
    Private Function GetNumericBox02() As BoxNumerico.BoxNumerico
        Return barY57
    End Function
    Private Function GetRebarBox3() As FerriBox.ferribox
        Return ironBox58
    End Function
    Private Function GetNumericBox01() As BoxNumerico.BoxNumerico
        Return barX58
    End Function
    ''' <summary>
    ''' GetNumericBox143 gives barY58, while GetNumericBox142 gives barY51 and GetNumericBox144
    ''' barY39: consecutive numbers in the names do not mean neighbouring bars.
    ''' </summary>
    Private Function GetNumericBox143() As BoxNumerico.BoxNumerico
        Return barY58
    End Function
    Private Function GetRebarBox2() As FerriBox.ferribox
        Return ironBox59
    End Function
    Private Function GetNumericBox133() As BoxNumerico.BoxNumerico
        Return barX59
    End Function
    Private Function GetNumericBox12() As BoxNumerico.BoxNumerico
        Return barY59
    End Function
    Private Function GetRebarBox1() As FerriBox.ferribox
        Return ironBox60
    End Function
    ''' <summary>
    ''' GetNumericBox11 and GetNumericBox102 close the bar block with the coordinates of bar 60,
    ''' beside GetNumericBox103 for barY53 and GetNumericBox12 for barY59, so here too the digits
    ''' point to unrelated bars.
    ''' </summary>
    Private Function GetNumericBox11() As BoxNumerico.BoxNumerico
        Return barX60
    End Function
    Private Function GetNumericBox102() As BoxNumerico.BoxNumerico
        Return barY60
    End Function

End Class
