Partial Public NotInheritable Class ELST_5_SolaiUNIC_SLU
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer
    Dim _accidentalLoads As New ELST_00_Carichi_Accidentali
    Dim _finishLoads As New ELST_00_Carichi_Finiture
    Dim _permanentLoads As New CarichiPermanentiAleatori_SLU
    Dim _commonLoads As New ELST_00_Comuni_CarSis_TA
    Dim _maxSpans As Integer = 6 'Numero di Campate

    Dim _maxSupports As Integer = _maxSpans + 1 'Numero degli appoggi
    Dim _spanLabels(0 To _maxSpans - 1) As Windows.Forms.Label
    Dim _supportLabels(0 To _maxSupports - 1) As Windows.Forms.Label
    Dim _loadRowLabels(0 To _maxSpans - 1) As Windows.Forms.Label
    Dim _spanLengthBoxes(0 To _maxSpans - 1) As BoxNumerico.BoxNumerico
    Dim _supportWidthBoxes(0 To _maxSupports - 1) As BoxNumerico.BoxNumerico
    Dim _supportOptions(0 To 3) As Opzione.opzione
    Dim _extraPermanentBoxes(0 To _maxSpans - 1) As BoxNumerico.BoxNumerico
    Dim _extraLiveBoxes(0 To _maxSpans - 1) As BoxNumerico.BoxNumerico
    Dim _pointPermanentBoxes(0 To _maxSpans - 1) As BoxNumerico.BoxNumerico
    Dim _pointLiveBoxes(0 To _maxSpans - 1) As BoxNumerico.BoxNumerico
    Dim _leftCantileverBoxes(0 To 4) As BoxNumerico.BoxNumerico

    Dim _rightCantileverBoxes(0 To 4) As BoxNumerico.BoxNumerico

    Dim _sectionNames() As String = { _
        "(Luce-Bordo zanca)°Bordo zanca  ", _
        "(Luce-Bordo zanca)°Bordo gradino", _
        "Luce°Bordo gradino              ", _
        "(-Bordo zanca)°Bordo zanca      ", _
        "(-Bordo zanca)°Bordo gradino    ", _
        "Luce°Bordo gradino              ", _
        "Sbalzo"}
    Dim _brickNames() As String = { _
    "Tutta c.           ", _
    "A sx - sup. rigida ", _
    "A sx - app.        ", _
    "1/2 sx.            ", _
    "2/3 sx.            ", _
    "3/4 sx.            ", _
    "A dx - sup. rigida ", _
    "A dx - app.        ", _
    "1/2 dx             ", _
    "2/2 dx."}
    Dim _loadTexts() As String = { _
    "Normale", _
    "A sbalzo"}
    Dim _concreteNames() As String = { _
    "Sbalzo sx     ", _
    "Appoggio sx   ", _
    "Appoggio dx   ", _
    "Sbalzo dx     "}
    Dim _lengthKinds() As String = {"Luce", "Sbalzo"}
    Dim _loadNames() As String = { _
    "Appoggio viti      ", _
    "Appoggio sup. rigida", _
    "Spalle muratura    ", _
    "Spalle elas.       ", _
    "A                  ", _
    "B                  ", _
    "C                  ", _
    "D                  ", _
    "E                  ", _
    "F                  "}
    Dim _supports(0 To _maxSupports - 1) As Appoggio
    Dim _spans(0 To _maxSpans - 1) As Campata
    Dim _distributedLoads(0 To _maxSpans - 1) As Double
    Dim _loadValues(0 To _maxSpans - 1) As Double
    Dim _ultimateDistributedLoads(0 To 6, 0 To _maxSpans) As Double
    Dim _ultimatePointLoads(0 To 6, 0 To _maxSpans) As Double
    Dim _serviceDistributedLoads(0 To 6, 0 To _maxSpans) As Double
    Dim _servicePointLoads(0 To 6, 0 To _maxSpans) As Double
    Dim _combinationTable(0 To _maxSpans, 0 To 8) As Double
    Dim _cantileverLengths(0 To 2) As Double
    Dim _cantileverHeights(0 To 2) As Double
    Dim _cantileverSlabs(0 To 2) As Double
    Dim _cantileverSelfWeights(0 To 2) As Double

    Dim _cantileverExtraLoadsA(0 To 2) As Double
    Dim _cantileverExtraLoadsB(0 To 2) As Double
    Dim _cantileverExtraLoadsC(0 To 2) As Double
    Dim _ultimateSupportMoments(0 To _maxSupports - 1, 0 To 6) As Double
    Dim _serviceSupportMoments(0 To _maxSupports - 1, 0 To 6) As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
