<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_00_Carichi_Riempimento
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its window handle and child controls even
        ' if disposing a component throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone; _components is Nothing when the form holds no non-visual components.
            If disposing AndAlso _components IsNot Nothing Then
                ' Only managed components in the designer's container are released here; the
                ' controls and window handle go through the base call in the Finally block.
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning any of these WithEvents fields rebinds the Handles clauses that name it, so
    ''' replacing a control at run time moves its handlers to the new instance and unhooks the old
    ''' one.
    ''' </summary>
    Friend WithEvents ESCI As System.Windows.Forms.Button
    ''' <summary>
    ''' The accessors below are matched by field, not by the digit in the name: GetFirstOption
    ''' returns R2 and GetSecondOption returns R1, so check the accessor body before assuming which
    ''' choice it hands out.
    ''' </summary>
    Friend WithEvents R2 As Opzione.opzione
    Friend WithEvents R1 As Opzione.opzione
    ''' <summary>
    ''' For these boxes, cls2 is returned by GetFirstTextBox, Cls3 by GetSecondTextBox and Cls1 by
    ''' GetSeventhTextBox, so the field digit and the accessor ordinal do not line up.
    ''' </summary>
    Friend WithEvents cls2 As BoxN.BoxN
    ''' <summary>
    ''' The group boxes are exposed one-to-one: gbGettoSupplementare by GetFirstGroupBox,
    ''' gbGettoCompletamento by GetSecondGroupBox, and gbStrato by GetThirdGroupBox.
    ''' </summary>
    Friend WithEvents gbGettoSupplementare As System.Windows.Forms.GroupBox
    Friend WithEvents Cls3 As BoxN.BoxN
    Friend WithEvents R3 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Cls1 As BoxN.BoxN
    Friend WithEvents Opzione5 As Opzione.opzione
    Friend WithEvents SpessoreLastra As BoxN.BoxN
    Friend WithEvents gbGettoCompletamento As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The c-suffixed boxes map to GetFourthTextBox (Cls_c1), GetSixthTextBox (Cls_c2) and
    ''' GetFifthTextBox (Cls_c3), so the second and third are swapped relative to their ordinals.
    ''' </summary>
    Friend WithEvents Cls_c1 As BoxN.BoxN
    Friend WithEvents Cls_c3 As BoxN.BoxN
    Friend WithEvents Cls_c2 As BoxN.BoxN
    ''' <summary>
    ''' R2c is exposed as GetSeventhOption, R3c as GetEighthOption and R1c as GetNinthOption.
    ''' </summary>
    Friend WithEvents R2c As Opzione.opzione
    Friend WithEvents R3c As Opzione.opzione
    Friend WithEvents R1c As Opzione.opzione
    Friend WithEvents Opzione6 As Opzione.opzione
    Friend WithEvents gbStrato As System.Windows.Forms.GroupBox
    Friend WithEvents Opzione3 As Opzione.opzione
    ''' <summary>
    ''' GetMainTabControl returns this tab control, while the tab pages inside it each have their
    ''' own accessor further down.
    ''' </summary>
    Friend WithEvents Schede_Riempimenti As System.Windows.Forms.TabControl
    Friend WithEvents CaricoStratoQualsiasi As BoxN.BoxN
    Friend WithEvents Opzione0 As Opzione.opzione
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents gbCaricoTotale As System.Windows.Forms.GroupBox
    Friend WithEvents CaricoTotale As BoxN.BoxN
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gbSecondoElemento As System.Windows.Forms.GroupBox
    Friend WithEvents PesoUnitarioLastra As BoxN.BoxN
    Friend WithEvents SpessoreIntercapedine As BoxN.BoxN
    Friend WithEvents gbElemento As System.Windows.Forms.GroupBox
    Friend WithEvents gbIntercapedine As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These _OLD controls are separate fields from R1 to R3 and cls1 to cls3, so assigning one set
    ''' through its setter leaves the other set and its event bindings unchanged.
    ''' </summary>
    Friend WithEvents R3_OLD As Opzione.opzione
    Friend WithEvents R2_OLD As Opzione.opzione
    Friend WithEvents R1_OLD As Opzione.opzione
    Friend WithEvents cls1_old As BoxN.BoxN
    Friend WithEvents cls2_old As BoxN.BoxN
    Friend WithEvents cls3_old As BoxN.BoxN

    '----------------------------------------------------------------------------
    '                         DICHIARAZIONE DELLE VARIABILI GLOBALI
    '----------------------------------------------------------------------------
    Private _nuoveNorme As Boolean
    ''' <summary>
    ''' Field initializers run before the constructor body, so every form instance gets its own
    ''' profile object before any control exists.
    ''' </summary>
    Private _profile As New SteelCatalog.SectionCatalog.ProfileSection()
    ''' <summary>
    ''' With no initializer, this starts at 0.0, the Double default, until some code assigns it.
    ''' </summary>
    Private _joistSpacing As Double
    ''' <summary>
    ''' The array has 45 entries, indexes 0 to 44; reading or writing outside that range throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private _resourceStrings() As String = {"", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            "", "", "", "", ""}
    ''' <summary>
    ''' With no initializer, this holds the default value of its type until assigned.
    ''' </summary>
    Private _joistRecord As Formatting.NumberFormatter.JoistRecord
    ''' <summary>
    ''' Unlike the entries of _resourceStrings, this String starts as Nothing rather than an empty
    ''' string, so member calls such as Length throw until it is assigned, while &amp; concatenation
    ''' treats it as empty.
    ''' </summary>
    Private _baseWallText As String
    ''' <summary>
    ''' This starts at 0.0 until assigned, like _joistSpacing.
    ''' </summary>
    Private _thicknessValue As Double
    ''' <summary>
    ''' This starts as Nothing for the same reason as _baseWallText.
    ''' </summary>
    Private _rowPrefix As String

    ''' <summary>
    ''' Code added to this constructor must follow InitializeComponent, because every control field
    ''' declared above is Nothing until it is assigned, and touching one earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '----------------------------------------------------------------------------
    '   Controlli della finestra sotto i nomi con cui il designer e il codice li chiamano
    '----------------------------------------------------------------------------
    Friend Function GetActionButton() As System.Windows.Forms.Button
        ' Each Get/Set pair reads or writes exactly one control field. Getters are Friend so other
        ' code in the assembly can reach a control; setters are Private so only this class can
        ' swap one. A getter returns whatever the field holds at call time, so a control reference
        ' kept by a caller goes stale once the matching setter assigns a new instance.
        Return ESCI
    End Function
    Private Sub SetActionButton(ByVal value As System.Windows.Forms.Button)
        ' Passing Nothing is accepted and leaves the field empty, so every later GetActionButton
        ' call returns Nothing.
        ESCI = value
    End Sub
    Friend Function GetSecondOption() As Opzione.opzione
        ' This returns R1 even though the name says second; see the mapping noted on the R2 and R1
        ' fields.
        Return R1
    End Function
    Private Sub SetSecondOption(ByVal value As Opzione.opzione)
        R1 = value
    End Sub
    Friend Function GetFirstOption() As Opzione.opzione
        ' This returns R2, which the ordinal scheme treats as the first option.
        Return R2
    End Function
    Private Sub SetFirstOption(ByVal value As Opzione.opzione)
        R2 = value
    End Sub
    Friend Function GetThirdOption() As Opzione.opzione
        ' R3 is also returned by C3, so both accessors always yield the same instance.
        Return R3
    End Function
    Private Sub SetThirdOption(ByVal value As Opzione.opzione)
        R3 = value
    End Sub
    Friend Function GetSeventhTextBox() As BoxN.BoxN
        ' Cls1 is returned here as the seventh box, not the first; GetFirstTextBox returns cls2.
        Return Cls1
    End Function
    Private Sub SetSeventhTextBox(ByVal value As BoxN.BoxN)
        Cls1 = value
    End Sub
    Friend Function GetFirstTextBox() As BoxN.BoxN
        Return cls2
    End Function
    Private Sub SetFirstTextBox(ByVal value As BoxN.BoxN)
        cls2 = value
    End Sub
    Friend Function GetSecondTextBox() As BoxN.BoxN
        Return Cls3
    End Function
    Private Sub SetSecondTextBox(ByVal value As BoxN.BoxN)
        Cls3 = value
    End Sub
    Friend Function GetFirstGroupBox() As System.Windows.Forms.GroupBox
        Return gbGettoSupplementare
    End Function
    Private Sub SetFirstGroupBox(ByVal value As System.Windows.Forms.GroupBox)
        gbGettoSupplementare = value
    End Sub
    Friend Function GetNinthOption() As Opzione.opzione
        ' R1c is ninth in the accessor numbering, after R2c (seventh) and R3c (eighth).
        Return R1c
    End Function
    Private Sub SetNinthOption(ByVal value As Opzione.opzione)
        R1c = value
    End Sub
    Friend Function GetSeventhOption() As Opzione.opzione
        Return R2c
    End Function
    Private Sub SetSeventhOption(ByVal value As Opzione.opzione)
        R2c = value
    End Sub
    Friend Function GetEighthOption() As Opzione.opzione
        Return R3c
    End Function
    Private Sub SetEighthOption(ByVal value As Opzione.opzione)
        R3c = value
    End Sub
    Friend Function GetFourthTextBox() As BoxN.BoxN
        ' Cls_c1 is the fourth box; its siblings Cls_c2 and Cls_c3 are sixth and fifth.
        Return Cls_c1
    End Function
    Private Sub SetFourthTextBox(ByVal value As BoxN.BoxN)
        Cls_c1 = value
    End Sub
    Friend Function GetSixthTextBox() As BoxN.BoxN
        Return Cls_c2
    End Function
    Private Sub SetSixthTextBox(ByVal value As BoxN.BoxN)
        Cls_c2 = value
    End Sub
    Friend Function GetFifthTextBox() As BoxN.BoxN
        Return Cls_c3
    End Function
    Private Sub SetFifthTextBox(ByVal value As BoxN.BoxN)
        Cls_c3 = value
    End Sub
    Friend Function GetSecondGroupBox() As System.Windows.Forms.GroupBox
        Return gbGettoCompletamento
    End Function
    Private Sub SetSecondGroupBox(ByVal value As System.Windows.Forms.GroupBox)
        gbGettoCompletamento = value
    End Sub
    Friend Function GetEleventhOption() As Opzione.opzione
        ' The Opzione fields follow their own order: Opzione3 is fourth, Opzione2 fifth, Opzione6
        ' sixth, Opzione5 tenth, Opzione0 eleventh and Opzione1 twelfth.
        Return Opzione0
    End Function
    Private Sub SetEleventhOption(ByVal value As Opzione.opzione)
        Opzione0 = value
    End Sub
    Friend Function GetTwelfthOption() As Opzione.opzione
        ' Opzione1, the twelfth option, is the highest ordinal among the option accessors.
        Return Opzione1
    End Function
    Private Sub SetTwelfthOption(ByVal value As Opzione.opzione)
        Opzione1 = value
    End Sub
    Friend Function GetFifthOption() As Opzione.opzione
        Return Opzione2
    End Function
    Private Sub SetFifthOption(ByVal value As Opzione.opzione)
        Opzione2 = value
    End Sub
    Friend Function GetFourthOption() As Opzione.opzione
        Return Opzione3
    End Function
    Private Sub SetFourthOption(ByVal value As Opzione.opzione)
        Opzione3 = value
    End Sub
    Friend Function GetTenthOption() As Opzione.opzione
        Return Opzione5
    End Function
    Private Sub SetTenthOption(ByVal value As Opzione.opzione)
        Opzione5 = value
    End Sub
    Friend Function GetSixthOption() As Opzione.opzione
        Return Opzione6
    End Function
    Private Sub SetSixthOption(ByVal value As Opzione.opzione)
        Opzione6 = value
    End Sub
    Friend Function GetThirdGroupBox() As System.Windows.Forms.GroupBox
        Return gbStrato
    End Function
    Private Sub SetThirdGroupBox(ByVal value As System.Windows.Forms.GroupBox)
        gbStrato = value
    End Sub
    Friend Function GetThirdTextBox() As BoxN.BoxN
        ' SpessoreLastra is the third text box; CaricoStratoQualsiasi, further down, is the
        ' eighth.
        Return SpessoreLastra
    End Function
    Private Sub SetThirdTextBox(ByVal value As BoxN.BoxN)
        SpessoreLastra = value
    End Sub
    Friend Function GetBoxSlabUnitWeight() As BoxN.BoxN
        ' This box and SpessoreIntercapedine below use descriptive accessor names instead of
        ' ordinals.
        Return PesoUnitarioLastra
    End Function
    Private Sub SetBoxSlabUnitWeight(ByVal value As BoxN.BoxN)
        PesoUnitarioLastra = value
    End Sub
    Friend Function GetBoxCavitySpacing() As BoxN.BoxN
        Return SpessoreIntercapedine
    End Function
    Private Sub SetBoxCavitySpacing(ByVal value As BoxN.BoxN)
        SpessoreIntercapedine = value
    End Sub
    Friend Function GetGroupElement() As System.Windows.Forms.GroupBox
        ' gbElemento, gbIntercapedine and gbSecondoElemento each have a named accessor rather than
        ' a numbered one.
        Return gbElemento
    End Function
    Private Sub SetGroupElement(ByVal value As System.Windows.Forms.GroupBox)
        gbElemento = value
    End Sub
    Friend Function GetGroupCavity() As System.Windows.Forms.GroupBox
        Return gbIntercapedine
    End Function
    Private Sub SetGroupCavity(ByVal value As System.Windows.Forms.GroupBox)
        gbIntercapedine = value
    End Sub
    Friend Function GetGroupSecondElement() As System.Windows.Forms.GroupBox
        Return gbSecondoElemento
    End Function
    Private Sub SetGroupSecondElement(ByVal value As System.Windows.Forms.GroupBox)
        gbSecondoElemento = value
    End Sub
    Friend Function GetEighthTextBox() As BoxN.BoxN
        ' CaricoStratoQualsiasi completes the numbered text-box set as the eighth.
        Return CaricoStratoQualsiasi
    End Function
    Private Sub SetEighthTextBox(ByVal value As BoxN.BoxN)
        CaricoStratoQualsiasi = value
    End Sub
    Friend Function GetMainTabControl() As System.Windows.Forms.TabControl
        Return Schede_Riempimenti
    End Function
    Private Sub SetMainTabControl(ByVal value As System.Windows.Forms.TabControl)
        Schede_Riempimenti = value
    End Sub
    Friend Function GetSecondTabPage() As System.Windows.Forms.TabPage
        ' The tab pages map as follows: GetFirstTabPage returns tabPage2, GetSecondTabPage
        ' tabPage1, GetThirdTabPage TabPage4 and GetFourthTabPage tabPage3.
        Return tabPage1
    End Function
    Private Sub SetSecondTabPage(ByVal value As System.Windows.Forms.TabPage)
        tabPage1 = value
    End Sub
    Friend Function GetFirstTabPage() As System.Windows.Forms.TabPage
        Return tabPage2
    End Function
    Private Sub SetFirstTabPage(ByVal value As System.Windows.Forms.TabPage)
        tabPage2 = value
    End Sub
    Friend Function GetFourthTabPage() As System.Windows.Forms.TabPage
        Return tabPage3
    End Function
    Private Sub SetFourthTabPage(ByVal value As System.Windows.Forms.TabPage)
        tabPage3 = value
    End Sub
    Friend Function GetThirdTabPage() As System.Windows.Forms.TabPage
        Return TabPage4
    End Function
    Private Sub SetThirdTabPage(ByVal value As System.Windows.Forms.TabPage)
        TabPage4 = value
    End Sub
    Friend Function GetTabPageFour() As System.Windows.Forms.TabPage
        ' This returns tabPage0, not TabPage4, so the word four in this name does not pick the
        ' page whose field ends in 4.
        Return tabPage0
    End Function
    Private Sub SetTabPageFour(ByVal value As System.Windows.Forms.TabPage)
        tabPage0 = value
    End Sub
    Friend Function GetGroupTotalLoad() As System.Windows.Forms.GroupBox
        ' This group box and CaricoTotale below are exposed through named accessors.
        Return gbCaricoTotale
    End Function
    Private Sub SetGroupTotalLoad(ByVal value As System.Windows.Forms.GroupBox)
        gbCaricoTotale = value
    End Sub
    Friend Function GetBoxTotalLoad() As BoxN.BoxN
        Return CaricoTotale
    End Function
    Private Sub SetBoxTotalLoad(ByVal value As BoxN.BoxN)
        CaricoTotale = value
    End Sub
    Friend Function GetRadioOldOne() As Opzione.opzione
        ' R1_OLD, R2_OLD and R3_OLD have accessors numbered in field order, unlike the
        ' current-rules options above.
        Return R1_OLD
    End Function
    Private Sub SetRadioOldOne(ByVal value As Opzione.opzione)
        R1_OLD = value
    End Sub
    Friend Function GetRadioOldTwo() As Opzione.opzione
        Return R2_OLD
    End Function
    Private Sub SetRadioOldTwo(ByVal value As Opzione.opzione)
        R2_OLD = value
    End Sub
    Friend Function GetRadioOldThree() As Opzione.opzione
        Return R3_OLD
    End Function
    Private Sub SetRadioOldThree(ByVal value As Opzione.opzione)
        R3_OLD = value
    End Sub
    Friend Function GetBoxCls1Old() As BoxN.BoxN
        ' cls1_old to cls3_old also keep field order in their accessor names.
        Return cls1_old
    End Function
    Private Sub SetBoxCls1Old(ByVal value As BoxN.BoxN)
        cls1_old = value
    End Sub
    Friend Function GetBoxCls2Old() As BoxN.BoxN
        Return cls2_old
    End Function
    Private Sub SetBoxCls2Old(ByVal value As BoxN.BoxN)
        cls2_old = value
    End Sub
    Friend Function GetBoxCls3Old() As BoxN.BoxN
        Return cls3_old
    End Function
    Private Sub SetBoxCls3Old(ByVal value As BoxN.BoxN)
        cls3_old = value
    End Sub

    ' Terza delle tre scelte che OnFormLoad imposta per le vecchie norme (GetThirdOption)
    Friend Function C3() As Opzione.opzione
        ' This reads R3 at call time, just as GetThirdOption does, so after SetThirdOption runs
        ' both return the new control.
        Return R3
    End Function
End Class
