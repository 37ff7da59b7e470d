' Checks a form's inputs and computes results for one of four layouts, chosen by _activeIndex;
' both UpdateValidityStatus and ComputeResults branch on that same field. UpdateValidityStatus
' enables the calculate button only when every value the active layout needs is nonzero, and
' ShowInvalidStatus disables it unconditionally. ComputeResults reads the input boxes (scaled by
' 1/100) and the numeric boxes, builds load terms, and writes paired results into the caller's
' array: indexes 1 and 9 hold one quantity and its source value, and 2 and 8 hold the other.
' Layouts 1, 3 and 4 also derive M(5) from two Mar candidates through
' NumberFormatter.TolleranzaArmatura. ClearResults zeroes the result boxes.
Imports System.Math

Partial Public Class ELST_3_2_GradiniP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zeroes result boxes 1 to 6 in order; the loop stops at the first slot that is Nothing, so
    ''' slots after a gap are left untouched.
    ''' </summary>
    Private Sub ClearResults()
        Dim i As Integer
        For i = 1 To 6
            If _resultBoxes(i) Is Nothing Then Exit For
            _resultBoxes(i).Valore = 0.0#
        Next i
    End Sub

    ''' <summary>
    ''' Status text and button state are set only for _activeIndex 1 to 4; any other value changes
    ''' the font and nothing else.
    ''' </summary>
    Private Sub UpdateValidityStatus()
        ' The font is set again on every call, before the branch that picks the status text.
        GetStatusLabel().Font = New Font(StringTable.StringTable.GetString(205092), 11.25!, FontStyle.Regular)
        Select Case _activeIndex
            Case 1
                ' Layout 1 requires inputs 1 to 4 and 6, but not input 5, which it still reads in
                ' ComputeResults; a zero there passes this check.
                If _inputBoxes(1).Valore = 0.0# OrElse _
                   _inputBoxes(2).Valore = 0.0# OrElse _
                   _inputBoxes(3).Valore = 0.0# OrElse _
                   _inputBoxes(4).Valore = 0.0# OrElse _
                   _inputBoxes(6).Valore = 0.0# OrElse _
                   GetNumericBox3().Valore = 0.0# OrElse _
                   GetNumericBox2().Valore = 0.0# OrElse _
                   GetNumericBox1().Valore = 0.0# _
                    Then
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205108)
                    GetCalculateButton().Enabled = False
                Else
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205236)
                    GetCalculateButton().Enabled = True
                End If
            Case 2
                ' Layouts 2, 3 and 4 test the same fields and differ only in their status strings.
                ' Input 6 is not required even though layout 3 divides by expressions built from
                ' inputs 5 and 6.
                If _inputBoxes(1).Valore = 0.0# OrElse _
                   _inputBoxes(2).Valore = 0.0# OrElse _
                   _inputBoxes(3).Valore = 0.0# OrElse _
                   _inputBoxes(4).Valore = 0.0# OrElse _
                   GetNumericBox3().Valore = 0.0# OrElse _
                   GetNumericBox2().Valore = 0.0# OrElse _
                   GetNumericBox1().Valore = 0.0# _
                    Then
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205278)
                    GetCalculateButton().Enabled = False
                Else
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205406)
                    GetCalculateButton().Enabled = True
                End If
            Case 3
                If _inputBoxes(1).Valore = 0.0# OrElse _
                   _inputBoxes(2).Valore = 0.0# OrElse _
                   _inputBoxes(3).Valore = 0.0# OrElse _
                   _inputBoxes(4).Valore = 0.0# OrElse _
                   GetNumericBox3().Valore = 0.0# OrElse _
                   GetNumericBox2().Valore = 0.0# OrElse _
                   GetNumericBox1().Valore = 0.0# _
                    Then
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205448)
                    GetCalculateButton().Enabled = False
                Else
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205576)
                    GetCalculateButton().Enabled = True
                End If
            Case 4
                If _inputBoxes(1).Valore = 0.0# OrElse _
                   _inputBoxes(2).Valore = 0.0# OrElse _
                   _inputBoxes(3).Valore = 0.0# OrElse _
                   _inputBoxes(4).Valore = 0.0# OrElse _
                   GetNumericBox3().Valore = 0.0# OrElse _
                   GetNumericBox2().Valore = 0.0# OrElse _
                   GetNumericBox1().Valore = 0.0# _
                    Then
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205618)
                    GetCalculateButton().Enabled = False
                Else
                    GetStatusLabel().Text = StringTable.StringTable.GetString(205746)
                    GetCalculateButton().Enabled = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Unlike UpdateValidityStatus, this disables the button without looking at any input.
    ''' </summary>
    Private Sub ShowInvalidStatus()
        GetStatusLabel().Text = StringTable.StringTable.GetString(205788)
        GetCalculateButton().Enabled = False
    End Sub

    ''' <summary>
    ''' Pads S and S2 apart so the result is exactly L characters long. For example, "ab", 6 and
    ''' "cd" give "ab  cd". L must be at least the two lengths combined, because Space raises an
    ''' error for a negative count.
    ''' </summary>
    Private Function FormatLine(ByVal S As String, ByVal L As Integer, ByVal S2 As String) As String
        Return S & Space(L - S.Length - S2.Length) & S2
    End Function

    ''' <summary>
    ''' Fills M by index rather than returning a value. A layout writes only its own slots, so slots
    ''' it skips keep whatever the caller passed in. Layout 2 never writes M(5).
    ''' </summary>
    Private Sub ComputeResults(ByRef M() As Double)
        Dim Mam As Double
        Dim Mar(2) As Double
        Dim Mp As Double
        Dim Mpc As Double
        Dim Tol As Double
        Dim Ipal As Double
        Dim Er As Short
        Dim bp As Double
        ' Only a seismic zone brings in the bp = 0.4 terms and reads Mp from the combo box text. The
        ' text is converted implicitly, so a non-numeric entry raises a conversion error.
        ' Otherwise every bp and Mp term below is zero.
        If GetSeismicZoneYesOption().Checked = True Then
            bp = 0.4
            Mp = GetDeltaComboBox().Text
        Else
            bp = 0.0#
            Mp = 0.0#
        End If
        Dim qc As Double
        Dim qp As Double
        Dim Isol As Double
        Select Case _activeIndex
            Case 1
                ' Every input box value is divided by 100 before use. K1 is the depth and K6 the
                ' width in the section formulas below.
                Dim K1 As Double = _inputBoxes(1).Valore / 100.0#
                Dim K2 As Double = _inputBoxes(2).Valore / 100.0#
                Dim K3 As Double = _inputBoxes(3).Valore / 100.0#
                Dim K4 As Double = _inputBoxes(4).Valore / 100.0#
                Dim K5 As Double = _inputBoxes(5).Valore / 100.0#
                Dim K6 As Double = _inputBoxes(6).Valore / 100.0#
                qc = GetNumericBox5().Valore
                qp = GetNumericBox4().Valore
                Ipal = GetNumericBox3().Valore
                Isol = GetTotalNumericBox().Valore
                ' A2 and A7 are the same expression, and their seismic counterparts A6 and A8 both
                ' use bp. Each appears in its own moment sum.
                Dim A1 As Double = Ipal * K6 * K2
                Dim A2 As Double = Ipal * K6 * (K1 - K2)
                Dim A3 As Double = 2.0# * K6 * Isol
                Dim A4 As Double = K6 * qp
                Dim A5 As Double = bp * (A1 + A3 + Mp * A4)
                Dim A6 As Double = bp * A2
                Dim A7 As Double = Ipal * K6 * (K1 - K2)
                Dim A8 As Double = bp * A7
                Dim A10 As Double = K6 * qc
                Dim A11 As Double = bp * K6 * qc
                Dim Mm1 As Double = A1 * K4 + A2 * (K4 - K5) + 0.5 * A7 * K5
                Dim Mm2 As Double = A3 * K4
                Dim Mm3 As Double
                ' When there is no seismic zone, Mp is zero, so multiplying by Mp would wipe out
                ' the live-load term. This branch keeps it at full value. Mp scales the term only
                ' in a seismic zone when the maximum live-load option is not checked.
                If bp = 0.0# Then
                    Mm3 = A4 * K4
                ElseIf GetLiveLoadMaxOption().Checked = True Then
                    Mm3 = A4 * K4
                Else
                    Mm3 = Mp * A4 * K4
                End If
                Dim Mm4 As Double = A5 * K4 + A6 * (K4 - K5) + 0.5 * A8 * K5
                ' The A10 and A11 concentrated terms enter Mam unmultiplied, but enter Mpc (below)
                ' multiplied by the arm K4.
                Mam = Mm1 + Mm2 + Mm3 + Mm4 + A10 + A11
                M(8) = Mam
                Dim Mas0 As Double
                Dim Mas1 As Double
                Dim Mas2 As Double
                Dim Mas3 As Double
                Dim Mas4 As Double
                Dim Mas5 As Double
                ' The triangular part A7 acts at K4 - K5 + K5/3 from the support, which is the
                ' centroid of a triangle of base K5 lying beyond the K4 - K5 segment.
                Mas0 = 0.5 * A1 * K4 ^ 2.0# + _
                       0.5 * A2 * (K4 - K5) ^ 2.0# + _
                       0.5 * A7 * K5 * (K4 - K5 + K5 / 3.0#)
                Mas1 = 0.5 * A3 * K4 ^ 2.0#
                If bp = 0.0# Then
                    Mas2 = 0.5 * A4 * K4 ^ 2.0#
                ElseIf GetLiveLoadMaxOption().Checked = True Then
                    Mas2 = 0.5 * A4 * K4 ^ 2.0#
                Else
                    Mas2 = Mp * 0.5 * A4 * K4 ^ 2.0#
                End If
                Mas3 = 0.5 * A5 * K4 ^ 2.0# + 0.5 * A6 * (K4 - K5) ^ 2.0# + 0.5 * A8 * K5 * (K4 - K5 + K5 / 3.0#)
                Mas4 = A10 * K4
                Mas5 = A11 * K4
                Mpc = Mas0 + Mas1 + Mas2 + Mas3 + Mas4 + Mas5
                M(9) = Mpc
                ' Section formula 6M/(b·h²), where 0.0001 rescales the units. For example, Mpc =
                ' 1, K6 = 1 and K1 = 0.2 give 6·1·0.0001/0.04 = 0.015.
                M(1) = 6.0# * Mpc * 0.0001 / (K6 * K1 ^ 2.0#)
                M(2) = 9.0# * Mam * 0.0001 / (2.0# * K6 * K1)
                ' The two candidates differ only in their coefficients and both divide by K3. They
                ' are combined by TolleranzaArmatura, which writes M(5), Tol and the same Er
                ' variable for both of its last two arguments.
                Mar(1) = 2.0# * (2.0# * Mam + 3.0# * Mpc / K3) / (K6 * K3 * 10000.0#)
                Mar(2) = 4.0# * (5.0# * Mam / 4.0# + 3.0# * Mpc / (2.0# * K3)) / (K6 * K3 * 10000.0#)
                Formatting.NumberFormatter.TolleranzaArmatura(Mar, 2, M(5), Tol, Er, Er)
            Case 2
                Dim Ic1 As Double
                Dim Ic2 As Double
                Dim b1 As Double
                Dim c2 As Double
                Dim bc As Double
                Dim a1 As Double
                Dim A3 As Double
                Dim A4 As Double
                Dim A5 As Double
                Dim Ack As Double
                Dim A8 As Double
                Dim A9 As Double
                Dim A10 As Double
                Dim A11 As Double
                Dim Cf As Double
                Dim K1 As Double = _inputBoxes(1).Valore / 100.0#
                Dim K2 As Double = _inputBoxes(2).Valore / 100.0#
                Dim K3 As Double = _inputBoxes(3).Valore / 100.0#
                Dim K4 As Double = _inputBoxes(4).Valore / 100.0#
                Dim K5 As Double = _inputBoxes(5).Valore / 100.0#
                Dim Kt As Double = K4 + K5
                ' bc is the projection left after removing half of K4 and all of K5 from half of
                ' K3, clamped at zero. For example, K3 = 1.0, K4 = 0.3 and K5 = 0.2 give bc = 0.15
                ' and c2 = 0.15 + 0.1 = 0.25.
                bc = K3 / 2.0# - K4 / 2.0# - K5
                If bc < 0.0# Then bc = 0.0#
                ' c2 is forced back to zero when there is no projection, so the K5/2 offset cannot
                ' create an arm by itself.
                c2 = bc + K5 / 2.0#
                If bc = 0.0# Then c2 = 0.0#
                qc = GetNumericBox5().Valore
                qp = GetNumericBox4().Valore
                Ipal = GetNumericBox3().Valore
                Isol = GetTotalNumericBox().Valore
                A3 = Ipal * K1 * K2
                A4 = Isol * K2
                A5 = qp * K2
                Ack = bp * (A3 + A4 + Mp * A5)
                A10 = qc * K2
                A11 = bp * qc * K2
                Ic1 = 0.0#
                ' Only a positive projection produces the cantilever terms Ic1 and Ic2. The
                ' seismic terms Ack, A10 and A11 enter only here; a1 and b1 never include them.
                If bc > 0.0# Then
                    Ic1 = 0.5 * A3 * c2 ^ 2.0# + 0.5 * A4 * c2 ^ 2.0# + 0.5 * A5 * c2 ^ 2.0# + 0.5 * Ack * c2 ^ 2.0# + A10 * c2 + A11 * c2
                    Ic2 = (A3 + A4 + A5 + Ack) * c2 + A10 + A11
                    A8 = 0.5 * (A3 * (Kt + c2) ^ 2.0# / Kt + A4 * Kt + A5 * Kt)
                    b1 = A8 - A3 * c2
                    a1 = A8 * Kt / 2.0# - 0.5 * A3 * (Kt / 2.0# + c2) ^ 2.0# - 0.5 * A4 * (Kt / 2.0#) ^ 2.0# - 0.5 * A5 * (Kt / 2.0#) ^ 2.0#
                    Cf = Ic1
                    ' A9 is the A3 moment about the far edge, reduced by the factor 1 - bp. Its
                    ' ratio to Ic1 is shown in result box 6.
                    A9 = 0.5 * A3 * (K3 - c2) ^ 2.0# - 0.5 * bp * A3 * (K3 - c2) ^ 2.0#
                    GetResultBox6().Valore = A9 / Ic1
                    ' A ratio below 1.5 asks the user whether to go on. Answering No sets M(0) to
                    ' 0 and leaves every other slot unchanged.
                    If A9 < 1.5 * Ic1 Then
                        If Dialogs.MessageDialogs.AskYesNo(3) = Windows.Forms.DialogResult.No Then
                            M(0) = 0.0#
                            Exit Sub
                        End If
                    End If
                Else
                    ' With no projection, there is no ratio to show, so 999 is written to result
                    ' box 6 and Ic1 is never used as a divisor.
                    Ic1 = 0.0#
                    Ic2 = 0.0#
                    A8 = 0.5 * (A3 * (Kt + c2) ^ 2.0# / Kt + A4 * Kt + A5 * Kt)
                    b1 = A8 - A3 * c2
                    a1 = A8 * Kt / 2.0# - 0.5 * A3 * (Kt / 2.0# + c2) ^ 2.0# - 0.5 * A4 * (Kt / 2.0#) ^ 2.0# - 0.5 * A5 * (Kt / 2.0#) ^ 2.0#
                    Cf = Ic1
                    GetResultBox6().Valore = 999.0#
                End If
                Dim Msdi = 0.0#
                ' Each result takes the larger of the cantilever value and the span value: Msdi
                ' from Cf versus a1, and Msdp below from Ic2 versus b1.
                If Cf > a1 Then Msdi = Cf Else Msdi = a1
                M(1) = 6.0# * Msdi * 0.0001 / (K2 * K1 ^ 2.0#)
                M(9) = Msdi
                Dim Msdp = 0.0#
                If Ic2 > b1 Then Msdp = Ic2 Else Msdp = b1
                M(2) = 9.0# * Msdp * 0.0001 / (2.0# * K2 * K1)
                M(8) = Msdp
            Case 3
                Dim K1 As Double = _inputBoxes(1).Valore / 100.0#
                Dim K2 As Double = _inputBoxes(2).Valore / 100.0#
                Dim K3 As Double = _inputBoxes(3).Valore / 100.0#
                Dim K4 As Double = _inputBoxes(4).Valore / 100.0#
                Dim K5 As Double = _inputBoxes(5).Valore / 100.0#
                Dim K6 As Double = _inputBoxes(6).Valore / 100.0#
                ' Lb is K5 plus half of K6, and A1 is the projection Cf plus half of K6. A1 is
                ' zero when K3 does not exceed K5 + K6.
                Dim Lb As Double = K5 + K6 / 2.0#
                Dim Cf As Double = K3 - K5 - K6
                If Cf < 0.0# Then Cf = 0.0#
                Dim A1 As Double = Cf + K6 / 2.0#
                If Cf = 0.0# Then A1 = 0.0#
                qc = GetNumericBox5().Valore
                qp = GetNumericBox4().Valore
                Ipal = GetNumericBox3().Valore
                Isol = GetTotalNumericBox().Valore
                Dim A7 As Double = Ipal * K1 * K2
                Dim A8 As Double = Isol * K2
                Dim A9 As Double = qp * K2
                Dim Ack As Double = bp * (A7 + A8 + Mp * A9)
                Dim A12 As Double = qc * K2
                Dim A13 As Double = bp * qc * K2
                Dim Msdp As Double = 0.0#
                ' Msdp stays zero without a projection, so Msd below then comes only from the span
                ' terms.
                If Cf > 0.0# Then Msdp = (A7 + A8 + A9 + Ack) * A1 + A12 + A13
                Dim Trazione As Double 'Verificare trazione
                ' tt1 is A7·Lb minus the Tr1 reaction. For example, Lb = 1 and A1 = 0.5 give 5 -
                ' 1.5 = 3.5, so Tr1 = 3.5·A7/8 and tt1 = 4.5·A7/8.
                Dim tt1 As Double = A7 * Lb - A7 * Lb * (5.0# - 6.0# * A1 ^ 2.0# / Lb ^ 2.0#) / 8.0#
                Dim tt2 As Double = A8 * Lb - A8 * Lb * (5.0# - 6.0# * A1 ^ 2.0# / Lb ^ 2.0#) / 8.0#
                Dim tt3 As Double = A9 * Lb * 3.0# / 8.0#
                Trazione = tt1 + tt2 + tt3
                Dim Msd As Double 'Msd
                Msd = Math.Max(Msdp, Trazione)
                Dim Ic3 As Double = 0.0#
                If Cf > 0.0# Then Ic3 = 0.5 * (A7 + A8 + A9 + Ack) * A1 ^ 2.0# + (A12 + A13) * A1
                Dim Ic2 As Double 'Verificare compressione su trapezio
                Dim Tr1 As Double = A7 * Lb * (5.0# - 6.0# * A1 ^ 2.0# / Lb ^ 2.0#) / 8.0#
                Dim Tr2 As Double = A8 * Lb * (5.0# - 6.0# * A1 ^ 2.0# / Lb ^ 2.0#) / 8.0#
                Dim Tr3 As Double = A9 * Lb * 5.0# / 8.0#
                Ic2 = Tr1 + Tr2 + Tr3
                Msd = Math.Max(Msd, Ic2)
                Dim Ic1 As Double 'Verificare compressione su rettangolo
                ' The Rt terms scale the Lb²/8 value by 1 - 2·A1²/Lb², which reduces it as the
                ' projection A1 grows relative to Lb.
                Dim Rt1 As Double = A7 * Lb ^ 2.0# * (1.0# - 2.0# * A1 ^ 2.0# / Lb ^ 2.0#) / 8.0#
                Dim Rt2 As Double = A8 * Lb ^ 2.0# * (1.0# - 2.0# * A1 ^ 2.0# / Lb ^ 2.0#) / 8.0#
                Dim Rt3 As Double = A9 * Lb ^ 2.0# / 8.0#
                Ic1 = Rt1 + Rt2 + Rt3
                ' x1 = 5·Lb/8 is where Tr3 - A9·x reaches zero. x2 = Tr1/A7 is where Tr1 - A7·x
                ' and Tr2 - A8·x reach zero. For example, Lb = 1 and A1 = 0.5 give x1 = 0.625 and
                ' x2 = 0.4375.
                Dim x1 As Double = 0.625 * Lb
                Dim x2 As Double = 0.125 * (Lb * (5.0# - 6.0# * A1 ^ 2.0# / Lb ^ 2.0#))
                Dim Ic31 As Double 'Verificare compressione su c/2 dal centro
                Dim Ic32 As Double
                Dim Ic33 As Double
                ' Each moment is Rt plus Tr times x, minus half of the load times x², evaluated at
                ' x1 here and at x2 below.
                Ic31 = Rt1 + Tr1 * x1 - 0.5 * A7 * x1 ^ 2.0#
                Ic32 = Rt2 + Tr2 * x1 - 0.5 * A8 * x1 ^ 2.0#
                Ic33 = 0.625 * A9 * Lb * x1 - 0.125 * A9 * Lb ^ 2.0# - 0.5 * A9 * x1 ^ 2.0#
                Dim Ic3a As Double = Ic31 + Ic32 + Ic33
                Dim Ic21 As Double 'Verificare compressione su 2/5
                Dim Ic22 As Double
                Dim Ic23 As Double
                Ic21 = Rt1 + Tr1 * x2 - 0.5 * A7 * x2 ^ 2.0#
                Ic22 = Rt2 + Tr2 * x2 - 0.5 * A8 * x2 ^ 2.0#
                Ic23 = 0.625 * A9 * Lb * x2 - 0.125 * A9 * Lb ^ 2.0# - 0.5 * A9 * x2 ^ 2.0#
                Dim Ic2a As Double = Ic21 + Ic22 + Ic23
                Dim IcC As Double
                ' IcC is the largest of the moments at x1, at x2 and the Rt sum Ic1.
                IcC = Math.Max(Ic3a, Ic2a)
                IcC = Math.Max(IcC, Ic1)
                ' Uses the same section formulas as layout 1, with K2 as the width. The Mar
                ' candidates below use K4 where layout 1 used K3.
                M(1) = 6.0# * IcC * 0.0001 / (K2 * K1 ^ 2.0#)
                M(9) = IcC
                M(2) = 9.0# * Msd * 0.0001 / (2.0# * K2 * K1)
                M(8) = Msd
                Mar(1) = 2.0# * (2.0# * Msd + 3.0# * IcC / K4) / (K2 * K4 * 10000.0#)
                Mar(2) = 4.0# * (5.0# * Msd / 4.0# + 3.0# * IcC / (2.0# * K4)) / (K2 * K4 * 10000.0#)
                Formatting.NumberFormatter.TolleranzaArmatura(Mar, 2, M(5), Tol, Er, Er)
            Case 4
                ' Layout 4 reads only four inputs and ignores the seismic terms bp, Mp and qc.
                Dim K1 As Double = _inputBoxes(1).Valore / 100.0#
                Dim K2 As Double = _inputBoxes(2).Valore / 100.0#
                Dim K3 As Double = _inputBoxes(3).Valore / 100.0#
                Dim K4 As Double = _inputBoxes(4).Valore / 100.0#
                qp = GetNumericBox4().Valore
                Ipal = GetNumericBox3().Valore
                Isol = GetTotalNumericBox().Valore
                Dim A6 As Double = Ipal * K1 * K2
                Dim A7 As Double = Isol * K2
                Dim A8 As Double = qp * K2
                ' With the load w = A6 + A7 + A8 over the length K3, Msd is w·K3/2 and Ic is
                ' w·K3²/12. For example, w = 3 and K3 = 2 give Msd = 3 and Ic = 1.
                Dim Msd As Double = (A6 + A7 + A8) * K3 / 2.0#
                Dim Ic As Double = (A6 + A7 + A8) * K3 ^ 2.0# / 12.0#
                M(1) = 6.0# * Ic * 0.0001 / (K2 * K1 ^ 2.0#)
                M(9) = Ic
                M(2) = 9.0# * Msd * 0.0001 / (2.0# * K2 * K1)
                M(8) = Msd
                Mar(1) = 2.0# * (2.0# * Msd + 3.0# * Ic / K4) / (K2 * K4 * 10000.0#)
                Mar(2) = 4.0# * (5.0# * Msd / 4.0# + 3.0# * Ic / (2.0# * K4)) / (K2 * K4 * 10000.0#)
                ' As in layouts 1 and 3, M(5) comes from the two Mar candidates, so it depends on
                ' K4 while M(1) and M(2) do not.
                Formatting.NumberFormatter.TolleranzaArmatura(Mar, 2, M(5), Tol, Er, Er)
        End Select
    End Sub

End Class
