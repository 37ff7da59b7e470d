' Builds one tabulated text section of a printed report and shows or hides groups of input
' controls on the form, both driven by values read through the Valore property of the form's
' boxes. BuildReport builds its result by appending text pieces looked up by number in
' StringTable, label captions and formatted box values, in a fixed order. Both BuildReport and
' UpdateVisibility decide whether the second and third groups apply from SpanLeftS and SpanRightD.
' BuildReport requires those values to be greater than zero, while UpdateVisibility hides a group
' only when the value equals zero. So a negative span shows the fields but leaves that block out
' of the report.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the tabulated floor-load section. The first floor type is always printed, and the
    ''' second and third are added only when their boxes hold a positive value. TotalDeflectionLabel
    ''' and VariableDeflectionLabel must be assigned first, because their text becomes the row
    ''' headings of every floor type.
    ''' </summary>
    Private Function BuildReport(ByRef nParagrafo As Integer) As String
        ' Ris collects the whole section and is only ever appended to after the paragraph heading.
        ' The order of the appends below is the order of the printed text.
        Dim Ris As String
        ' The heading comes from FormatParagraph using the caller's paragraph counter together
        ' with a title string from the table.
        Ris = Formatting.NumberFormatter.FormatParagraph(nParagrafo, StringTable.StringTable.GetString(303656))

        Ris &= StringTable.StringTable.GetString(303738)

        Ris = Ris & StringTable.StringTable.GetString(303894) & TotalDeflectionLabel.Text & StringTable.StringTable.GetString(303932)
        Ris &= StringTable.StringTable.GetString(303940)
        Ris &= StringTable.StringTable.GetString(304020)

        ' Both branches print the same two values at the same widths, 10 and 11 characters. They
        ' differ only in the table strings placed around them. For example, N10 = 3.2 and N11 =
        ' 4.0 take the first branch, and equal values also take it because the test is <=.
        If GetBoxN10().Valore <= GetBoxN11().Valore Then
            ' FitString is given the value already turned into text with a format string from the
            ' table, so the number's format and its column width can be changed separately.
            Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN10().Valore.ToString(StringTable.StringTable.GetString(304094)), 10, 0) & _
                  StringTable.StringTable.GetString(304102) & _
                  Printing.ReportPrinter.FitString(GetBoxN11().Valore.ToString(StringTable.StringTable.GetString(304140)), 11, 0) & _
                  StringTable.StringTable.GetString(304148)
        Else
            Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN10().Valore.ToString(StringTable.StringTable.GetString(304156)), 10, 0) & _
                  StringTable.StringTable.GetString(304164) & _
                  Printing.ReportPrinter.FitString(GetBoxN11().Valore.ToString(StringTable.StringTable.GetString(304202)), 11, 0) & _
                  StringTable.StringTable.GetString(304210)
        End If

        Ris = Ris & StringTable.StringTable.GetString(304218) & VariableDeflectionLabel.Text & StringTable.StringTable.GetString(304256)
        Ris &= StringTable.StringTable.GetString(304264)
        Ris &= StringTable.StringTable.GetString(304344)

        ' N9 is checked against N12 under the VariableDeflectionLabel heading, just as N10 is
        ' checked against N11 under TotalDeflectionLabel.
        If GetBoxN9().Valore <= GetBoxN12().Valore Then
            Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN9().Valore.ToString(StringTable.StringTable.GetString(304418)), 10, 0) & _
                  StringTable.StringTable.GetString(304426) & _
                  Printing.ReportPrinter.FitString(GetBoxN12().Valore.ToString(StringTable.StringTable.GetString(304464)), 11, 0) & _
                  StringTable.StringTable.GetString(304472)
        Else
            Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN9().Valore.ToString(StringTable.StringTable.GetString(304480)), 10, 0) & _
                  StringTable.StringTable.GetString(304488) & _
                  Printing.ReportPrinter.FitString(GetBoxN12().Valore.ToString(StringTable.StringTable.GetString(304526)), 11, 0) & _
                  StringTable.StringTable.GetString(304534)
        End If

        ' This closing piece is appended once after the first group, whether or not the optional
        ' groups follow.
        Ris &= StringTable.StringTable.GetString(304542)

        ' The block is added only for a value strictly above zero, so zero or a negative SpanLeftS
        ' leaves the report with the first group alone.
        If SpanLeftS.Valore > 0.0 Then
            Ris &= StringTable.StringTable.GetString(304550)
            Ris = Ris & StringTable.StringTable.GetString(304706) & TotalDeflectionLabel.Text & StringTable.StringTable.GetString(304744)
            Ris &= StringTable.StringTable.GetString(304752)
            Ris &= StringTable.StringTable.GetString(304832)

            ' Here N2 is compared with N3 under the TotalDeflectionLabel heading, and N1 with N4
            ' below under VariableDeflectionLabel, matching the pairs used for the first group.
            If GetBoxN2().Valore <= GetBoxN3().Valore Then
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN2().Valore.ToString(StringTable.StringTable.GetString(304906)), 10, 0) & _
                      StringTable.StringTable.GetString(304914) & _
                      Printing.ReportPrinter.FitString(GetBoxN3().Valore.ToString(StringTable.StringTable.GetString(304952)), 11, 0) & _
                      StringTable.StringTable.GetString(304960)
            Else
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN2().Valore.ToString(StringTable.StringTable.GetString(304968)), 10, 0) & _
                      StringTable.StringTable.GetString(304976) & _
                      Printing.ReportPrinter.FitString(GetBoxN3().Valore.ToString(StringTable.StringTable.GetString(305014)), 11, 0) & _
                      StringTable.StringTable.GetString(305022)
            End If

            Ris = Ris & StringTable.StringTable.GetString(305030) & VariableDeflectionLabel.Text & StringTable.StringTable.GetString(305068)
            Ris &= StringTable.StringTable.GetString(305076)
            Ris &= StringTable.StringTable.GetString(305156)

            If GetBoxN1().Valore <= GetBoxN4().Valore Then
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN1().Valore.ToString(StringTable.StringTable.GetString(305230)), 10, 0) & _
                      StringTable.StringTable.GetString(305238) & _
                      Printing.ReportPrinter.FitString(GetBoxN4().Valore.ToString(StringTable.StringTable.GetString(305276)), 11, 0) & _
                      StringTable.StringTable.GetString(305284)
            Else
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN1().Valore.ToString(StringTable.StringTable.GetString(305292)), 10, 0) & _
                      StringTable.StringTable.GetString(305300) & _
                      Printing.ReportPrinter.FitString(GetBoxN4().Valore.ToString(StringTable.StringTable.GetString(305338)), 11, 0) & _
                      StringTable.StringTable.GetString(305346)
            End If
        End If

        ' The third floor type follows the same rule, keyed on SpanRightD instead of SpanLeftS.
        If SpanRightD.Valore > 0.0 Then
            Ris &= StringTable.StringTable.GetString(305354)
            Ris = Ris & StringTable.StringTable.GetString(305510) & TotalDeflectionLabel.Text & StringTable.StringTable.GetString(305548)
            Ris &= StringTable.StringTable.GetString(305556)
            Ris &= StringTable.StringTable.GetString(305636)

            ' This uses the same layout as the second group, with N6 against N7 and then N5
            ' against N8.
            If GetBoxN6().Valore <= GetBoxN7().Valore Then
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN6().Valore.ToString(StringTable.StringTable.GetString(305710)), 10, 0) & _
                      StringTable.StringTable.GetString(305718) & _
                      Printing.ReportPrinter.FitString(GetBoxN7().Valore.ToString(StringTable.StringTable.GetString(305756)), 11, 0) & _
                      StringTable.StringTable.GetString(305764)
            Else
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN6().Valore.ToString(StringTable.StringTable.GetString(305772)), 10, 0) & _
                      StringTable.StringTable.GetString(305780) & _
                      Printing.ReportPrinter.FitString(GetBoxN7().Valore.ToString(StringTable.StringTable.GetString(305818)), 11, 0) & _
                      StringTable.StringTable.GetString(305826)
            End If

            Ris = Ris & StringTable.StringTable.GetString(305834) & VariableDeflectionLabel.Text & StringTable.StringTable.GetString(305872)
            Ris &= StringTable.StringTable.GetString(305880)
            Ris &= StringTable.StringTable.GetString(305960)

            If GetBoxN5().Valore <= GetBoxN8().Valore Then
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN5().Valore.ToString(StringTable.StringTable.GetString(306034)), 10, 0) & _
                      StringTable.StringTable.GetString(306042) & _
                      Printing.ReportPrinter.FitString(GetBoxN8().Valore.ToString(StringTable.StringTable.GetString(306080)), 11, 0) & _
                      StringTable.StringTable.GetString(306088)
            Else
                Ris = Ris & Printing.ReportPrinter.FitString(GetBoxN5().Valore.ToString(StringTable.StringTable.GetString(306096)), 10, 0) & _
                      StringTable.StringTable.GetString(306104) & _
                      Printing.ReportPrinter.FitString(GetBoxN8().Valore.ToString(StringTable.StringTable.GetString(306142)), 11, 0) & _
                      StringTable.StringTable.GetString(306150)
            End If
        End If

        ' The final verdict is not recomputed here. It is read from the background colour of
        ' Label1, so whatever sets that colour has to run before BuildReport.
        Ris &= StringTable.StringTable.GetString(306158)
        ' System.Drawing.Color equality also compares known-colour identity. A back colour built
        ' from the same ARGB values, rather than assigned from Color.PaleGreen, would therefore
        ' take the Else branch.
        If GetLabel1().BackColor = System.Drawing.Color.PaleGreen Then
            Ris &= StringTable.StringTable.GetString(306166)
        Else
            Ris &= StringTable.StringTable.GetString(306286)
        End If
        Return Ris
    End Function

    ''' <summary>
    ''' Builds one report line from a leading text s and up to three numeric columns. Each value is
    ''' formatted and fitted to 6 characters between table strings, and a value of exactly zero
    ''' counts as absent.
    ''' </summary>
    Private Function FormatLine(ByVal s As String, ByVal Ris1 As Double, ByVal Ris2 As Double, ByVal Ris3 As Double, Optional ByVal b1riga As Boolean = True) As String
        Dim sApice As String
        ' b1riga picks which table string goes into sApice. That string is inserted only in the
        ' second column, and the first and third are the same either way.
        If b1riga Then
            sApice = StringTable.StringTable.GetString(306426)
        Else
            sApice = StringTable.StringTable.GetString(306434)
        End If
        Dim Ris As String
        Ris = s
        ' The test is an exact comparison on a Double, so only a true 0 is treated as missing. A
        ' tiny value such as 1E-12 is still printed.
        If Ris1 <> 0 Then
            Ris = Ris & StringTable.StringTable.GetString(306442) & _
                  Printing.ReportPrinter.FitString(Ris1.ToString(StringTable.StringTable.GetString(306458)), 6, 0) & _
                  StringTable.StringTable.GetString(306466)
        Else
            ' Twenty blanks hold the first column's place so the second and third columns stay
            ' aligned when Ris1 is zero.
            Ris &= Space(20)
        End If

        If Ris2 <> 0 Then
            Ris = Ris & StringTable.StringTable.GetString(306486) & sApice & StringTable.StringTable.GetString(306492) & _
                  Printing.ReportPrinter.FitString(Ris2.ToString(StringTable.StringTable.GetString(306502)), 6, 0) & _
                  StringTable.StringTable.GetString(306510)
        Else
            ' Twenty blanks likewise hold the second column's place so the third column does not
            ' shift left.
            Ris &= Space(20)
        End If

        ' There is no Else here. A zero Ris3 just ends the line after the second column and adds
        ' no trailing blanks.
        If Ris3 <> 0 Then
            Ris = Ris & StringTable.StringTable.GetString(306530) & _
                  Printing.ReportPrinter.FitString(Ris3.ToString(StringTable.StringTable.GetString(306546)), 6, 0) & _
                  StringTable.StringTable.GetString(306554)
        End If
        Return Ris
    End Function

    ''' <summary>
    ''' Shows the second floor type's fields only when SpanLeftS is nonzero, and the third's
    ''' only when SpanRightD is nonzero. The two checks are independent, so the third set can
    ''' appear while the second is hidden.
    ''' </summary>
    Private Sub UpdateVisibility()
        ' The test is an exact equality with zero. Any nonzero value, including a negative one,
        ' takes the Else branch and shows the controls.
        If SpanLeftS.Valore = 0.0# Then
            ValueBox09.Visible = False
            ValueBox08.Visible = False
            ValueBox13.Visible = False
            ValueBox12.Visible = False
            ValueBox11.Visible = False
            ValueBox10.Visible = False
            ActionButton01.Visible = False
            ActionButton02.Visible = False
            ActionButton03.Visible = False
            ActionButton04.Visible = False
            q01S.Visible = False
            q02aS.Visible = False
            q02bS.Visible = False
            q03S.Visible = False
            q04S.Visible = False
            buttonQ02S.Visible = False
            buttonQ03S.Visible = False
            ' Choice3 is cleared before it is hidden, so the form cannot keep a selection the user
            ' can no longer see.
            GetChoice3().Checked = False
            GetChoice3().Visible = False
        Else
            ValueBox09.Visible = True
            ValueBox08.Visible = True
            ValueBox13.Visible = True
            ValueBox12.Visible = True
            ValueBox11.Visible = True
            ValueBox10.Visible = True
            ActionButton01.Visible = True
            ActionButton02.Visible = True
            ActionButton03.Visible = True
            ActionButton04.Visible = True
            q01S.Visible = True
            q02aS.Visible = True
            q02bS.Visible = True
            q03S.Visible = True
            q04S.Visible = True
            buttonQ02S.Visible = True
            buttonQ03S.Visible = True
            ' Showing the option again does not restore its checked state. Once cleared, it stays
            ' cleared until the user selects it again.
            GetChoice3().Visible = True
        End If


        ' This test is separate from the SpanLeftS test above. Its own outcome is the only thing
        ' that decides whether the g and q controls ending in D are shown.
        If SpanRightD.Valore = 0.0# Then
            g21D.Visible = False
            g22D.Visible = False
            g11D.Visible = False
            g12D.Visible = False
            g23D.Visible = False
            g24D.Visible = False
            buttonG11D.Visible = False
            buttonG12D.Visible = False
            buttonG23D.Visible = False
            buttonG22D.Visible = False
            q01D.Visible = False
            q02aD.Visible = False
            q02bD.Visible = False
            q03D.Visible = False
            q04D.Visible = False
            buttonQ02D.Visible = False
            buttonQ03D.Visible = False
            ' The same unchecking applies to the third floor type's option when the right cantilever
            ' span is zero.
            GetChoice2().Checked = False
            GetChoice2().Visible = False
        Else
            g21D.Visible = True
            g22D.Visible = True
            g11D.Visible = True
            g12D.Visible = True
            g23D.Visible = True
            g24D.Visible = True
            buttonG11D.Visible = True
            buttonG12D.Visible = True
            buttonG23D.Visible = True
            buttonG22D.Visible = True
            q01D.Visible = True
            q02aD.Visible = True
            q02bD.Visible = True
            q03D.Visible = True
            q04D.Visible = True
            buttonQ02D.Visible = True
            buttonQ03D.Visible = True
            ' As with Choice3, only visibility is restored here, and the Checked state cleared in
            ' the other branch is left unchanged.
            GetChoice2().Visible = True
        End If
    End Sub

End Class
