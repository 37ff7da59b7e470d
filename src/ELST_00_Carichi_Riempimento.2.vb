' Holds the controls and inputs of a form that works out a load. Callers set the inputs through
' write-only properties and read the result through Carico. Setting PutrellaUsata updates the
' shared _profile, points objPannello at it, and derives a thickness and a three-character row
' prefix from the new section. Each read of Carico recomputes the value through ComputeLoad.
Partial Public NotInheritable Class ELST_00_Carichi_Riempimento
    Inherits System.Windows.Forms.Form

    Public WithEvents cbTavelloneUnico As System.Windows.Forms.ComboBox
    Public WithEvents lblFR_02_3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbTavellone1 As System.Windows.Forms.ComboBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents fraNormale As System.Windows.Forms.GroupBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents fraAllegerito As System.Windows.Forms.GroupBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents fraMISTO As System.Windows.Forms.GroupBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents cboTavellone As System.Windows.Forms.ComboBox
    Public WithEvents lblRiempimento4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Write-only; the flag can be read only inside the class, through _nuoveNorme.
    ''' </summary>
    Public WriteOnly Property NuoveNorme() As Boolean
        Set(ByVal value As Boolean)
            ' The same value drives blnAutoCalcolaPortata, so enabling the new rules also enables
            ' it, and disabling them disables it.
            _nuoveNorme = value
            blnAutoCalcolaPortata = value
        End Set
    End Property

    Public ReadOnly Property Carico() As Double
        Get
            ' Nothing is cached, so each read reflects the inputs set so far, and the fresh total
            ' is also left in CaricoTotale.Valore.
            CaricoTotale.Valore = Me.ComputeLoad()
            Return CaricoTotale.Valore
        End Get
    End Property

    Public WriteOnly Property PutrellaUsata() As String
        Set(ByVal value As String)
            ' SetDesignation must run first, so that Altezza and GetFlangeThickness read the new
            ' section when the thickness below is computed.
            _profile.SetDesignation(value)
            objPannello = _profile
            ' Height less both flanges, each divided by 10; for example, Altezza 120 and flange 8
            ' give 12 - 1.6 = 10.4.
            _thicknessValue = _profile.Altezza / 10 - 2 * _profile.GetFlangeThickness() / 10
            ' A designation shorter than three characters makes Substring throw here, after
            ' _profile and the thickness have already changed.
            _rowPrefix = value.Substring(0, 3)
        End Set
    End Property

    Public WriteOnly Property Interasse() As Double
        Set(ByVal value As Double)
            _joistSpacing = value
        End Set
    End Property

    Dim _oldJoist As Formatting.NumberFormatter.JoistRecord
    ''' <summary>
    ''' With no declared type, value arrives as Object and is converted to JoistRecord when stored,
    ''' then shared with objCampata.
    ''' </summary>
    Public WriteOnly Property PutrellaUsataOLD()
        Set(ByVal value)
            _oldJoist = value
            objCampata = _oldJoist
        End Set
    End Property

    Public WriteOnly Property TavelloneUsatoOld() As String
        Set(ByVal value As String)
            _baseWallText = value
        End Set
    End Property

End Class
