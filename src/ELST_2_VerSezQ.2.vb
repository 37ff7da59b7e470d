Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    'Necessarie per creazione GRAFICO
    Private _vertexXBoxes(0 To MaxVertexCount) As BoxNumerico.BoxNumerico
    Private _vertexYBoxes(0 To MaxVertexCount) As BoxNumerico.BoxNumerico
    Private _ferriBoxes(0 To MaxBarCount) As FerriBox.ferribox
    Private _barXBoxes(0 To MaxBarCount) As BoxNumerico.BoxNumerico
    Private _barYBoxes(0 To MaxBarCount) As BoxNumerico.BoxNumerico

    'Necessarie per creazione DBmatrix 1D output -> tensioni in CLS e nelle bare
    Private _contourX(0 To 41) As Double
    ''' <summary>
    ''' Bounds 0 To 41 give 42 entries; each X array pairs by index with its Y array, so both need
    ''' the same bound.
    ''' </summary>
    Private _contourY(0 To 41) As Double
    Private _vertexU(0 To 41) As Double
    Private _vertexV(0 To 41) As Double
    Private _clipX(0 To 41) As Double
    Private _clipY(0 To 41) As Double

    'Necessarie per dimensionare la DBmatrix output -> tensioni nell'acciaio
    Private _barArea(0 To MaxBarCount) As Double
    Private _barX(0 To MaxBarCount) As Double
    Private _barY(0 To MaxBarCount) As Double
    Private _barU(0 To MaxBarCount) As Double
    Private _barV(0 To MaxBarCount) As Double

    'Array monodimensionale rappresentante la medesima informazione presente su boxN! x3
    Private _boxNValues(0 To 2) As Double

    ''' <summary>
    ''' Stays False until the calculation has run.
    ''' </summary>
    Private _isCalculated As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose; when disposing is False, managed
        ' objects may already be finalized.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
