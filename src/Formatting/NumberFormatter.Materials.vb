Imports GARBETIA

Namespace Global.Formatting
    Partial Public NotInheritable Class NumberFormatter

        '********************************************************
        ' MATERIALI: calcestruzzo (Beton) e acciaio (Acciaio)
        '********************************************************

        ''' <summary>
        ''' Coefficiente di omogeneizzazione acciaio/calcestruzzo n = Es/Ec, 15 per le tensioni
        ''' ammissibili (the same 15 that Solaio_Putrelle divides the slab strip by).
        ''' </summary>
        Public Const ModularRatio As Double = 15
        Public Const HomogenizationFactor As Double = ModularRatio

        ''' <summary>
        ''' One concrete class as given by Beton, in daN/cm², under the names its callers read. The
        ''' section checks take the generic stress and reduce it themselves; the floor checks pick
        ''' the beam values for a slab of 5 cm or more, or less than 5 cm (by the slab thickness).
        ''' </summary>
        Public Structure ClassProperties
            ' tensione normale ammissibile
            Public AllowableStress, Fcd, DesignStrength, PrimaryLimit As Double
            ' compressione semplice (0.7 della generica)
            Public FcdAxial, ReducedStrength, SecondaryLimit As Double
            ' travi con soletta di 5 cm e oltre
            Public SigmaC, NormalStress As Double
            ' travi con soletta sotto 5 cm
            Public SigmaCThin, ReducedStress As Double
            ' tau c0
            Public Tau0, TangentialStress As Double
            ' tau c1: SolaiUNIC_TA puts it, as Ec_sle, in the same anchorage length d·σ/(4·τ) where
            ' SolaiUNIC_SLU puts ShearLimitMax
            Public Ec As Double

            Friend Sub New(c As StruttureModuloRutine.Calcestruzzo)
                AllowableStress = c.TensAmmissibileGenerica : Fcd = AllowableStress : DesignStrength = AllowableStress : PrimaryLimit = AllowableStress
                FcdAxial = c.TensAmmissibileCompressioneSemplice : ReducedStrength = FcdAxial : SecondaryLimit = FcdAxial
                SigmaC = c.TensAmmissibileTraviConSolettaMaggiore5 : NormalStress = SigmaC
                SigmaCThin = c.TensAmmissibileTraviConSolettaMinore5 : ReducedStress = SigmaCThin
                Tau0 = c.TauB0 : TangentialStress = Tau0
                Ec = c.TauB1
            End Sub
        End Structure

        ''' <summary>
        ''' The floor values of one concrete class for SolaiUNIC_SLU, whose AllowableStress is the
        ''' slab-of-5-cm-or-more value (SigmaC), not the generic one of ClassProperties.
        ''' </summary>
        Public Structure ConcreteProperties
            Public ShearLimit, ShearLimitMax, AllowableStress, ReducedAllowableStress As Double

            Friend Sub New(c As StruttureModuloRutine.Calcestruzzo)
                ShearLimit = c.TauB0
                ShearLimitMax = c.TauB1
                AllowableStress = c.TensAmmissibileTraviConSolettaMaggiore5
                ReducedAllowableStress = c.TensAmmissibileTraviConSolettaMinore5
            End Sub
        End Structure

        ''' <summary>
        ''' One steel grade as given by Acciaio, in daN/cm², under the names its callers read.
        ''' </summary>
        Public Structure IronProperties
            ' tensione normale ammissibile
            Public AllowableStress, Fyd, DesignYield, SigmaF, DesignStrength, DesignStress, StressLimit, SigmaAmmissibile, getFykmax As Double
            ' tensione tangenziale ammissibile
            Public ShearLimit, TauAmmissibile, getFtkmax As Double
            ' tensione di snervamento
            Public YieldStrength, Fyk, CharacteristicYield As Double

            Friend Sub New(m As StruttureModuloRutine.Metallo)
                AllowableStress = m.TensioneN_Amm : Fyd = AllowableStress : DesignYield = AllowableStress : SigmaF = AllowableStress
                DesignStrength = AllowableStress : DesignStress = AllowableStress : StressLimit = AllowableStress : SigmaAmmissibile = AllowableStress : getFykmax = AllowableStress
                ShearLimit = m.TensioneT_Amm : TauAmmissibile = ShearLimit : getFtkmax = ShearLimit
                YieldStrength = m.TensioneSnervamento : Fyk = YieldStrength : CharacteristicYield = YieldStrength
            End Sub
        End Structure

        Public Shared Function GetClassProperties(Tipo As String, Resistenza As Double) As ClassProperties
            Return New ClassProperties(Beton(Tipo, Resistenza))
        End Function

        Public Shared Function GetConcreteData(Tipo As String, Resistenza As Double) As ClassProperties
            Return GetClassProperties(Tipo, Resistenza)
        End Function

        Public Shared Function GetConcrete(Tipo As String, Resistenza As Double) As ClassProperties
            Return GetClassProperties(Tipo, Resistenza)
        End Function

        Public Shared Function GetClassLimits(Tipo As String, Resistenza As Double) As ClassProperties
            Return GetClassProperties(Tipo, Resistenza)
        End Function

        Public Shared Function GetConcreteProperties(Tipo As String, Resistenza As Double) As ConcreteProperties
            Return New ConcreteProperties(Beton(Tipo, Resistenza))
        End Function

        ' Acciaio keys, which the combos write without the blank ("FeB44k" for "FeB 44k").
        Private Shared ReadOnly GradiAcciaio() As String = {"FeB 22k", "FeB 32k", "FeB 38k", "FeB 44k", "Fe 360", "Fe 430", "Fe 510"}

        Private Shared Function ChiaveAcciaio(Tipo As String) As String
            For Each grado As String In GradiAcciaio
                If String.Compare(grado.Replace(" ", ""), Tipo.Replace(" ", "").Replace("-", ""), True) = 0 Then Return grado
            Next
            Return Tipo
        End Function

        Public Shared Function GetIronProperties(Tipo As String) As IronProperties
            Return New IronProperties(Acciaio(ChiaveAcciaio(Tipo)))
        End Function

        Public Shared Function GetSteelData(Tipo As String) As IronProperties
            Return GetIronProperties(Tipo)
        End Function

        Public Shared Function GetSteel(Tipo As String) As IronProperties
            Return GetIronProperties(Tipo)
        End Function

        Public Shared Function GetSteelProperties(Tipo As String) As IronProperties
            Return GetIronProperties(Tipo)
        End Function

        Public Shared Function GetSteelType(Tipo As String) As IronProperties
            Return GetIronProperties(Tipo)
        End Function

        Public Shared Function TrovaTipoFerro(Tipo As String) As IronProperties
            Return GetIronProperties(Tipo)
        End Function

        Public Shared Function ProprietaFerro(Tipo As String) As IronProperties
            Return GetIronProperties(Tipo)
        End Function

        '********************************************************
        ' CATALOGHI: putrelle, tavelloni, pignatte
        '********************************************************

        ''' <summary>
        ''' One beam profile under the names its callers read: lengths in mm, Area in cm², modulus
        ''' in cm³, inertia in cm⁴, weight in daN/m. MaxL and Passo_Tavelloni_MPa_Finalizzato are
        ''' not in the profile tables and stay 0 unless set.
        ''' </summary>
        Public Structure JoistRecord
            Public Altezza, Height, Y As Double
            Public LarghezzaTravetto As Double
            Public PesoProprio, Peso As Double
            Public Area As Double
            Public ModuloResistenza, Z As Double
            Public SpessoreAnima, IX As Double
            Public SpessoreAla, X As Double
            Public MomentoInerzia As Double
            Public MaxL, Passo_Tavelloni_MPa_Finalizzato As Double

            Friend Sub New(p As StruttureModuloRutine.Profilatario)
                Me.New(p.Altezza, p.Base, p.Peso, p.Area, p.Wx, p.Anima, p.Ala, p.Jx)
            End Sub

            ' The IPE/IPN table gives the weight in kN/m and only the plastic modulus: the weight
            ' goes to daN/m and the modulus is the elastic one, Jy over half the height in cm.
            Friend Sub New(p As ELST_MaterialiElementiStrutture.Putrelle)
                Me.New(p.Altezza, p.base, p.Peso * 100, p.AreaSezione, p.Jy / (p.Altezza / 20), p.LarghezzaAnima, p.SpessoreAli, p.Jy)
            End Sub

            Private Sub New(h As Double, b As Double, g As Double, a As Double, w As Double, anima As Double, ala As Double, j As Double)
                Altezza = h : Height = h : Y = h
                LarghezzaTravetto = b
                PesoProprio = g : Peso = g
                Area = a
                ModuloResistenza = w : Z = w
                SpessoreAnima = anima : IX = anima
                SpessoreAla = ala : X = ala
                MomentoInerzia = j
            End Sub
        End Structure

        ''' <summary>Profile keyed by its height alone ("140"), from Putrella.</summary>
        Public Shared Function TrovaTrave(Tipo As String) As JoistRecord
            Return New JoistRecord(Putrella(Tipo))
        End Function

        Public Shared Function GetBeamProfile(Tipo As String) As JoistRecord
            Return TrovaTrave(Tipo)
        End Function

        ''' <summary>Profile keyed by series and height ("IPE 140"), from Putrelle.</summary>
        Public Shared Function CapacitaPutrella(Tipo As String) As JoistRecord
            Dim profilo As New ELST_MaterialiElementiStrutture.Putrelle
            profilo.NomeProfilo = Tipo
            Return New JoistRecord(profilo)
        End Function

        Public Shared Function PesoTavellone(Tipo As String) As Double
            Return PesoTavelloni(Tipo)
        End Function

        ''' <summary>Spacing in cm that the area loads are multiplied by (/100).</summary>
        Public Shared Function InterasseTavellone(Tipo As String) As Double
            Return Interasse(Tipo)
        End Function

        Public Shared Function CapacitaTavellone(Tipo As String) As Double
            Return Interasse(Tipo)
        End Function

        ''' <summary>
        ''' Block height in cm: the last two characters of the block text, as ComputeDistributionLoss
        ''' reads them.
        ''' </summary>
        Public Shared Function GetClassHeight(Tipo As String) As Double
            Return Val(Right(Tipo, 2))
        End Function

        '********************************************************
        ' Not lookups: the rounding and the truncated text of a number that the floor windows use.
        '********************************************************

        Public Shared Function DBricercaSAPOLA(dblNumero As Double, dblArrotondamento As Double, Optional bytPosizione As Byte = 0,
                                               Optional bytMetodo As Byte = 1) As Double
            Return dblArrotonda(dblNumero, dblArrotondamento, bytPosizione, bytMetodo)
        End Function

        ''' <summary>The number truncated to nDecimali as text (Tronca_S); the caller's value is left alone.</summary>
        Public Shared Function Tronca_S(ByVal Numero As Double, Optional nDecimali As Integer = -2) As String
            Return StruttureModuloRutine.Tronca_S(Numero, nDecimali)
        End Function

    End Class
End Namespace
