' Windows Form partial class that creates, with each form, one instance of each ELST_00_Carichi_*
' class it holds as a field, plus eight-slot Double arrays and an 8 by 8 matrix. Field
' initializers run before the constructor body in VB, so every field object already exists when
' InitializeComponent runs. Dispose releases the designer components container before the base
' form.
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ReDim without Preserve swaps in a fresh array of eight False values (indices 0 to 7),
    ''' discarding the initializer's array and anything InitializeComponent stored in it.
    ''' </summary>
    Sub New()


        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

        ReDim FlagStates(7)

    End Sub

    ''' <summary>
    ''' Each field gets its own instance, so this pair and the edge-load pair below are four
    ''' separate objects of one class.
    ''' </summary>
    Private _endLoad1Dialog As New ELST_00_Carichi_Estremità
    Private _endLoad2Dialog As New ELST_00_Carichi_Estremità

    Private _distributionA As New ELST_00_Carichi_StrutturaRipartizione
    Private _distributionB As New ELST_00_Carichi_StrutturaRipartizione
    Private _distributionC As New ELST_00_Carichi_StrutturaRipartizione

    'Infill
    Private _fillLoad1Dialog As New ELST_00_Carichi_Riempimento
    Private _fillLoad2Dialog As New ELST_00_Carichi_Riempimento
    Private _fillLoad3Dialog As New ELST_00_Carichi_Riempimento

    'Flooring
    Private _finish1Dialog As New ELST_00_Carichi_Finiture
    Private _finish2Dialog As New ELST_00_Carichi_Finiture
    Private _finish3Dialog As New ELST_00_Carichi_Finiture

    'Live
    Private _liveLoadA As New ELST_00_Carichi_Accidentali
    Private _liveLoadB As New ELST_00_Carichi_Accidentali
    Private _liveLoadC As New ELST_00_Carichi_Accidentali

    'Endings
    Private _edgeLoad1Dialog As New ELST_00_Carichi_Estremità
    Private _edgeLoad2Dialog As New ELST_00_Carichi_Estremità

    'Partitions
    Private _partitionA As New ELST_00_Carichi_Tramezzi
    Private _partitionB As New ELST_00_Carichi_Tramezzi

    'Snow
    Private _snowLoad2 As New ELST_00_Carichi_Neve

    'Earthquake
    Private _seismicLoad As New ELST_00_Carichi_Sisma


    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components container throws.
        Try
            ' _components may be Nothing, and disposing is False on the finalizer path, where
            ' managed objects are left alone.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'COSTANTI:
    Private _calcArray01(7), _calcArray02(7), _calcArray03(7), _calcArray04(7), _calcArray05(7), _calcArray06(7), _calcArray07(7), _calcArray08(7), _calcArray09(7), _calcMatrix(7, 7) As Double
    ''' <summary>
    ''' Upper bound 7 gives eight elements, the same size as every array here and each dimension of
    ''' _calcMatrix.
    ''' </summary>
    Private FlagStates(7) As Boolean


    'Variabili:
    Private PrimaryLineLoads(7), SecondaryLineLoads(7), TertiaryLineLoads(7), PrimaryPointLoads(7), SecondaryPointLoads(7), TertiaryPointLoads(7), SecondaryCouples(7), TertiaryCouples(7), PrimaryCouples(7), _pointLoads(7), _calcArray20(7) As Double
    Private _lineLoads(7) As Double
    ''' <summary>
    ''' Eight labels, the same count as each array's slots, fetched with ids stepping by 8 from
    ''' 254800 to 254856.
    ''' </summary>
    Private _calcLabels() As String = {
        StringTable.GetString(254800),
        StringTable.GetString(254808),
        StringTable.GetString(254816),
        StringTable.GetString(254824),
        StringTable.GetString(254832),
        StringTable.GetString(254840),
        StringTable.GetString(254848),
        StringTable.GetString(254856)
    }

End Class
