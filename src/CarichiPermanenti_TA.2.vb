' Estimates a total load from option buttons, check choices and numeric inputs. Any click on a
' listed option or edit of a watched text box runs Recalculate. Recalculate fills Load1Box through
' Load7Box from the current control states and rounds each to two decimals. The carico property
' sums those boxes together with Load8Box on every read. The OK button recalculates once more
' before closing, so carico read afterwards matches the final inputs.
Partial Public NotInheritable Class CarichiPermanenti_TA
    Inherits System.Windows.Forms.Form

    Public ReadOnly Property carico() As Double
        Get
            ' Load8Box is summed here but Recalculate never writes it, so its value comes from
            ' elsewhere. Each read of carico recomputes the sum and overwrites _totalLoad.
            _totalLoad = GetLoad1Box().Valore + GetLoad2Box().Valore + GetLoad3Box().Valore + GetLoad4Box().Valore + GetLoad5Box().Valore + GetLoad6Box().Valore + GetLoad7Box().Valore + GetLoad8Box().Valore
            carico = _totalLoad
        End Get
    End Property


    ''' <summary>
    ''' Runs once when the form loads and fills the note control with text fetched from the string
    ''' table by its numeric id.
    ''' </summary>
    Private Sub SetCaptionText(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        GetNotaE().Text = StringTable.StringTable.GetString(61906)
    End Sub

    ''' <summary>
    ''' Every listed option's Click is routed here, so changing any selection refreshes all load
    ''' boxes at once, not just the box for that option's group.
    ''' </summary>
    Private Sub OnRecalculateClick(ByVal sender As Object, ByVal e As EventArgs) Handles _
OpA1.Click, OpA2.Click, OpB1.Click, OpB2.Click, OpB3.Click, OpB4.Click, _
OpB5.Click, OpB6.Click, OpB7.Click, OpB8.Click, OpB9.Click, OpC1.Click, _
OpC2.Click, OpC3.Click, OpC4.Click, OpC5.Click, OpD1.Click, OpD2.Click, _
OpD3.Click, OpD4.Click, OpD5.Click, OpD6.Click, OpE1.Click, OpE2.Click, _
OpF1.Click, OpF2.Click, OpF3.Click, OpG1.Click, OpG2.Click, OpG3.Click, _
OpG4.Click, OpG5.Click, OpG6.Click, OpG7.Click, OpG8.Click, OpG9.Click, _
OpG10.Click, OpG11.Click, OpG12.Click, OpG13.Click, OpG14.Click, OpG15.Click, _
OpG16.Click, OpG17.Click
        Recalculate()
    End Sub

    ''' <summary>
    ''' Recomputes after every change of text in these inputs, not only when editing ends, so the
    ''' boxes follow the user while typing.
    ''' </summary>
    Private Sub OnRecalculateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
Altezzaslm.TextChanged, Inclinazione.TextChanged, cdManto.TextChanged, cdHMassetto.TextChanged, CaricoMassetto.TextChanged, cdIntonaco1.TextChanged, _
CdIntonaco2.TextChanged, cdIntonaco3.TextChanged, cdTramezzi1.TextChanged, cdTramezzi2.TextChanged, cdTramezzi3.TextChanged, cdTramezzi4.TextChanged, _
cdCaricoTramezzi.TextChanged, cdImper.TextChanged, cdPavimento.TextChanged
        Recalculate()
    End Sub

    Private Sub OnCloseClick(ByVal sender As Object, ByVal e As EventArgs) Handles _
cmdOK.Click

        ' Recalculating before closing means carico, read after the window closes, reflects the
        ' current inputs.
        Recalculate()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Worked example: OptionA2 checked, Numeric1 = 350 and Numeric2 = 32 give (60 + 0.15 * 50) *
    ''' (1 - 0.025 * 12) = 67.5 * 0.7 = 47.25 in Load1Box.
    ''' </summary>
    Private Sub Recalculate()
        ' TS_Quota and TS_Pendenza_X hold how far Numeric1 and Numeric2 exceed 300 and 20, and
        ' CaricoBase is the starting value chosen by the A options.
        Dim TS_Quota, TS_Pendenza_X, CaricoBase As Double
        '*************************************************
        ' Inizializzo le variabili
        '*************************************************
        If Me.GetOptionA1().Checked = True Then
            CaricoBase = 90
        ElseIf Me.GetOptionA2().Checked = True Then
            CaricoBase = 60
        Else
            CaricoBase = 0
        End If

        ' Only the part above the threshold counts: Numeric1 = 250 gives 0, while Numeric1 = 420
        ' gives 120 and adds 0.15 * 120 = 18 to the base.
        If GetNumeric1().Valore <= 300 Then
            TS_Quota = 0
        Else
            TS_Quota = GetNumeric1().Valore - 300
        End If
        ' Each unit of Numeric2 over 20 cuts Load1Box by 2.5 percent: Numeric2 = 28 gives 8, a
        ' factor of 1 - 0.025 * 8 = 0.8.
        If GetNumeric2().Valore <= 20 Then
            TS_Pendenza_X = 0
        Else
            TS_Pendenza_X = GetNumeric2().Valore - 20
        End If


        '********************************************
        '       CALCOLO CARICO PARETI e soppalchi
        '********************************************
        GetLoad1Box().Valore = _
            Formatting.NumberFormatter.RoundValue(((CaricoBase) + 0.15 * (TS_Quota)) * (1.0 - 0.025 * (TS_Pendenza_X)), 2)


        ' In Visual Basic CInt(True) is -1 and CInt(False) is 0, so each subtracted term adds its
        ' constant only when its choice is checked. For example, Choice3 and Choice6 checked give
        ' 80 + 90 = 170. The same pattern fills Load3Box through Load7Box. Load3Box multiplies its
        ' four fixed rates by Numeric4, and Load5Box divides the Choice23 product by Numeric12. In
        ' several boxes the last term uses an entered value instead of a constant, such as
        ' Numeric3, cdImper or FloorLoadBox.
        GetLoad2Box().Valore = _
        Formatting.NumberFormatter.RoundValue(-80 * CInt(Me.GetChoice3().Checked) _
        - 130 * CInt(Me.GetChoice4().Checked) _
        - 45 * CInt(Me.GetChoice5().Checked) _
        - 90 * CInt(Me.GetChoice6().Checked) _
        - 10 * CInt(Me.GetChoice7().Checked) _
        - 5 * CInt(Me.GetChoice8().Checked) _
        - 10 * CInt(Me.GetChoice9().Checked) _
        - 20 * CInt(Me.GetChoice10().Checked) _
        - Me.GetNumeric3().Valore * CInt(Me.GetChoice11().Checked), 2)
        '3.2.2 Pandini
        GetLoad3Box().Valore = _
        Formatting.NumberFormatter.RoundValue(-24 * CInt(Me.GetChoice12().Checked) * Me.GetNumeric4().Valore _
        - 13 * CInt(Me.GetChoice13().Checked) * Me.GetNumeric4().Valore _
        - 8 * CInt(Me.GetChoice14().Checked) * Me.GetNumeric4().Valore _
        - 4 * CInt(Me.GetChoice15().Checked) * Me.GetNumeric4().Valore _
        - Me.GetNumeric5().Valore * CInt(Me.GetChoice16().Checked), 2)
        '3.2.3 Porte e connessi Grandi
        GetLoad4Box().Valore = _
        Formatting.NumberFormatter.RoundValue(-20 * CInt(Me.GetChoice17().Checked) * Me.GetNumeric6().Valore _
        - 12 * CInt(Me.GetChoice18().Checked) * Me.GetNumeric7().Valore _
        - 40 * CInt(Me.GetChoice19().Checked) _
        - 50 * CInt(Me.GetChoice20().Checked) _
        - 65 * CInt(Me.GetChoice21().Checked) _
        - Me.GetNumeric8().Valore * CInt(Me.GetChoice22().Checked), 2)
        '3.2.4 Organi Collegati(1.5 connessi la sommatoria degli areali deve essere al massimo di 0.5m2)
        GetLoad5Box().Valore = _
        Formatting.NumberFormatter.RoundValue(-1.0 * CInt(Me.GetChoice23().Checked) * (1.5 * Me.GetNumeric10().Valore * Me.GetNumeric9().Valore * Me.GetNumeric11().Valore) / Me.GetNumeric12().Valore _
        - CInt(Me.GetChoice24().Checked) * Me.GetNumeric13().Valore, 2)
        '3.2.5 Impianti Pricipali
        GetLoad6Box().Valore = _
        Formatting.NumberFormatter.RoundValue(-25 * CInt(Me.GetChoice25().Checked) _
        - 10 * CInt(Me.GetOptionF2().Checked) _
        - Me.GetCdImper().Valore * CInt(Me.GetOptionF3().Checked), 2)
        '3.2.6 Apparati Minori e13
        GetLoad7Box().Valore = _
        Formatting.NumberFormatter.RoundValue(-40 * CInt(Me.GetOptionG1().Checked) _
        - 45 * CInt(Me.GetOptionG2().Checked) _
        - 60 * CInt(Me.GetOptionG3().Checked) _
        - 65 * CInt(Me.GetOptionG4().Checked) _
        - 45 * CInt(Me.GetOptionG5().Checked) _
        - 80 * CInt(Me.GetOptionG6().Checked) _
        - 25 * CInt(Me.GetOptionG7().Checked) _
        - 100 * CInt(Me.GetOptionG8().Checked) _
        - 35 * CInt(Me.GetOptionG9().Checked) _
        - 30 * CInt(Me.GetOptionG10().Checked) _
        - 60 * CInt(Me.GetOptionG11().Checked) _
        - 60 * CInt(Me.GetOptionG12().Checked) _
        - 100 * CInt(Me.GetOptionG13().Checked) _
        - 200 * CInt(Me.GetOptionG14().Checked) _
        - 70 * CInt(Me.GetOptionG15().Checked) _
        - 270 * CInt(Me.GetOptionG16().Checked) _
        - Me.GetFloorLoadBox().Valore * CInt(Me.GetOptionG17().Checked), 2)

    End Sub


End Class
