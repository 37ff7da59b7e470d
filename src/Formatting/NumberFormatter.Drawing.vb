Namespace Global.Formatting
    ' Disegno delle sezioni e delle finestre: ogni membro passa alla routine del programma che fa lo stesso lavoro
    Partial Public NotInheritable Class NumberFormatter

        'centra la finestra sullo schermo dopo che ha preso la sua dimensione
        Public Shared Sub Centreform(ByVal pForm As Form)
            GARBETIA.StruttureModuloRutine.Centreform(pForm)
        End Sub

        'anulare di diametri DE e DI con la zona compressa sopra o sotto l'asse neutro
        Public Shared Sub DisegnaStressBlockAnulare(ByVal g As Graphics, ByVal DE As Double, ByVal DI As Double, ByVal Scala As Double, ByVal asse As Double, ByVal Sopra As Boolean)
            GARBETIA.StruttureModuloRutine.DisegnaStressBlockAnulare(g, DE, DI, Scala, asse, Sopra)
        End Sub

        'anulare di diametri DE e DI campito per intero
        Public Shared Sub DisegnaAnulare(ByVal g As Graphics, ByVal DE As Double, ByVal DI As Double, ByVal Campitura As Color,
               Optional ByVal Scala As Double = 0, Optional ByVal Campita As Boolean = False)
            GARBETIA.StruttureModuloRutine.DisegnaAnulare(g, DE, DI, Campitura, Scala, Campita)
        End Sub

        'sezione di nPunti lati traslata di Zero (i punti del chiamante restano traslati)
        Public Shared Sub DisegnaSezione(ByVal g As Graphics, ByVal Zero As Point, ByVal nPunti As Integer,
            ByVal Punti() As Point, ByVal Campitura As Color, Optional ByVal Scala As Integer = 0, Optional ByVal Campita As Boolean = False)
            GARBETIA.StruttureModuloRutine.DisegnaSezione(g, Zero, nPunti, Punti, Campitura, Scala, Campita)
        End Sub

        'sezione in scala, solo il bordo tratteggiato
        Public Shared Sub DrawSection(ByVal g As Graphics, ByVal Punti() As Point, Optional ByVal Scala As Integer = 0)
            GARBETIA.StruttureModuloRutine.DisegnaSezioneBordiTratteggiati(g, Punti, Scala)
        End Sub

        'sezione in scala campita
        Public Shared Sub DrawSectionColored(ByVal g As Graphics, ByVal Punti() As Point, ByVal Campitura As Color,
           Optional ByVal Scala As Integer = 0, Optional ByVal Campita As Boolean = False)
            GARBETIA.StruttureModuloRutine.DisegnaSezioneCLS(g, Punti, Campitura, Scala, Campita)
        End Sub

        'sezione in scala divisa dall'asse neutro, campita la parte sopra o sotto
        Public Shared Sub DrawSectionWithAxis(ByVal g As Graphics, ByVal Punti() As Point, ByVal Scala As Integer, ByVal asse As Double, ByVal Sopra As Boolean)
            GARBETIA.StruttureModuloRutine.DisegnaStressPath(g, Punti, Scala, asse, Sopra)
        End Sub

        'terna cartesiana graduata con origine in (Xterna, Yterna)
        Public Shared Sub DisegnaTerna(ByVal RiquadroDisegno As Graphics, ByVal Lterna As Integer, ByVal Hterna As Integer,
                                ByVal Xterna As Integer, ByVal Yterna As Integer, ByVal Bordo As Integer, ByVal Scala As Double)
            GARBETIA.StruttureModuloRutine.DisegnaTerna(RiquadroDisegno, Lterna, Hterna, Xterna, Yterna, Bordo, Scala)
        End Sub

    End Class
End Namespace
