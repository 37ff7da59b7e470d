Partial Public NotInheritable Class CarichiPermanenti_TA
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents so that Handles clauses bind to whatever control
    ''' the field currently holds. Assigning a new control to a field moves those handlers to it.
    ''' The Public fields can be read and replaced by any code that holds the form.
    ''' </summary>
    Public WithEvents LoadGroup7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The group boxes are declared out of numeric order (7, 5, 6, 2, 3, 4). Declaration order has
    ''' no effect on which control a field holds or which Handles clauses bind to it. Only the
    ''' assignments made to the fields decide that.
    ''' </summary>
    Public WithEvents LoadGroup5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' No accessor below returns PartitionLabel1..4, so code outside the form can reach these
    ''' labels only through their Public fields.
    ''' </summary>
    Public WithEvents PartitionLabel4 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel3 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel2 As System.Windows.Forms.Label
    Public WithEvents PartitionLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' No accessor returns these lblCARICHIPERMANENTI labels either, so the Public fields are the
    ''' only route to them from outside the form.
    ''' </summary>
    Public WithEvents lblCARICHIPERMANENTI5_3 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_0 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI8 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_2 As System.Windows.Forms.Label
    Public WithEvents lblCARICHIPERMANENTI5_1 As System.Windows.Forms.Label
    Public WithEvents LoadGroup6 As System.Windows.Forms.GroupBox
    Public WithEvents LoadGroup2 As System.Windows.Forms.GroupBox
    Public WithEvents LoadGroup3 As System.Windows.Forms.GroupBox
    Public WithEvents lblMassetto0 As System.Windows.Forms.Label
    Public WithEvents LoadGroup4 As System.Windows.Forms.GroupBox
    Public WithEvents fraRIPARTITI As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These numeric boxes and the tab pages below are Friend rather than Public, so only code in
    ''' this assembly can reach them.
    ''' </summary>
    Friend WithEvents Load1Box As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Each of Load1Box..Load8Box has a matching GetLoadNBox accessor. Load8Box also has two more,
    ''' txtF and GetPercentBox, so three functions hand out the same control.
    ''' </summary>
    Friend WithEvents Load2Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load3Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load4Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load5Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load6Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load7Box As BoxNumerico.BoxNumerico
    Friend WithEvents Load8Box As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' TabA and TabB are Friend, but GetTabA and GetTabB return them from Public functions. Code in
    ''' another assembly that holds the form can still get these pages that way.
    ''' </summary>
    Friend WithEvents TabA As System.Windows.Forms.TabPage
    Friend WithEvents TabB As System.Windows.Forms.TabPage
    ''' <summary>
    ''' SchedeSovraccarichi is Public and is also returned by GetMainTabControl. Both routes yield
    ''' the same object, because a WithEvents field must be of a class type.
    ''' </summary>
    Public WithEvents SchedeSovraccarichi As System.Windows.Forms.TabControl
    ''' <summary>
    ''' OpA2 is declared before OpA1. The accessors GetOptionA1 and GetOptionA2 go by the digit in
    ''' the field name, not by this order.
    ''' </summary>
    Public WithEvents OpA2 As Opzione.opzione
    Public WithEvents OpA1 As Opzione.opzione
    ''' <summary>
    ''' The GetNumericN accessors number the numeric boxes in the order they are declared in this
    ''' class. For example, Altezzaslm is GetNumeric1 and Inclinazione is GetNumeric2.
    ''' </summary>
    Public WithEvents Altezzaslm As BoxNumerico.BoxNumerico
    Public WithEvents Inclinazione As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The GetChoiceN accessors start at 3 with OpB1, then follow the declaration order of the B,
    ''' C, D and E options. For example, OpB9 is GetChoice11 and OpC1 is GetChoice12.
    ''' </summary>
    Public WithEvents OpB1 As Opzione.opzione
    Public WithEvents OpB2 As Opzione.opzione
    Public WithEvents OpB3 As Opzione.opzione
    Public WithEvents OpB4 As Opzione.opzione
    Public WithEvents OpB5 As Opzione.opzione
    Public WithEvents OpB6 As Opzione.opzione
    Public WithEvents OpB7 As Opzione.opzione
    Public WithEvents OpB8 As Opzione.opzione
    Public WithEvents OpB9 As Opzione.opzione
    Public WithEvents cdManto As BoxNumerico.BoxNumerico
    Public WithEvents OpC1 As Opzione.opzione
    Public WithEvents OpC2 As Opzione.opzione
    Public WithEvents OpC3 As Opzione.opzione
    Public WithEvents OpC4 As Opzione.opzione
    Public WithEvents OpC5 As Opzione.opzione
    Public WithEvents cdHMassetto As BoxNumerico.BoxNumerico
    Public WithEvents CaricoMassetto As BoxNumerico.BoxNumerico
    Public WithEvents OpD1 As Opzione.opzione
    Public WithEvents OpD2 As Opzione.opzione
    Public WithEvents OpD3 As Opzione.opzione
    Public WithEvents cdIntonaco1 As BoxNumerico.BoxNumerico
    Public WithEvents CdIntonaco2 As BoxNumerico.BoxNumerico
    Public WithEvents OpD4 As Opzione.opzione
    Public WithEvents OpD5 As Opzione.opzione
    Public WithEvents OpD6 As Opzione.opzione
    Public WithEvents cdIntonaco3 As BoxNumerico.BoxNumerico
    Public WithEvents OpE1 As Opzione.opzione
    Public WithEvents OpE2 As Opzione.opzione
    Public WithEvents Nota_E As System.Windows.Forms.Label
    ''' <summary>
    ''' cdTramezzi2 is declared before cdTramezzi1. Because GetNumeric numbering follows declaration
    ''' order, GetNumeric9 returns cdTramezzi2 and GetNumeric10 returns cdTramezzi1.
    ''' </summary>
    Public WithEvents cdTramezzi2 As BoxNumerico.BoxNumerico
    Public WithEvents cdTramezzi1 As BoxNumerico.BoxNumerico
    Public WithEvents cdTramezzi3 As BoxNumerico.BoxNumerico
    Public WithEvents cdTramezzi4 As BoxNumerico.BoxNumerico
    Public WithEvents cdCaricoTramezzi As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' OpF1 is returned only by GetChoice25. OpF2 and OpF3 are returned by GetOptionF2 and
    ''' GetOptionF3.
    ''' </summary>
    Public WithEvents OpF1 As Opzione.opzione
    Public WithEvents OpF2 As Opzione.opzione
    Public WithEvents OpF3 As Opzione.opzione
    Public WithEvents cdImper As BoxNumerico.BoxNumerico
    Public WithEvents OpG1 As Opzione.opzione
    Public WithEvents OpG2 As Opzione.opzione
    Public WithEvents OpG3 As Opzione.opzione
    ''' <summary>
    ''' OpG7 and OpG8 sit between OpG3 and OpG4, and OpG16..OpG13 are declared in reverse. Each
    ''' GetOptionGN accessor still returns the field whose name carries N, one accessor for each of
    ''' the seventeen G options.
    ''' </summary>
    Public WithEvents OpG7 As Opzione.opzione
    Public WithEvents OpG8 As Opzione.opzione
    Public WithEvents OpG4 As Opzione.opzione
    Public WithEvents OpG5 As Opzione.opzione
    Public WithEvents OpG6 As Opzione.opzione
    Public WithEvents OpG9 As Opzione.opzione
    Public WithEvents OpG10 As Opzione.opzione
    Public WithEvents OpG11 As Opzione.opzione
    Public WithEvents OpG12 As Opzione.opzione
    Public WithEvents OpG16 As Opzione.opzione
    Public WithEvents OpG15 As Opzione.opzione
    Public WithEvents OpG14 As Opzione.opzione
    Public WithEvents OpG13 As Opzione.opzione
    Public WithEvents OpG17 As Opzione.opzione
    ''' <summary>
    ''' cdPavimento is returned by GetFloorLoadBox.
    ''' </summary>
    Public WithEvents cdPavimento As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' NOTA is returned by GetNoteLabel, and Nota_E by GetNotaE.
    ''' </summary>
    Public WithEvents NOTA As System.Windows.Forms.Label
    ''' <summary>
    ''' No accessor returns cmdOK. Because the field is WithEvents, replacing the button through
    ''' this Public field moves any Handles-bound click handler to the new button.
    ''' </summary>
    Public WithEvents cmdOK As System.Windows.Forms.Button
    ''' <summary>
    ''' The distribution labels are declared in the order 8, 5, 6, 1, 4, 3, 7, 2. The constructor
    ''' pairs each one with a ValueLabel by the digit in its name, so this order does not matter.
    ''' </summary>
    Public WithEvents DistributionLabel8 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel5 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel6 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel1 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel4 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel3 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel7 As System.Windows.Forms.Label
    Public WithEvents DistributionLabel2 As System.Windows.Forms.Label

    ''' <summary>
    ''' This holds 0 until something assigns it, so any code that reads it before then gets zero.
    ''' </summary>
    Dim _totalLoad As Double

    ''' <summary>
    ''' Every control field stays Nothing until it is assigned, so no code in the constructor should
    ''' touch a control before InitializeComponent returns.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' ValueLabel1..8 are the labels of Load1Box..Load8Box, created as DistributionLabel1..8.
        ValueLabel1 = DistributionLabel1 : ValueLabel2 = DistributionLabel2 : ValueLabel3 = DistributionLabel3 : ValueLabel4 = DistributionLabel4
        ' These copies must follow InitializeComponent; before that call the DistributionLabel
        ' fields hold Nothing. Each ValueLabelN receives the reference held at this moment.
        ' Assigning a different label to a DistributionLabel field later does not change what was
        ' copied here.
        ValueLabel5 = DistributionLabel5 : ValueLabel6 = DistributionLabel6 : ValueLabel7 = DistributionLabel7 : ValueLabel8 = DistributionLabel8

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and other managed objects
        ' must not be touched then. So the component container is released only on an explicit
        ' Dispose. It can also be Nothing if no component was ever added to it.
        If disposing AndAlso components IsNot Nothing Then
            ' The container disposes the components that were added to it. That is why this call
            ' belongs only on the explicit path.
            components.Dispose()
        End If
        ' The base call runs on both paths. Skipping it would leave the window handle and child
        ' controls unreleased.
        MyBase.Dispose(disposing)
    End Sub


    ' Accessors of the designer and of the windows that open this dialog, for the controls declared above.
    Public Function GetLoad1Box() As BoxNumerico.BoxNumerico
        ' Each accessor reads its field at the moment it is called. If a Public field is later
        ' given a new control, the accessor returns the new one, while any reference a caller
        ' obtained earlier still points at the old control. Load1Box is Friend, so this Public
        ' function is how code outside the assembly reaches it.
        Return Load1Box
    End Function
    Public Function GetLoad2Box() As BoxNumerico.BoxNumerico
        Return Load2Box
    End Function
    Public Function GetLoad3Box() As BoxNumerico.BoxNumerico
        Return Load3Box
    End Function
    Public Function GetLoad4Box() As BoxNumerico.BoxNumerico
        Return Load4Box
    End Function
    Public Function GetLoad5Box() As BoxNumerico.BoxNumerico
        Return Load5Box
    End Function
    Public Function GetLoad6Box() As BoxNumerico.BoxNumerico
        Return Load6Box
    End Function
    Public Function GetLoad7Box() As BoxNumerico.BoxNumerico
        Return Load7Box
    End Function
    Public Function GetLoad8Box() As BoxNumerico.BoxNumerico
        Return Load8Box
    End Function
    ''' <summary>
    ''' GetFloorLoadBox returns cdPavimento.
    ''' </summary>
    Public Function GetFloorLoadBox() As BoxNumerico.BoxNumerico
        Return cdPavimento
    End Function
    ''' <summary>
    ''' GetOptionG1..GetOptionG17 each return the G option whose name carries the same number,
    ''' regardless of the shuffled declaration order above.
    ''' </summary>
    Public Function GetOptionG1() As Opzione.opzione
        Return OpG1
    End Function
    Public Function GetOptionG2() As Opzione.opzione
        Return OpG2
    End Function
    Public Function GetOptionG3() As Opzione.opzione
        Return OpG3
    End Function
    Public Function GetOptionG4() As Opzione.opzione
        Return OpG4
    End Function
    Public Function GetOptionG5() As Opzione.opzione
        Return OpG5
    End Function
    Public Function GetOptionG6() As Opzione.opzione
        Return OpG6
    End Function
    Public Function GetOptionG7() As Opzione.opzione
        Return OpG7
    End Function
    Public Function GetOptionG8() As Opzione.opzione
        Return OpG8
    End Function
    Public Function GetOptionG9() As Opzione.opzione
        Return OpG9
    End Function
    Public Function GetOptionG10() As Opzione.opzione
        Return OpG10
    End Function
    Public Function GetOptionG11() As Opzione.opzione
        Return OpG11
    End Function
    Public Function GetOptionG12() As Opzione.opzione
        Return OpG12
    End Function
    Public Function GetOptionG13() As Opzione.opzione
        Return OpG13
    End Function
    Public Function GetOptionG14() As Opzione.opzione
        Return OpG14
    End Function
    Public Function GetOptionG15() As Opzione.opzione
        Return OpG15
    End Function
    Public Function GetOptionG16() As Opzione.opzione
        Return OpG16
    End Function
    Public Function GetOptionG17() As Opzione.opzione
        Return OpG17
    End Function
    ''' <summary>
    ''' The A accessors appear in the same order as the fields, A2 before A1, and each returns the
    ''' field with its own digit.
    ''' </summary>
    Public Function GetOptionA2() As Opzione.opzione
        Return OpA2
    End Function
    Public Function GetOptionA1() As Opzione.opzione
        Return OpA1
    End Function
    ''' <summary>
    ''' GetNumeric1 and GetNumeric2 return the first two numeric boxes in declaration order,
    ''' Altezzaslm and Inclinazione.
    ''' </summary>
    Public Function GetNumeric1() As BoxNumerico.BoxNumerico
        Return Altezzaslm
    End Function
    Public Function GetNumeric2() As BoxNumerico.BoxNumerico
        Return Inclinazione
    End Function
    ''' <summary>
    ''' GetChoice3 returns OpB1, and each following GetChoice number moves to the next option in
    ''' declaration order.
    ''' </summary>
    Public Function GetChoice3() As Opzione.opzione
        Return OpB1
    End Function
    Public Function GetChoice4() As Opzione.opzione
        Return OpB2
    End Function
    Public Function GetChoice5() As Opzione.opzione
        Return OpB3
    End Function
    Public Function GetChoice6() As Opzione.opzione
        Return OpB4
    End Function
    Public Function GetChoice7() As Opzione.opzione
        Return OpB5
    End Function
    Public Function GetChoice8() As Opzione.opzione
        Return OpB6
    End Function
    Public Function GetChoice9() As Opzione.opzione
        Return OpB7
    End Function
    Public Function GetChoice10() As Opzione.opzione
        Return OpB8
    End Function
    Public Function GetChoice11() As Opzione.opzione
        Return OpB9
    End Function
    Public Function GetNumeric3() As BoxNumerico.BoxNumerico
        Return cdManto
    End Function
    ''' <summary>
    ''' GetChoice12 returns OpC1, continuing the count after OpB9 at GetChoice11.
    ''' </summary>
    Public Function GetChoice12() As Opzione.opzione
        Return OpC1
    End Function
    Public Function GetChoice13() As Opzione.opzione
        Return OpC2
    End Function
    Public Function GetChoice14() As Opzione.opzione
        Return OpC3
    End Function
    Public Function GetChoice15() As Opzione.opzione
        Return OpC4
    End Function
    Public Function GetChoice16() As Opzione.opzione
        Return OpC5
    End Function
    Public Function GetNumeric4() As BoxNumerico.BoxNumerico
        Return cdHMassetto
    End Function
    Public Function GetNumeric5() As BoxNumerico.BoxNumerico
        Return CaricoMassetto
    End Function
    ''' <summary>
    ''' GetChoice17 returns OpD1. The D options run to OpD6 at GetChoice22.
    ''' </summary>
    Public Function GetChoice17() As Opzione.opzione
        Return OpD1
    End Function
    Public Function GetChoice18() As Opzione.opzione
        Return OpD2
    End Function
    Public Function GetChoice19() As Opzione.opzione
        Return OpD3
    End Function
    Public Function GetChoice20() As Opzione.opzione
        Return OpD4
    End Function
    Public Function GetChoice21() As Opzione.opzione
        Return OpD5
    End Function
    Public Function GetChoice22() As Opzione.opzione
        Return OpD6
    End Function
    Public Function GetNumeric6() As BoxNumerico.BoxNumerico
        Return cdIntonaco1
    End Function
    Public Function GetNumeric7() As BoxNumerico.BoxNumerico
        Return CdIntonaco2
    End Function
    Public Function GetNumeric8() As BoxNumerico.BoxNumerico
        Return cdIntonaco3
    End Function
    ''' <summary>
    ''' GetChoice23 and GetChoice24 return OpE1 and OpE2.
    ''' </summary>
    Public Function GetChoice23() As Opzione.opzione
        Return OpE1
    End Function
    Public Function GetChoice24() As Opzione.opzione
        Return OpE2
    End Function
    Public Function GetNotaE() As System.Windows.Forms.Label
        Return Nota_E
    End Function
    ''' <summary>
    ''' GetNumeric10 comes before GetNumeric9 here, and it returns cdTramezzi1 because cdTramezzi1
    ''' is the tenth numeric box declared.
    ''' </summary>
    Public Function GetNumeric10() As BoxNumerico.BoxNumerico
        Return cdTramezzi1
    End Function
    Public Function GetNumeric9() As BoxNumerico.BoxNumerico
        Return cdTramezzi2
    End Function
    Public Function GetNumeric11() As BoxNumerico.BoxNumerico
        Return cdTramezzi3
    End Function
    Public Function GetNumeric12() As BoxNumerico.BoxNumerico
        Return cdTramezzi4
    End Function
    ''' <summary>
    ''' GetNumeric13 returns cdCaricoTramezzi, the last numeric box counted in declaration order.
    ''' </summary>
    Public Function GetNumeric13() As BoxNumerico.BoxNumerico
        Return cdCaricoTramezzi
    End Function
    Public Function GetOptionF2() As Opzione.opzione
        Return OpF2
    End Function
    Public Function GetOptionF3() As Opzione.opzione
        Return OpF3
    End Function
    Public Function GetCdImper() As BoxNumerico.BoxNumerico
        Return cdImper
    End Function
    ''' <summary>
    ''' GetMainTabControl gives outside code the same TabControl already reachable through the
    ''' Public SchedeSovraccarichi field.
    ''' </summary>
    Public Function GetMainTabControl() As System.Windows.Forms.TabControl
        Return SchedeSovraccarichi
    End Function
    Public Function GetTabA() As System.Windows.Forms.TabPage
        Return TabA
    End Function
    Public Function GetTabB() As System.Windows.Forms.TabPage
        Return TabB
    End Function
    ''' <summary>
    ''' GetFirstTab through GetFifthTab return tabC through tabG in letter order. TabA and TabB are
    ''' therefore reached only through GetTabA and GetTabB.
    ''' </summary>
    Public Function GetFirstTab() As System.Windows.Forms.TabPage
        Return tabC
    End Function
    Public Function GetSecondTab() As System.Windows.Forms.TabPage
        Return tabD
    End Function
    Public Function GetThirdTab() As System.Windows.Forms.TabPage
        Return tabE
    End Function
    Public Function GetFourthTab() As System.Windows.Forms.TabPage
        Return tabF
    End Function
    Public Function GetFifthTab() As System.Windows.Forms.TabPage
        Return tabG
    End Function
    ''' <summary>
    ''' GetNoteLabel returns NOTA, a different label from the Nota_E returned by GetNotaE.
    ''' </summary>
    Public Function GetNoteLabel() As System.Windows.Forms.Label
        Return NOTA
    End Function
    ' Choice25 is the first option of group F (OptionF1).
    Public Function GetChoice25() As Opzione.opzione
        Return OpF1
    End Function
    ' The box that the windows preset (100) and carico adds: Load8Box.
    Public Function txtF() As BoxNumerico.BoxNumerico
        ' txtF, GetPercentBox and GetLoad8Box all return the same Load8Box field. A value set
        ' through any of them is seen by the others, since they share one control object.
        Return Load8Box
    End Function
    ''' <summary>
    ''' GetPercentBox is the third accessor for Load8Box. Replacing Load8Box changes what all three
    ''' return from then on.
    ''' </summary>
    Public Function GetPercentBox() As BoxNumerico.BoxNumerico
        Return Load8Box
    End Function

End Class
