''' <summary>
''' Groups three independent classes of building-material data that share no state with one another.
''' Putrelle and Tavellone each keep one name string, which is set through a write-only property.
''' They answer every read either by matching that name against Select Case tables or by parsing a
''' number out of its text, so the name must be set before reading any property that parses it. In
''' Putrelle, Chi is the one derived value: it combines the area table, the web table and the parsed
''' height. PIETRA only stores the values that callers assign and hands them back.
''' </summary>
Module ELST_MaterialiElementiStrutture

    ''' <summary>
    ''' Section data for IPN and IPE beams, keyed by profile name. Only the name is stored. Each
    ''' property looks its value up on every read, so setting a new name changes all results at once
    ''' and nothing is cached between reads.
    ''' </summary>
    Class Putrelle
        ''' <summary>
        ''' This is the only state of the class and starts as Nothing. Each property read matches it
        ''' again, so one instance can serve different profiles if a new name is set between reads.
        ''' Select Case compares strings under the project's Option Compare setting, so whether "ipe
        ''' 300" matches "IPE 300" depends on that setting and not on this class.
        ''' </summary>
        Private m_NomeProfilo As String
        ''' <summary>
        ''' Write-only, so the chosen profile cannot be read back from this object. If it is never
        ''' set, the table properties return their defaults, but Altezza and Chi throw.
        ''' </summary>
        Public WriteOnly Property NomeProfilo As String
            Set(value As String)
                ' The value is stored exactly as given, with no trimming or check. A trailing
                ' blank, as in "IPE 300 ", matches no table label. Altezza then reads "00 " and
                ' returns 0, so Chi computes 0 divided by 0 and gives NaN.
                m_NomeProfilo = value
            End Set
        End Property

        ''' <summary>
        ''' Every table property below lists the same 37 names: 19 IPN and 18 IPE. A profile added
        ''' to only some of the tables will return the default in the others without any error.
        ''' </summary>
        Public ReadOnly Property Peso() As Double
            Get
                ' Any name not listed below leaves the weight at 1, whereas every other table
                ' property falls back to 0. A zero weight therefore never signals an unknown
                ' profile here.
                Peso = 1

                ' The name must equal a Case label exactly: the series as written, one space, then
                ' the height with no leading zero. "IPE300", "IPE  300" or "IPE 080" fall through
                ' to the default. The two series do not use the same height steps: IPE 270 and IPE
                ' 330 are listed, while IPN has 280 and 320 instead.
                Select Case m_NomeProfilo
                    ' Select Case takes the first label equal to the name and ignores the rest, so
                    ' a duplicated label would make the later entry unreachable. Each name appears
                    ' once in this table. The IPN weights rise with height, from 0.0594 for "IPN
                    ' 80" to 1.41 for "IPN 500".
                    Case "IPN 80"
                        Peso = 0.0594
                    Case "IPN 100"
                        Peso = 0.0834
                    Case "IPN 120"
                        Peso = 0.111
                    Case "IPN 140"
                        Peso = 0.143
                    Case "IPN 160"
                        Peso = 0.179
                    Case "IPN 180"
                        Peso = 0.219
                    Case "IPN 200"
                        Peso = 0.262
                    Case "IPN 220"
                        Peso = 0.311
                    Case "IPN 240"
                        Peso = 0.362
                    Case "IPN 260"
                        Peso = 0.419
                    Case "IPN 280"
                        Peso = 0.479
                    Case "IPN 300"
                        Peso = 0.542
                    Case "IPN 320"
                        Peso = 0.61
                    Case "IPN 340"
                        Peso = 0.68
                    Case "IPN 360"
                        Peso = 0.761
                    Case "IPN 380"
                        Peso = 0.84
                    Case "IPN 400"
                        Peso = 0.924
                    Case "IPN 450"
                        Peso = 1.15
                    Case "IPN 500"
                        Peso = 1.41

                    ' The IPE labels follow the same spelling rule as the IPN ones. Both series
                    ' list every height from 80 to 240 and also 300, 360, 400, 450 and 500. Only
                    ' IPN has 260, 280, 320, 340 and 380, and only IPE has 270, 330, 550 and 600.
                    Case "IPE 80"
                        Peso = 0.06
                    Case "IPE 100"
                        Peso = 0.081
                    Case "IPE 120"
                        Peso = 0.104
                    Case "IPE 140"
                        Peso = 0.129
                    Case "IPE 160"
                        Peso = 0.158
                    Case "IPE 180"
                        Peso = 0.188
                    Case "IPE 200"
                        Peso = 0.224
                    Case "IPE 220"
                        Peso = 0.262
                    Case "IPE 240"
                        Peso = 0.307
                    Case "IPE 270"
                        Peso = 0.361
                    Case "IPE 300"
                        Peso = 0.422
                    Case "IPE 330"
                        Peso = 0.491
                    Case "IPE 360"
                        Peso = 0.571
                    Case "IPE 400"
                        Peso = 0.663
                    Case "IPE 450"
                        Peso = 0.776
                    Case "IPE 500"
                        Peso = 0.907
                    Case "IPE 550"
                        Peso = 1.06
                    Case "IPE 600"
                        Peso = 1.22
                End Select
            End Get
        End Property

        ''' <summary>
        ''' No other member of the class reads this table, so changing an entry affects only direct
        ''' callers of this property. Values run from 5.9 for "IPN 80" to 27.3 for "IPN 500", and
        ''' from 5.2 for "IPE 80" to 19.0 for "IPE 600".
        ''' </summary>
        Public ReadOnly Property SpessoreAli() As Double
            Get
                ' An unlisted or unset name returns 0 here, as in every table property except
                ' Peso.
                SpessoreAli = 0

                ' The labels must stay spelled exactly as in the other tables. A label changed
                ' here alone would make this property return 0 for that profile while the other
                ' properties still return data for it.
                Select Case m_NomeProfilo
                    Case "IPN 80"
                        SpessoreAli = 5.9
                    Case "IPN 100"
                        SpessoreAli = 6.8
                    Case "IPN 120"
                        SpessoreAli = 7.7
                    Case "IPN 140"
                        SpessoreAli = 8.6
                    Case "IPN 160"
                        SpessoreAli = 9.5
                    Case "IPN 180"
                        SpessoreAli = 10.4
                    Case "IPN 200"
                        SpessoreAli = 11.3
                    Case "IPN 220"
                        SpessoreAli = 12.2
                    Case "IPN 240"
                        SpessoreAli = 13.1
                    Case "IPN 260"
                        SpessoreAli = 14.1
                    Case "IPN 280"
                        SpessoreAli = 15.2
                    Case "IPN 300"
                        SpessoreAli = 16.2
                    Case "IPN 320"
                        SpessoreAli = 17.3
                    Case "IPN 340"
                        SpessoreAli = 18.3
                    Case "IPN 360"
                        SpessoreAli = 19.5
                    Case "IPN 380"
                        SpessoreAli = 20.5
                    Case "IPN 400"
                        SpessoreAli = 21.6
                    Case "IPN 450"
                        SpessoreAli = 24.3
                    Case "IPN 500"
                        SpessoreAli = 27.3

                    Case "IPE 80"
                        SpessoreAli = 5.2
                    Case "IPE 100"
                        SpessoreAli = 5.7
                    Case "IPE 120"
                        SpessoreAli = 6.3
                    Case "IPE 140"
                        SpessoreAli = 6.9
                    Case "IPE 160"
                        SpessoreAli = 7.4
                    Case "IPE 180"
                        SpessoreAli = 8.0
                    Case "IPE 200"
                        SpessoreAli = 8.5
                    Case "IPE 220"
                        SpessoreAli = 9.2
                    Case "IPE 240"
                        SpessoreAli = 9.8
                    Case "IPE 270"
                        SpessoreAli = 10.2
                    Case "IPE 300"
                        SpessoreAli = 10.7
                    Case "IPE 330"
                        SpessoreAli = 11.5
                    Case "IPE 360"
                        SpessoreAli = 12.7
                    Case "IPE 400"
                        SpessoreAli = 13.5
                    Case "IPE 450"
                        SpessoreAli = 14.6
                    Case "IPE 500"
                        SpessoreAli = 16.0
                    Case "IPE 550"
                        SpessoreAli = 17.2
                    Case "IPE 600"
                        SpessoreAli = 19.0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Together with Altezza, this is the denominator of Chi. A 0 here for an unlisted name is
        ''' what turns Chi into NaN instead of a finite ratio.
        ''' </summary>
        Public ReadOnly Property LarghezzaAnima() As Double
            Get
                ' Every listed web value is positive, and Altezza is positive for every listed
                ' name, so Chi's denominator is nonzero for all 37 listed profiles.
                LarghezzaAnima = 0

                Select Case m_NomeProfilo
                    Case "IPN 80"
                        LarghezzaAnima = 3.9
                    Case "IPN 100"
                        LarghezzaAnima = 4.5
                    Case "IPN 120"
                        LarghezzaAnima = 5.1
                    Case "IPN 140"
                        LarghezzaAnima = 5.7
                    Case "IPN 160"
                        LarghezzaAnima = 6.3
                    Case "IPN 180"
                        LarghezzaAnima = 6.9
                    Case "IPN 200"
                        LarghezzaAnima = 7.5
                    Case "IPN 220"
                        LarghezzaAnima = 8.1
                    Case "IPN 240"
                        LarghezzaAnima = 8.7
                    Case "IPN 260"
                        LarghezzaAnima = 9.4
                    Case "IPN 280"
                        LarghezzaAnima = 10.1
                    Case "IPN 300"
                        LarghezzaAnima = 10.8
                    Case "IPN 320"
                        LarghezzaAnima = 11.5
                    Case "IPN 340"
                        LarghezzaAnima = 12.2
                    Case "IPN 360"
                        LarghezzaAnima = 13.0
                    Case "IPN 380"
                        LarghezzaAnima = 13.7
                    Case "IPN 400"
                        LarghezzaAnima = 14.4
                    Case "IPN 450"
                        LarghezzaAnima = 16.2
                    Case "IPN 500"
                        LarghezzaAnima = 18.0

                    Case "IPE 80"
                        LarghezzaAnima = 3.8
                    Case "IPE 100"
                        LarghezzaAnima = 4.1
                    Case "IPE 120"
                        LarghezzaAnima = 4.4
                    Case "IPE 140"
                        LarghezzaAnima = 4.7
                    Case "IPE 160"
                        LarghezzaAnima = 5.0
                    Case "IPE 180"
                        LarghezzaAnima = 5.3
                    Case "IPE 200"
                        LarghezzaAnima = 5.6
                    Case "IPE 220"
                        LarghezzaAnima = 5.9
                    Case "IPE 240"
                        LarghezzaAnima = 6.2
                    Case "IPE 270"
                        LarghezzaAnima = 6.6
                    Case "IPE 300"
                        LarghezzaAnima = 7.1
                    Case "IPE 330"
                        LarghezzaAnima = 7.5
                    Case "IPE 360"
                        LarghezzaAnima = 8.0
                    Case "IPE 400"
                        LarghezzaAnima = 8.6
                    Case "IPE 450"
                        LarghezzaAnima = 9.4
                    Case "IPE 500"
                        LarghezzaAnima = 10.2
                    Case "IPE 550"
                        LarghezzaAnima = 11.1
                    Case "IPE 600"
                        LarghezzaAnima = 12.0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Altezza ignores the series prefix, so "IPN 300" and "IPE 300" both give 300, and any
        ''' string of three or more characters is accepted. Val reads only the leading digits of the
        ''' tail, so a tail of "3a0" gives 3.
        ''' </summary>
        Public ReadOnly Property Altezza() As Double
            Get
                ' The height comes from the name itself, not from a table. The last three
                ' characters go through Val, which skips leading blanks. So "IPN 80" gives " 80"
                ' and thus 80, and "IPE 600" gives 600. Because no table is consulted, a name with
                ' a numeric tail but no Case label, such as "IPE 750", still yields 750 while
                ' every table property yields its default. A name shorter than three characters
                ' throws ArgumentOutOfRangeException, an unset name throws NullReferenceException,
                ' and a tail with no leading digits gives 0.
                Altezza = Val(m_NomeProfilo.Substring(m_NomeProfilo.Length - 3, 3))
            End Get
        End Property

        Public ReadOnly Property Jy() As Double
            Get
                ' No listed value is 0, so a 0 from this property always means the name matched no
                ' label. "IPN 100" and "IPE 100" both give 171.0, so equal results across the two
                ' series do not by themselves point to a wrong label. No other member of the class
                ' reads this table.
                Jy = 0

                Select Case m_NomeProfilo
                    Case "IPN 80"
                        Jy = 77.8
                    Case "IPN 100"
                        Jy = 171.0
                    Case "IPN 120"
                        Jy = 328.0
                    Case "IPN 140"
                        Jy = 573.0
                    Case "IPN 160"
                        Jy = 935.0
                    Case "IPN 180"
                        Jy = 1450.0
                    Case "IPN 200"
                        Jy = 2140.0
                    Case "IPN 220"
                        Jy = 3060.0
                    Case "IPN 240"
                        Jy = 4250.0
                    Case "IPN 260"
                        Jy = 5740.0
                    Case "IPN 280"
                        Jy = 7590.0
                    Case "IPN 300"
                        Jy = 9800.0
                    Case "IPN 320"
                        Jy = 12510.0
                    Case "IPN 340"
                        Jy = 15700.0
                    Case "IPN 360"
                        Jy = 19610.0
                    Case "IPN 380"
                        Jy = 24010.0
                    Case "IPN 400"
                        Jy = 29210.0
                    Case "IPN 450"
                        Jy = 45850.0
                    Case "IPN 500"
                        Jy = 68740.0

                    Case "IPE 80"
                        Jy = 80.14
                    Case "IPE 100"
                        Jy = 171.0
                    Case "IPE 120"
                        Jy = 317.8
                    Case "IPE 140"
                        Jy = 541.2
                    Case "IPE 160"
                        Jy = 869.3
                    Case "IPE 180"
                        Jy = 1317.0
                    Case "IPE 200"
                        Jy = 1943.0
                    Case "IPE 220"
                        Jy = 2772.0
                    Case "IPE 240"
                        Jy = 3892.0
                    Case "IPE 270"
                        Jy = 5790.0
                    Case "IPE 300"
                        Jy = 8356.0
                    Case "IPE 330"
                        Jy = 11770.0
                    Case "IPE 360"
                        Jy = 16270.0
                    Case "IPE 400"
                        Jy = 23130.0
                    Case "IPE 450"
                        Jy = 33740.0
                    Case "IPE 500"
                        Jy = 48200.0
                    Case "IPE 550"
                        Jy = 67120.0
                    Case "IPE 600"
                        Jy = 92080.0
                End Select
            End Get
        End Property

        Public ReadOnly Property Wpl_y() As Double
            Get
                ' Every listed value is positive, so here too a 0 comes only from a name that
                ' matches no label. No other member of the class reads this table.
                Wpl_y = 0
                Select Case m_NomeProfilo
                    Case "IPN 80"
                        Wpl_y = 22.8
                    Case "IPN 100"
                        Wpl_y = 39.8
                    Case "IPN 120"
                        Wpl_y = 63.6
                    Case "IPN 140"
                        Wpl_y = 95.4
                    Case "IPN 160"
                        Wpl_y = 136.0
                    Case "IPN 180"
                        Wpl_y = 187.0
                    Case "IPN 200"
                        Wpl_y = 250.0
                    Case "IPN 220"
                        Wpl_y = 324.0
                    Case "IPN 240"
                        Wpl_y = 412.0
                    Case "IPN 260"
                        Wpl_y = 514.0
                    Case "IPN 280"
                        Wpl_y = 632.0
                    Case "IPN 300"
                        Wpl_y = 762.0
                    Case "IPN 320"
                        Wpl_y = 914.0
                    Case "IPN 340"
                        Wpl_y = 1080.0
                    Case "IPN 360"
                        Wpl_y = 1276.0
                    Case "IPN 380"
                        Wpl_y = 1482.0
                    Case "IPN 400"
                        Wpl_y = 1714.0
                    Case "IPN 450"
                        Wpl_y = 2400.0
                    Case "IPN 500"
                        Wpl_y = 3240.0

                    Case "IPE 80"
                        Wpl_y = 23.22
                    Case "IPE 100"
                        Wpl_y = 39.41
                    Case "IPE 120"
                        Wpl_y = 60.73
                    Case "IPE 140"
                        Wpl_y = 88.34
                    Case "IPE 160"
                        Wpl_y = 123.9
                    Case "IPE 180"
                        Wpl_y = 168.4
                    Case "IPE 200"
                        Wpl_y = 220.6
                    Case "IPE 220"
                        Wpl_y = 285.4
                    Case "IPE 240"
                        Wpl_y = 366.6
                    Case "IPE 270"
                        Wpl_y = 484.0
                    Case "IPE 300"
                        Wpl_y = 628.4
                    Case "IPE 330"
                        Wpl_y = 804.3
                    Case "IPE 360"
                        ' From here to the end of the table the values are written as Integer
                        ' literals. They are widened to Double on assignment, so 1019 comes back
                        ' as 1019.0 with no loss and behaves exactly like the decimal entries
                        ' above.
                        Wpl_y = 1019
                    Case "IPE 400"
                        Wpl_y = 1307
                    Case "IPE 450"
                        Wpl_y = 1702
                    Case "IPE 500"
                        Wpl_y = 2194
                    Case "IPE 550"
                        Wpl_y = 2787
                    Case "IPE 600"
                        Wpl_y = 3512
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Chi reads this table directly, so changing an entry here also changes Chi for that
        ''' profile.
        ''' </summary>
        Public ReadOnly Property AreaSezione() As Double
            Get
                ' Worked example of how Chi uses this value: for "IPN 200", the area is 33.4 and
                ' the web value is 7.5. Chi is then 33.4 * 100 / (7.5 * 200) = 3340 / 1500, about
                ' 2.227.
                AreaSezione = 0

                Select Case m_NomeProfilo
                    Case "IPN 80"
                        AreaSezione = 7.58
                    Case "IPN 100"
                        AreaSezione = 10.6
                    Case "IPN 120"
                        AreaSezione = 14.2
                    Case "IPN 140"
                        AreaSezione = 18.3
                    Case "IPN 160"
                        AreaSezione = 22.8
                    Case "IPN 180"
                        AreaSezione = 27.9
                    Case "IPN 200"
                        AreaSezione = 33.4
                    Case "IPN 220"
                        AreaSezione = 39.5
                    Case "IPN 240"
                        AreaSezione = 46.1
                    Case "IPN 260"
                        AreaSezione = 53.3
                    Case "IPN 280"
                        ' Whole-number literals such as 61 are widened to Double and return 61.0,
                        ' the same as if they were written with a decimal point.
                        AreaSezione = 61
                    Case "IPN 300"
                        AreaSezione = 69
                    Case "IPN 320"
                        AreaSezione = 77.7
                    Case "IPN 340"
                        AreaSezione = 86.7
                    Case "IPN 360"
                        AreaSezione = 97
                    Case "IPN 380"
                        AreaSezione = 107
                    Case "IPN 400"
                        AreaSezione = 118
                    Case "IPN 450"
                        AreaSezione = 147
                    Case "IPN 500"
                        AreaSezione = 179

                    Case "IPE 80"
                        AreaSezione = 7.64
                    Case "IPE 100"
                        AreaSezione = 10.32
                    Case "IPE 120"
                        AreaSezione = 13.21
                    Case "IPE 140"
                        AreaSezione = 16.43
                    Case "IPE 160"
                        AreaSezione = 20.09
                    Case "IPE 180"
                        AreaSezione = 23.95
                    Case "IPE 200"
                        AreaSezione = 28.48
                    Case "IPE 220"
                        AreaSezione = 33.37
                    Case "IPE 240"
                        AreaSezione = 39.12
                    Case "IPE 270"
                        AreaSezione = 45.95
                    Case "IPE 300"
                        AreaSezione = 53.61
                    Case "IPE 330"
                        AreaSezione = 62.61
                    Case "IPE 360"
                        AreaSezione = 72.73
                    Case "IPE 400"
                        AreaSezione = 84.46
                    Case "IPE 450"
                        AreaSezione = 98.82
                    Case "IPE 500"
                        AreaSezione = 115.5
                    Case "IPE 550"
                        AreaSezione = 134.4
                    Case "IPE 600"
                        AreaSezione = 156.0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Chi does not read this table. It builds its own web term from LarghezzaAnima and
        ''' Altezza, and the two need not agree. For "IPE 300" this table gives 25.68, while Chi's
        ''' product 7.1 * 300 = 2130, scaled by the same factor 100 that Chi applies to the area,
        ''' corresponds to 21.3.
        ''' </summary>
        Public ReadOnly Property AreaAnimaATaglio() As Double
            Get
                AreaAnimaATaglio = 0

                Select Case m_NomeProfilo
                    Case "IPN 80"
                        AreaAnimaATaglio = 3.41
                    Case "IPN 100"
                        AreaAnimaATaglio = 4.85
                    Case "IPN 120"
                        AreaAnimaATaglio = 6.63
                    Case "IPN 140"
                        AreaAnimaATaglio = 8.65
                    Case "IPN 160"
                        AreaAnimaATaglio = 10.83
                    Case "IPN 180"
                        AreaAnimaATaglio = 13.35
                    Case "IPN 200"
                        AreaAnimaATaglio = 16.03
                    Case "IPN 220"
                        AreaAnimaATaglio = 19.06
                    Case "IPN 240"
                        AreaAnimaATaglio = 22.33
                    Case "IPN 260"
                        AreaAnimaATaglio = 26.08
                    Case "IPN 280"
                        AreaAnimaATaglio = 30.19
                    Case "IPN 300"
                        AreaAnimaATaglio = 34.58
                    Case "IPN 320"
                        AreaAnimaATaglio = 39.26
                    Case "IPN 340"
                        AreaAnimaATaglio = 44.27
                    Case "IPN 360"
                        AreaAnimaATaglio = 49.9
                    Case "IPN 380"
                        AreaAnimaATaglio = 55.55
                    Case "IPN 400"
                        AreaAnimaATaglio = 61.69
                    Case "IPN 450"
                        AreaAnimaATaglio = 77.79
                    Case "IPN 500"
                        AreaAnimaATaglio = 95.6

                    Case "IPE 80"
                        AreaAnimaATaglio = 3.58
                    Case "IPE 100"
                        AreaAnimaATaglio = 5.08
                    Case "IPE 120"
                        AreaAnimaATaglio = 6.31
                    Case "IPE 140"
                        AreaAnimaATaglio = 7.64
                    Case "IPE 160"
                        AreaAnimaATaglio = 9.66
                    Case "IPE 180"
                        AreaAnimaATaglio = 11.25
                    Case "IPE 200"
                        AreaAnimaATaglio = 14.0
                    Case "IPE 220"
                        AreaAnimaATaglio = 15.88
                    Case "IPE 240"
                        AreaAnimaATaglio = 19.14
                    Case "IPE 270"
                        AreaAnimaATaglio = 22.14
                    Case "IPE 300"
                        AreaAnimaATaglio = 25.68
                    Case "IPE 330"
                        AreaAnimaATaglio = 30.81
                    Case "IPE 360"
                        AreaAnimaATaglio = 35.14
                    Case "IPE 400"
                        AreaAnimaATaglio = 42.69
                    Case "IPE 450"
                        AreaAnimaATaglio = 50.85
                    Case "IPE 500"
                        AreaAnimaATaglio = 59.87
                    Case "IPE 550"
                        AreaAnimaATaglio = 72.34
                    Case "IPE 600"
                        AreaAnimaATaglio = 83.78
                End Select
            End Get
        End Property

        ''' <summary>
        ''' No other member reads this table, and an unlisted name gives 0. Values run from 42.0 for
        ''' "IPN 80" to 220.0 for "IPE 600". The lowercase name makes no difference to callers,
        ''' because Visual Basic identifiers are not case-sensitive.
        ''' </summary>
        Public ReadOnly Property base() As Double
            Get
                base = 0

                Select Case m_NomeProfilo
                    Case "IPN 80"
                        base = 42.0
                    Case "IPN 100"
                        base = 50.0
                    Case "IPN 120"
                        base = 58.0
                    Case "IPN 140"
                        base = 66.0
                    Case "IPN 160"
                        base = 74.0
                    Case "IPN 180"
                        base = 82.0
                    Case "IPN 200"
                        base = 90.0
                    Case "IPN 220"
                        base = 98.0
                    Case "IPN 240"
                        base = 106.0
                    Case "IPN 260"
                        base = 113.0
                    Case "IPN 280"
                        base = 119.0
                    Case "IPN 300"
                        base = 125.0
                    Case "IPN 320"
                        base = 131.0
                    Case "IPN 340"
                        base = 137.0
                    Case "IPN 360"
                        base = 143.0
                    Case "IPN 380"
                        base = 149.0
                    Case "IPN 400"
                        base = 155.0
                    Case "IPN 450"
                        base = 170.0
                    Case "IPN 500"
                        base = 185.0

                    Case "IPE 80"
                        base = 46.0
                    Case "IPE 100"
                        base = 55.0
                    Case "IPE 120"
                        base = 64.0
                    Case "IPE 140"
                        base = 73.0
                    Case "IPE 160"
                        base = 82.0
                    Case "IPE 180"
                        base = 91.0
                    Case "IPE 200"
                        base = 100.0
                    Case "IPE 220"
                        base = 110.0
                    Case "IPE 240"
                        base = 120.0
                    Case "IPE 270"
                        base = 135.0
                    Case "IPE 300"
                        base = 150.0
                    Case "IPE 330"
                        base = 160.0
                    Case "IPE 360"
                        base = 170.0
                    Case "IPE 400"
                        base = 180.0
                    Case "IPE 450"
                        base = 190.0
                    Case "IPE 500"
                        base = 200.0
                    Case "IPE 550"
                        base = 210.0
                    Case "IPE 600"
                        base = 220.0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' One read of Chi calls three other properties, each of which runs its own Select Case on
        ''' the name, and nothing is cached. The operands are evaluated left to right, so an Altezza
        ''' failure is raised only after both table lookups have run. The Double division itself
        ''' never throws.
        ''' </summary>
        Public ReadOnly Property Chi() As Double
            Get
                ' Ratio of the whole section area to a web area taken as web thickness times full
                ' height. The tables hold the area in cm² and the web thickness in mm, and Altezza
                ' is in mm, so the factor 100 turns cm² into mm². For "IPE 300": 53.61 * 100 =
                ' 5361 and 7.1 * 300 = 2130, so Chi is about 2.52. For a name with a numeric tail
                ' but no table entry, area and web are both 0, and the Double division gives NaN
                ' rather than an error. An unset or too short name throws through Altezza.
                Chi = Me.AreaSezione * 100 / (Me.LarghezzaAnima * Me.Altezza)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Floor planks keyed by a name of the form "A x 25 x B"; Altezza reads the A part. Only the
    ''' weight per square metre is tabulated, and it is looked up again on every read.
    ''' </summary>
    Class Tavellone
        ''' <summary>
        ''' This is the only state of the class and starts as Nothing. Each read of Peso_a_mq or
        ''' Altezza works from it again.
        ''' </summary>
        Private m_NomeTavellone As String
        ''' <summary>
        ''' Altezza throws until this is set. Peso_a_mq returns 0 for an unset name, because Nothing
        ''' matches no Case label.
        ''' </summary>
        Public WriteOnly Property NomeTavellone As String
            Set(value As String)
                ' The value is stored as given, without trimming. A leading blank, as in " 6 x 25
                ' x 50", matches no label, yet Altezza then reads " 6" and still returns 6.
                m_NomeTavellone = value
            End Set
        End Property

        ''' <summary>
        ''' Putrelle.Peso falls back to 1, but this property falls back to 0. No listed entry is 0,
        ''' so here a 0 does mean that the name matched no label.
        ''' </summary>
        Public ReadOnly Property Peso_a_mq() As Double
            Get
                Peso_a_mq = 0

                ' Only the combinations listed here are recognised. For example, "3 x 25 x 70" and
                ' "8 x 25 x 70" are absent and give 0, as does any difference in spacing around
                ' the "x". The long decimals are the stored values, and callers receive them
                ' unrounded.
                Select Case m_NomeTavellone
                    ' The first number takes the values 3, 6, 8 and 10. The 3 series has only the
                    ' last numbers 50 and 60, while the 6 series runs up to 220.
                    Case "3 x 25 x 50"
                        Peso_a_mq = 0.244
                    Case "3 x 25 x 60"
                        Peso_a_mq = 0.24000000000000005
                    Case "6 x 25 x 50"
                        Peso_a_mq = 0.38
                    Case "6 x 25 x 60"
                        Peso_a_mq = 0.38
                    ' "6 x 25 x 70" is the only name with 70 as its last number. The 8 and 10
                    ' series skip from 60 to 80, so "10 x 25 x 70" also gives 0.
                    Case "6 x 25 x 70"
                        Peso_a_mq = 0.3514285714285715
                    Case "6 x 25 x 80"
                        Peso_a_mq = 0.37999999999999995
                    Case "6 x 25 x 90"
                        Peso_a_mq = 0.37777777777777777
                    Case "6 x 25 x 100"
                        Peso_a_mq = 0.38
                    Case "6 x 25 x 110"
                        Peso_a_mq = 0.38363636363636366
                    Case "6 x 25 x 120"
                        Peso_a_mq = 0.38
                    Case "6 x 25 x 130"
                        Peso_a_mq = 0.38
                    Case "6 x 25 x 140"
                        Peso_a_mq = 0.38000000000000006
                    Case "6 x 25 x 150"
                        Peso_a_mq = 0.37999999999999995
                    Case "6 x 25 x 160"
                        Peso_a_mq = 0.37999999999999995
                    Case "6 x 25 x 180"
                        Peso_a_mq = 0.37777777777777777
                    Case "6 x 25 x 200"
                        Peso_a_mq = 0.38
                    Case "6 x 25 x 220"
                        Peso_a_mq = 0.38363636363636366
                    ' Several entries differ from 0.46 only in the last digits of the stored
                    ' Double, such as 0.45999999999999996 and 0.4600000000000001. An equality test
                    ' against 0.46 succeeds only for the entries written as 0.46.
                    Case "8 x 25 x 50"
                        Peso_a_mq = 0.44799999999999995
                    Case "8 x 25 x 60"
                        Peso_a_mq = 0.4600000000000001
                    Case "8 x 25 x 80"
                        Peso_a_mq = 0.45999999999999996
                    Case "8 x 25 x 90"
                        Peso_a_mq = 0.45999999999999996
                    Case "8 x 25 x 100"
                        Peso_a_mq = 0.46
                    Case "8 x 25 x 110"
                        Peso_a_mq = 0.45818181818181813
                    Case "8 x 25 x 120"
                        Peso_a_mq = 0.4600000000000001
                    Case "8 x 25 x 130"
                        Peso_a_mq = 0.45999999999999996
                    Case "8 x 25 x 140"
                        Peso_a_mq = 0.46
                    Case "8 x 25 x 150"
                        Peso_a_mq = 0.45999999999999996
                    Case "8 x 25 x 160"
                        Peso_a_mq = 0.45999999999999996
                    Case "8 x 25 x 180"
                        Peso_a_mq = 0.45999999999999996
                    Case "8 x 25 x 200"
                        Peso_a_mq = 0.46
                    Case "8 x 25 x 220"
                        Peso_a_mq = 0.4363636363636363
                    ' For this series Altezza reads "10" from the first two characters. For the
                    ' single-digit series it reads the digit followed by a blank.
                    Case "10 x 25 x 50"
                        Peso_a_mq = 0.48960000000000004
                    Case "10 x 25 x 60"
                        Peso_a_mq = 0.49
                    Case "10 x 25 x 80"
                        Peso_a_mq = 0.49
                    Case "10 x 25 x 90"
                        Peso_a_mq = 0.4888888888888889
                    Case "10 x 25 x 100"
                        Peso_a_mq = 0.49
                    Case "10 x 25 x 110"
                        Peso_a_mq = 0.4909090909090909
                    Case "10 x 25 x 120"
                        Peso_a_mq = 0.49
                    Case "10 x 25 x 130"
                        Peso_a_mq = 0.49076923076923074
                    Case "10 x 25 x 140"
                        Peso_a_mq = 0.49142857142857144
                    Case "10 x 25 x 150"
                        Peso_a_mq = 0.49066666666666664
                    Case "10 x 25 x 160"
                        Peso_a_mq = 0.49
                    Case "10 x 25 x 180"
                        Peso_a_mq = 0.4888888888888889
                    Case "10 x 25 x 200"
                        Peso_a_mq = 0.49
                    Case "10 x 25 x 220"
                        Peso_a_mq = 0.4909090909090909
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Altezza and Peso_a_mq read the same field but do not depend on each other. A name can
        ''' therefore give a height with a weight of 0: "8 x 25 x 70" gives 8 here and 0 from
        ''' Peso_a_mq.
        ''' </summary>
        Public ReadOnly Property Altezza() As Double
            Get
                ' Takes the first two characters of the name. "10 x 25 x 50" gives "10" and so 10;
                ' "6 x 25 x 50" gives "6 ", which Val reads as 6. A name starting with a
                ' three-digit number would be cut to its first two digits. A one-character name
                ' throws ArgumentOutOfRangeException and an unset name throws
                ' NullReferenceException. Unlike Peso_a_mq, this needs no matching Case label, so
                ' an unlisted name still gives a number.
                Altezza = Val(m_NomeTavellone.Substring(0, 2))
            End Get
        End Property
    End Class


    ''' <summary>
    ''' Plain holder for stone properties, with no validation and no derived values. Numeric
    ''' properties start at 0 and Nome at Nothing until set. An unfilled instance therefore reads as
    ''' zeros rather than raising an error, and any range check is left to the caller.
    ''' </summary>
    Class PIETRA
        ''' <summary>
        ''' No constructor is declared, so New PIETRA() leaves all eight properties at their
        ''' defaults until each one is assigned.
        ''' </summary>
        Private _Nome As String
        ''' <summary>
        ''' Get returns the field as stored. A caller that never sets it receives Nothing and must
        ''' allow for that before calling string methods on the result.
        ''' </summary>
        Public Property Nome() As String
            Get
                Nome = _Nome
            End Get
            Set(ByVal value As String)
                _Nome = value
            End Set
        End Property
        Private _Gamma As Double
        ''' <summary>
        ''' Gamma is stored as given with no range check, so 0 or negative values pass through
        ''' unchanged.
        ''' </summary>
        Public Property Gamma() As Double
            Get
                Gamma = _Gamma
            End Get
            Set(ByVal value As Double)
                _Gamma = value
            End Set
        End Property
        Private _RC As Double
        ''' <summary>
        ''' RC, RF and RT follow the same pattern as Gamma: each has its own backing field, and
        ''' setting one leaves the others unchanged.
        ''' </summary>
        Public Property RC() As Double
            Get
                RC = _RC
            End Get
            Set(ByVal value As Double)
                _RC = value
            End Set
        End Property
        Private _RF As Double
        Public Property RF() As Double
            Get
                RF = _RF
            End Get
            Set(ByVal value As Double)
                _RF = value
            End Set
        End Property
        Private _RT As Double
        Public Property RT() As Double
            Get
                RT = _RT
            End Get
            Set(ByVal value As Double)
                _RT = value
            End Set
        End Property
        Private _Eta1 As Double
        ''' <summary>
        ''' Eta1, Eta2 and Eta3 are three independent fields. Nothing in the class combines or
        ''' orders them, so any relation among them is left to callers.
        ''' </summary>
        Public Property Eta1() As Double
            Get
                Eta1 = _Eta1
            End Get
            Set(ByVal value As Double)
                _Eta1 = value
            End Set
        End Property
        Private _Eta2 As Double
        Public Property Eta2() As Double
            Get
                Eta2 = _Eta2
            End Get
            Set(ByVal value As Double)
                _Eta2 = value
            End Set
        End Property
        Private _Eta3 As Double
        Public Property Eta3() As Double
            Get
                Eta3 = _Eta3
            End Get
            Set(ByVal value As Double)
                _Eta3 = value
            End Set
        End Property
    End Class

End Module
