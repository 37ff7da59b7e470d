' Writes report output line by line to a file opened by number, using the Visual Basic Print and
' PrintLine functions, and adds a few form helpers. Every literal fragment comes from
' StringTable.StringTable.GetString. Each print routine takes the same file number and emits one
' or more lines, so the caller opens the file and calls them in output order. Columns are placed
' with TAB. Numbers are aligned by finding a marker substring in the formatted value and shifting
' the value so the marker falls on a target column. Other helpers pad a form's caption with
' leading spaces to centre it, build a version text and open a link.
Imports GARBETIA
Imports system.Math
Imports Microsoft.VisualBasic.PowerPacks

Namespace Global.Printing
Module ReportPrinter


    ''' <summary>
    ''' LinkVisited is set before Process.Start, so the link stays marked as visited even when
    ''' starting the process throws. Any exception from the start is caught and turned into a
    ''' message box, so nothing propagates to the caller.
    ''' </summary>
    Sub OpenLink(ByRef pLink As LinkLabel)

        Try
            pLink.LinkVisited = True
            System.Diagnostics.Process.Start(StringTable.StringTable.GetString(432500))
        Catch
            MessageBox.Show(StringTable.StringTable.GetString(432546))
        End Try

    End Sub

    ''' <summary>
    ''' The separator between major and minor depends only on how many digits the minor part has.
    ''' Version 3.5 has minor "5", length 1, so the first fragment is used. Version 3.12 has minor
    ''' "12", length 2, so the second is used. Major and minor are then joined around it.
    ''' </summary>
    Function GetVersionString() As String

        Dim Ver As String

        Ver = My.Application.Info.Version.Major.ToString

        If My.Application.Info.Version.Minor.ToString.Length < 2 Then
            Ver += StringTable.StringTable.GetString(432608) + My.Application.Info.Version.Minor.ToString
        Else
            Ver += StringTable.StringTable.GetString(432616) + My.Application.Info.Version.Minor.ToString
        End If

        Return Ver

    End Function

    ''' <summary>
    ''' Nr is taken as pixels per character. For example, width 600 and a 20-character title give
    ''' (600 / 5.8 - 20) / 2, about 41.7, so CInt adds 42 spaces. A title longer than about width /
    ''' Nr gets no spaces.
    ''' </summary>
    Sub CenterTitle(ByRef frm As Form, Optional ByVal Nr As Double = 5.8)
        '
        ' Centra il testo nella barra del titolo
        '

        frm.Text = New String(" ", Max(0, CInt((frm.Width / Nr - frm.Text.Length) / 2))) + frm.Text
    End Sub


    ''' <summary>
    ''' The caption is padded with spaces. The count comes from the free pixel width on each side
    ''' divided by the measured width of one reference string, plus a fixed extra of Lng spaces.
    ''' Text widths come from MeasureTextWidth at font size 9.
    ''' </summary>
    Sub CenterTitleMeasured(ByRef frm As Form, Optional ByVal Centra As Boolean = False)
        '
        ' Imposta il testo nella barra del titolo nella posizione corretta
        '

        Dim Lng, StartIn, NrChar As Integer
        Dim FontSize, OffSetLeftRight As Single
        Dim FontName, Space As String
        Dim WidthTutto, Width2 As Single


        ' Lng spaces are always added on top of the computed count. They also reduce the limit
        ' used in the length check below (255 - 12 = 243).
        Lng = 12

        FontName = StringTable.StringTable.GetString(432622)
        FontSize = 9


        '
        ' Width di tutto il testo
        '
        WidthTutto = MeasureTextWidth(frm.Text, FontName, FontSize)
        '
        ' Width di due apici
        '
        Width2 = MeasureTextWidth(StringTable.StringTable.GetString(432640), FontName, FontSize)

        '
        ' Border3DSize = Spessore bordo
        '
        OffSetLeftRight = SystemInformation.Border3DSize.Width

        '
        ' Da sinistra per arrivare alla posizione occorres
        '


        StartIn = (frm.Width - 2 * OffSetLeftRight - WidthTutto) / 2

        ' The pixel offset is turned into a count of reference-string widths. For example, a form
        ' width of 600, a border width of 2 and a text width of 200 give StartIn = (600 - 4 - 200)
        ' / 2 = 198. If the reference string measures 6 pixels, NrChar = 33. Max stops a caption
        ' wider than the form from giving a negative count.
        NrChar = Max(0, CInt(StartIn / Width2))

        ' The padded caption is kept below 255 characters. Text of 100 characters with NrChar 33
        ' gives 133 < 243, so 33 + 12 = 45 spaces are added. With NrChar 150 the sum is 250, and
        ' the else branch adds 242 - 100 + 12 = 154 spaces, for a total length of 254.
        If NrChar + frm.Text.Length < 255 - Lng Then
            Space = New String(" ", NrChar + Lng)
            frm.Text = Space + frm.Text
        Else
            Space = New String(" ", 242 - frm.Text.Length + Lng)
            frm.Text = Space + frm.Text
        End If

    End Sub


    ''' <summary>
    ''' The whole header is built as one string and written with a single PrintLine. Fixed fragments
    ''' are concatenated in order, with two places where the piece depends on Alig.
    ''' </summary>
    Sub PrintHeader(ByVal FileNumb As Integer, ByVal Alig As String)

        ' Stampa intestazione tabella

        Dim Intest As String

        Intest = ""
        Intest += StringTable.StringTable.GetString(432646)
        Intest += StringTable.StringTable.GetString(432662)
        Intest += StringTable.StringTable.GetString(432676)
        Intest += StringTable.StringTable.GetString(432704)

        ' Alig is compared with three table strings. If it matches none, this block adds nothing
        ' and the header goes on with the next fixed fragment.
        Select Case Alig
            Case StringTable.StringTable.GetString(432720)
                Intest += StringTable.StringTable.GetString(432726)
            Case StringTable.StringTable.GetString(432914)
                Intest += StringTable.StringTable.GetString(432920)
            Case StringTable.StringTable.GetString(433102)
                Intest += StringTable.StringTable.GetString(433108)
        End Select

        Intest += StringTable.StringTable.GetString(433290)
        Intest += StringTable.StringTable.GetString(433314)
        Intest += StringTable.StringTable.GetString(433326)
        Intest += StringTable.StringTable.GetString(433340)
        Intest += StringTable.StringTable.GetString(433362)
        Intest += StringTable.StringTable.GetString(433390)
        Intest += StringTable.StringTable.GetString(433418)
        Intest += StringTable.StringTable.GetString(433446)

        ' A second, independent match on Alig against a different set of table strings. Again, no
        ' match adds nothing.
        Select Case Alig
            Case StringTable.StringTable.GetString(433470)
                Intest += StringTable.StringTable.GetString(433476)
            Case StringTable.StringTable.GetString(433500)
                Intest += StringTable.StringTable.GetString(433506)
            Case StringTable.StringTable.GetString(433530)
                Intest += StringTable.StringTable.GetString(433536)
        End Select

        Intest += StringTable.StringTable.GetString(433560)
        Intest += StringTable.StringTable.GetString(433584)
        Intest += StringTable.StringTable.GetString(433608)
        PrintLine(FileNumb, Intest)


    End Sub

    Sub PrintSeparator(ByVal FileNumb As Integer)

        '
        ' Chiude una riga della tabella
        '

        PrintLine(FileNumb, StringTable.StringTable.GetString(433696))
    End Sub


    ''' <summary>
    ''' TAB(Col) moves the print position to column Col before the text is written. Col is a Byte,
    ''' so it can only be 0 to 255.
    ''' </summary>
    Sub PrintIndentedLine(ByVal FileNumb As Integer, ByVal Col As Byte, ByVal TestoRTF As String, _
                    Optional ByVal ToCenter As Boolean = False)
        '
        ' Produce una riga di stampa 
        '

        If ToCenter Then
            ' When centring, the text sits between an opening and a closing fragment. Otherwise
            ' only a trailing fragment is appended.
            PrintLine(FileNumb, TAB(Col), StringTable.StringTable.GetString(433702) + TestoRTF + StringTable.StringTable.GetString(433712))
        Else
            PrintLine(FileNumb, TAB(Col), TestoRTF + StringTable.StringTable.GetString(433732))
        End If

    End Sub


    ''' <summary>
    ''' Four pieces of output in order: an opening line, a line carrying the start and end values,
    ''' the text itself through PrintIndentedLine at column 0, and a closing line.
    ''' </summary>
    Sub PrintFormattedValues(ByVal FileNumb As Integer, ByVal Col As Byte, ByVal TestoRTF As String, ByVal width As Integer, _
                    Optional ByVal ToCenter As Boolean = False)
        '
        ' Produce lo stampato di una tabella - bordo sopra -  Stringa Rtf/Html = RTFHTML  colspan=#
        ' <td width="350" ><p align="center"><b>###RTFHTML###</b></p></td>
        '

        Dim IniRow, EndRow As Integer
        Dim BorderOnTable2 As Integer
        Dim TempString As String

        ' Both columns are scaled by 100 before being written. For example, Col 5 and width 30
        ' give 500 and 3000.
        IniRow = Col * 100    ' Col. Iniziale
        EndRow = width * 100  ' Col. finale

        TempString = StringTable.StringTable.GetString(433744) + (IniRow + BorderOnTable2 * 100).ToString + StringTable.StringTable.GetString(433754) + EndRow.ToString

        PrintLine(FileNumb, StringTable.StringTable.GetString(433764))

        PrintLine(FileNumb, TempString + StringTable.StringTable.GetString(433790))

        ' Produce la riga
        PrintIndentedLine(FileNumb, 0, TestoRTF, ToCenter)
        '
        PrintLine(FileNumb, StringTable.StringTable.GetString(433800))

    End Sub

    ''' <summary>
    ''' The title line holds Col as text between two fragments. With CursiveAll, a prefix holding
    ''' sizeFontLeft is written before the title and a suffix holding sizeFontRight after the text.
    ''' </summary>
    Sub PrintLabeledLine(ByVal FileNumb As Integer, ByVal TestoRTF As String, _
                    Optional ByVal Col As Integer = 0, Optional ByVal ToCenterAll As Boolean = True, _
                    Optional ByVal CursiveAll As Boolean = False, _
                    Optional ByVal sizeFontLeft As Byte = 20, Optional ByVal sizeFontRight As Byte = 20)
        '
        ' Stampa intestazione singolo campo
        ' 
        Dim Title As String

        Title = StringTable.StringTable.GetString(433826) + CStr(Col) + StringTable.StringTable.GetString(433846)

        ' PrintText uses Print, not PrintLine, so this prefix and the title line that follows end
        ' up on the same output line.
        If CursiveAll Then PrintText(FileNumb, StringTable.StringTable.GetString(433864) + CStr(sizeFontLeft) + StringTable.StringTable.GetString(433888))

        PrintLine(FileNumb, Title)

        If ToCenterAll = True Then
            PrintLine(FileNumb, StringTable.StringTable.GetString(433894) + TestoRTF + StringTable.StringTable.GetString(433904))
        Else
            PrintLine(FileNumb, TestoRTF + StringTable.StringTable.GetString(433934))
        End If

        ' This suffix is also written without a line end, so the next output from any caller
        ' continues on the same line.
        If CursiveAll Then PrintText(FileNumb, StringTable.StringTable.GetString(433956) + CStr(sizeFontRight) + StringTable.StringTable.GetString(433980))


    End Sub
    '
    ' Inserisce una riga vuota
    '
    Sub PrintBlankLines(ByVal FileNumb As Integer, Optional ByVal NrLines As Byte = 1)

        ' A NrLines of 0 writes nothing.
        Dim Index As Byte
        ' Each blank line is one PrintLine of the same table fragment. Index is a Byte like
        ' NrLines, so the loop covers at most 255 lines.
        For Index = 1 To NrLines
            PrintLine(FileNumb, StringTable.StringTable.GetString(433986))
        Next Index
    End Sub

    ' Altri nomi di PrintBlankLines usati dalle finestre
    Sub scriviRigaVuota(ByVal FileNumb As Integer, Optional ByVal NrLines As Byte = 1)
        ' Plain alias that passes through to PrintBlankLines.
        PrintBlankLines(FileNumb, NrLines)
    End Sub

    ''' <summary>
    ''' Second alias with the same behaviour as PrintBlankLines.
    ''' </summary>
    Sub PrintParagraph(ByVal FileNumb As Integer, Optional ByVal NrLines As Byte = 1)
        PrintBlankLines(FileNumb, NrLines)
    End Sub

    ''' <summary>
    ''' No line end is written, so the next Print or PrintLine on this file number continues the
    ''' same line.
    ''' </summary>
    Sub PrintText(ByVal FileNumb As Integer, ByVal TestoRTF As String)
        '
        ' Stampa il Testo RTF/HTML nel file
        '

        Print(FileNumb, TestoRTF)

    End Sub

    ''' <summary>
    ''' Start and end are columns. -1 means not given, and the defaults are column 0 to column 80.
    ''' </summary>
    Sub PrintRuler(ByVal FileNumb As Integer, Optional ByVal StartIn As Integer = -1, Optional ByVal EndIn As Integer = -1)
        '
        ' Produce una linea dure dallo Start all'End ( in colonne )
        '
        If StartIn = -1 AndAlso EndIn = -1 Then
            '
            ' valori standard
            StartIn = 0
            EndIn = 80
        End If
        ' When only StartIn is given, the ruler still ends at column 80.
        If EndIn = -1 Then EndIn = 80
        ' The ruler is EndIn - StartIn copies of character code 151, printed from TAB(StartIn).
        ' With the defaults that is 80 characters. StartIn 10 with EndIn 80 gives 70 characters
        ' starting at column 10.
        PrintLine(FileNumb, TAB(CShort(StartIn)), New String(Strings.Chr(151), EndIn - StartIn) + StringTable.StringTable.GetString(433998))

    End Sub

    '
    '                           Stringa RTF/ Html
    '
    '                                          XXXXXXXXXXXXXXXXXXXX
    '
    Sub PrintAlignedField(ByVal FileNumb As Integer, ByVal StartInFirst As Short, _
                    Optional ByVal TestoRTF As String = Nothing, _
                    Optional ByVal valDouble As Double = 0.0, _
                    Optional ByVal NrDecimal As Short = 0, _
                    Optional ByVal EndIn As Integer = 50, _
                    Optional ByVal EndInFirst As Short = 40, _
                    Optional ByVal Separator As Char = " "c, _
                    Optional ByVal AllineaDecimal As Boolean = False, _
                    Optional ByVal FillChar As Char = " "c)
        '
        ' Output di un testo RTF/Html formattando fino a  (EndIn). Non aggiunge il return
        '
        ' Argomenti:
        ' . StartInFirst : Posizione del primo carattere (colonna ) se negativo aggiunge spazi
        ' . EndInFirst   : Posizione dell'utlimo carattere se separator non è vuoto
        ' . FillChar     : Carattere di riempimento (Default = " " )
        '
        Dim SpaceEnd As Short
        Dim NrSpace As Integer
        Dim LenDec As Integer
        Dim Ptr As Integer
        Dim StringDouble As String
        '
        ' Forza il formato del double con il numero di decimali richiesti
        '
        StringDouble = Formatting.NumberFormatter.FormatDouble(valDouble, NrDecimal)

        ' Above 100 decimals, one more table fragment is appended to the formatted number.
        If NrDecimal > 100 Then StringDouble += StringTable.StringTable.GetString(434010)

        ' LenDec counts the characters in front of the marker, or the whole length if the marker
        ' is absent. The number's position is computed from this count.
        Ptr = StringDouble.IndexOf(StringTable.StringTable.GetString(434016))

        LenDec = If(Ptr = -1, StringDouble.Length, Ptr)

        ' TestoRTF must not be Nothing despite its default, since its Length is read here. With a
        ' separator the text is cut to end before EndInFirst, e.g. 40 - 5 = 35 characters.
        If Separator <> " "c AndAlso (TestoRTF.Length + StartInFirst) > EndInFirst Then
            TestoRTF = TestoRTF.Substring(0, EndInFirst - StartInFirst)
        End If

        ' Without a separator, label and number must fit before EndIn - 1. With EndIn 50,
        ' StartInFirst 5 and LenDec 6, any label of 37 or more characters meets the test. It is
        ' cut to 50 - 6 - 5 - 3 = 36 characters.
        If Separator = " "c AndAlso (TestoRTF.Length + StartInFirst + LenDec + 1) >= EndIn - 1 Then
            TestoRTF = TestoRTF.Substring(0, EndIn - LenDec - StartInFirst - 3)
        End If

        If Separator = " "c Then
            ' Fill characters close the gap after the label. Continuing the example, 50 - 5 - 36 -
            ' 6 - 1 = 2 fill characters.
            NrSpace = EndIn - StartInFirst - TestoRTF.Length - LenDec - 1
            TestoRTF = TestoRTF + New String(FillChar, NrSpace)
        Else
            ' With a separator, the fill goes after the number instead. With EndIn 50, EndInFirst
            ' 40 and LenDec 6, that is 50 - 40 - 6 - 1 = 3 fill characters.
            NrSpace = EndIn - EndInFirst - LenDec - 1
            StringDouble = StringDouble + New String(FillChar, NrSpace)
        End If

        ' The number is started LenDec columns before EndIn, so its marker falls on column EndIn.
        ' With LenDec 6 it starts at 44, and the character at index 6 lands on column 50.
        SpaceEnd = CShort(EndIn - LenDec)
        '
        ' Formattazione della stringa Left
        '
        If StartInFirst < 0 Then StartInFirst = CShort(EndInFirst - 3 - TestoRTF.Length)

        ' AllineaDecimal wraps the number between two fragments. Otherwise one trailing fragment
        ' is appended. With a separator, the separator character is printed at column EndInFirst
        ' between label and number.
        If AllineaDecimal Then
            If Separator = " "c Then
                PrintLine(FileNumb, TAB(StartInFirst), TestoRTF, TAB(SpaceEnd), StringTable.StringTable.GetString(434022) + StringDouble + StringTable.StringTable.GetString(434032))
            Else
                PrintLine(FileNumb, TAB(StartInFirst), TestoRTF, TAB(EndInFirst), Separator, TAB(SpaceEnd), StringTable.StringTable.GetString(434052) + StringDouble + StringTable.StringTable.GetString(434062))
            End If
        Else
            If Separator = " "c Then
                PrintLine(FileNumb, TAB(StartInFirst), TestoRTF, TAB(SpaceEnd), StringDouble + StringTable.StringTable.GetString(434082))
            Else
                PrintLine(FileNumb, TAB(StartInFirst), TestoRTF, TAB(EndInFirst), Separator, TAB(SpaceEnd), StringDouble + StringTable.StringTable.GetString(434094))
            End If
        End If

    End Sub

    Sub PrintTableRow(ByVal FileNumb As Integer, ByVal StartInFirst As Integer, _
                    ByVal TestoRTFTitle As String, _
                    ByVal ValueDbl As Double, TestoEnd As String, _
                    ByVal EndOfTitle As Integer, _
                    Optional ByVal NrDecForDbl As Integer = 2, _
                    Optional ByVal AddeBorder As Boolean = True)
        '
        ' Stampa due stringhe RTF. Il secondo campo viene allinerato decimal point
        ' Start e End - sono posizione ( da considerare */2 )
        '
        Dim Start As Integer
        Dim PosPoint As Integer
        Dim StringValue As String

        ' A title that holds the first marker is cut at the position where a second table string
        ' occurs. Only the part in front of it is printed.
        If TestoRTFTitle.IndexOf(StringTable.StringTable.GetString(434106)) <> -1 Then
            TestoRTFTitle = TestoRTFTitle.Substring(0, TestoRTFTitle.IndexOf(StringTable.StringTable.GetString(434112)))
        End If

        ' The format string is a table prefix followed by NrDecForDbl, which is itself formatted
        ' with a table pattern. So the decimal count is part of the pattern.
        StringValue = ValueDbl.ToString(StringTable.StringTable.GetString(434118) + NrDecForDbl.ToString(StringTable.StringTable.GetString(434124)))

        PosPoint = StringValue.IndexOf(StringTable.StringTable.GetString(434132))
        If PosPoint = -1 Then PosPoint = StringValue.Length

        ' The value starts PosPoint columns before EndOfTitle, so its marker falls on column
        ' EndOfTitle. With EndOfTitle 40 and PosPoint 5 the value starts at column 35. TestoEnd
        ' goes to column 40 + 2 + 2 = 44 when NrDecForDbl is 2.
        Start = EndOfTitle - PosPoint

        ' AddeBorder only decides whether a closing fragment follows TestoEnd. Positions are the
        ' same in both branches.
        If AddeBorder Then
            PrintLine(FileNumb, TAB(CShort(StartInFirst)), TestoRTFTitle, TAB(CShort(Start)), StringValue, _
                      TAB(CShort(EndOfTitle + NrDecForDbl + 2)), TestoEnd + StringTable.StringTable.GetString(434138))
        Else
            PrintLine(FileNumb, TAB(CShort(StartInFirst)), TestoRTFTitle, TAB(CShort(Start)), StringValue, _
                      TAB(CShort(EndOfTitle + NrDecForDbl + 2)), TestoEnd)
        End If

    End Sub

    Sub PrintColumns(ByVal FileNumb As Integer, ByVal NrCol As Integer, _
                   ByVal StartFirstCol As Integer, _
                   ByVal NextEndTitle As Integer, _
                   ByVal ValDbl1 As Double, _
                   ByVal NrDec1 As Integer, _
                   ByVal ValDbl2 As Double, _
                   ByVal NrDec2 As Integer, _
                   Optional ByVal ValDbl3 As Double = 0.0, _
                   Optional ByVal NrDec3 As Integer = 2, _
                   Optional ByVal ValDbl4 As Double = 0.0, _
                   Optional ByVal NrDec4 As Integer = 2, _
                   Optional ByVal ValDbl5 As Double = 0.0, _
                   Optional ByVal NrDec5 As Integer = 2, _
                   Optional ByVal ValDbl6 As Double = 0.0, _
                   Optional ByVal NrDec6 As Integer = 2, _
                   Optional ByVal ValDbl7 As Double = 0.0, _
                   Optional ByVal NrDec7 As Integer = 2, _
                   Optional ByVal ValDbl8 As Double = 0.0, _
                   Optional ByVal NrDec8 As Integer = 2, _
                   Optional ByVal ValDbl9 As Double = 0.0, _
                   Optional ByVal NrDec9 As Integer = 2, _
                   Optional ByVal ValDbl10 As Double = 0.0, _
                   Optional ByVal NrDec10 As Integer = 2)
        '
        Dim Ptr As Integer
        Dim PosPoint As Integer
        Dim StrFormat As String
        Dim StrPrint As String = ""
        ' Both arrays run from 0 to 10. Slot 0 is filled but never read, because the loop starts
        ' at 1, so column n uses ValDbln and NrDecn.
        Dim Val(10) As Double
        Dim NrDec(10) As Integer
        Val(0) = 0.0

        Val(1) = ValDbl1
        Val(2) = ValDbl2
        Val(3) = ValDbl3
        Val(4) = ValDbl4
        Val(5) = ValDbl5
        Val(6) = ValDbl6
        Val(7) = ValDbl7
        Val(8) = ValDbl8
        Val(9) = ValDbl9
        Val(10) = ValDbl10

        NrDec(0) = 0
        NrDec(1) = NrDec1
        NrDec(2) = NrDec2
        NrDec(3) = NrDec3
        NrDec(4) = NrDec4
        NrDec(5) = NrDec5
        NrDec(6) = NrDec6
        NrDec(7) = NrDec7
        NrDec(8) = NrDec8
        NrDec(9) = NrDec9
        NrDec(10) = NrDec10

        ' All NrCol columns are concatenated into StrPrint and written as one line. With NrCol 0
        ' or less, only the trailing fragment is printed.
        For Ptr = 1 To NrCol
            StrFormat = Val(Ptr).ToString(StringTable.StringTable.GetString(434150) + NrDec(Ptr).ToString(StringTable.StringTable.GetString(434156)))
            PosPoint = StrFormat.IndexOf(StringTable.StringTable.GetString(434164))
            If PosPoint = -1 Then PosPoint = StrFormat.Length
            If Ptr = 1 Then
                ' Each pad is measured from the column's own start, so NextEndTitle is a spacing,
                ' not an absolute column. For example, 12 - 3 gives 9 spaces. A PosPoint larger
                ' than the pad gets no padding.
                StrFormat = New String(" ", Math.Max(0, StartFirstCol - PosPoint)) + StrFormat
            Else
                StrFormat = New String(" ", Math.Max(0, NextEndTitle - PosPoint)) + StrFormat
            End If
            StrPrint += StrFormat
        Next Ptr

        PrintLine(FileNumb, StrPrint + StringTable.StringTable.GetString(434170))

    End Sub

    ''' <summary>
    ''' A string of length PasCh or more is cut to PasCh. Centra 0 aligns it right and Centra equal
    ''' to PasCh aligns it left. Any other Centra keeps Centra trailing spaces when there is room.
    ''' For example, "abc" with PasCh 10 and Centra 2 gives Spaz 5, so the result is 5 spaces, then
    ''' "abc", then 2 spaces. When Spaz is 0 or less, the text is only aligned right.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Function FitString(ByVal str As String, ByVal PasCh As Integer, ByVal Centra As Integer) As String
        '
        ' Allinea una stringa in posizione ott. Mandando a capo le parole
        ' PasCh - Pass Character Lunghezza linea da stampare
        ' Centra - Larghezza del campo in cui centrare la linea
        ' uscita: stringa allineata
        '

        Dim Spaz As Decimal

        If str.Length >= PasCh Then
            Return str.Substring(0, PasCh)
        Else
            Select Case Centra
                Case 0
                    Return str.PadLeft(PasCh)
                Case PasCh
                    Return str.PadRight(PasCh)
                Case Else
                    Spaz = PasCh - str.Length - Centra
                    If Spaz > 0 Then
                        str += New String(" ", Centra)
                        Return str.PadLeft(PasCh)
                    Else
                        Return str.PadLeft(PasCh)

                    End If
            End Select
        End If
    End Function

    ''' <summary>
    ''' Measures text with GDI+ by drawing on a throwaway 1x1 bitmap. The Using block disposes the
    ''' font, the bitmap and the Graphics on every return.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Function MeasureTextWidth(ByVal textstring As String, ByVal fontnamestring As String, ByVal fontsizefloat As Single) As Single

        ' A Graphics is needed to call MeasureString, so one is made from a minimal bitmap. No
        ' form or control is involved, and the method can be called before any window exists.
        Using Font As New System.Drawing.Font(fontnamestring, fontsizefloat), bm As New Bitmap(1, 1, Imaging.PixelFormat.Format32bppArgb), g As Graphics = Graphics.FromImage(bm)
            Return g.MeasureString(textstring, Font).Width
        End Using

    End Function

End Module
End Namespace
