Imports BoxNumerico
Imports BoxTesto

Partial Public NotInheritable Class CarichiPermanenti_SLU
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field moves its Handles-bound handlers to the new instance and
    ''' detaches them from the old one. Replacing a control at run time therefore keeps its event
    ''' wiring without extra AddHandler calls.
    ''' </summary>
    Public WithEvents fraSpecificaCarichi_7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These group boxes and this label are Public rather than Friend like the fields below, so
    ''' code in other assemblies can also read and reassign them.
    ''' </summary>
    Public WithEvents fraSpecificaCarichi_6 As System.Windows.Forms.GroupBox
    Public WithEvents fraSpecificaCarichi_2 As System.Windows.Forms.GroupBox
    Public WithEvents fraSpecificaCarichi_3 As System.Windows.Forms.GroupBox
    Public WithEvents lblMassetto0 As System.Windows.Forms.Label
    Public WithEvents fraSpecificaCarichi_4 As System.Windows.Forms.GroupBox
    Public WithEvents fraRIPARTITI As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These fields are Friend, so other code in the same assembly can read and replace the
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Carico_a As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The boxes are declared in the order a, d, e, c, b, f, while the getters and setters run from
    ''' A to F. Declaration order therefore does not tell which accessor a box belongs to.
    ''' </summary>
    Friend WithEvents Carico_d As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_e As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_c As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_b As BoxNumerico.BoxNumerico
    Friend WithEvents Carico_f As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Tab pages are named by a single letter. Inside an event handler whose EventArgs parameter is
    ''' called e, that parameter hides the field e, so the page must be reached there as Me.e.
    ''' </summary>
    Friend WithEvents a As System.Windows.Forms.TabPage
    Friend WithEvents d As System.Windows.Forms.TabPage
    Friend WithEvents e As System.Windows.Forms.TabPage
    Friend WithEvents c As System.Windows.Forms.TabPage
    Friend WithEvents b As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Reached through GetSchedeSovraccarichi and SetSchedeSovraccarichi.
    ''' </summary>
    Friend WithEvents SchedeSovraccarichi As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The B options are the only option group whose accessors carry the option's own number
    ''' (GetOptionB1 to GetOptionB9). From OpC2 on, accessors use one running count shared with the
    ''' numeric boxes.
    ''' </summary>
    Friend WithEvents OpB1 As Opzione.opzione
    Friend WithEvents OpB2 As Opzione.opzione
    Friend WithEvents OpB3 As Opzione.opzione
    Friend WithEvents OpB4 As Opzione.opzione
    Friend WithEvents OpB5 As Opzione.opzione
    Friend WithEvents OpB6 As Opzione.opzione
    Friend WithEvents OpB7 As Opzione.opzione
    Friend WithEvents OpB8 As Opzione.opzione
    Friend WithEvents OpB9 As Opzione.opzione
    ''' <summary>
    ''' cdManto is declared between OpB9 and OpC1, which is the same place GetCdManto and SetCdManto
    ''' take in the accessor sequences.
    ''' </summary>
    Friend WithEvents cdManto As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' OpC1 keeps a lettered accessor, GetOptionC1. The running count starts at the next option, so
    ''' GetOptionValue01 returns OpC2, not OpC1.
    ''' </summary>
    Friend WithEvents OpC1 As Opzione.opzione
    Friend WithEvents OpC2 As Opzione.opzione
    Friend WithEvents OpC3 As Opzione.opzione
    Friend WithEvents OpC4 As Opzione.opzione
    Friend WithEvents OpC5 As Opzione.opzione
    Friend WithEvents OpD1 As Opzione.opzione
    Friend WithEvents OpD2 As Opzione.opzione
    Friend WithEvents OpD3 As Opzione.opzione
    Friend WithEvents OpD4 As Opzione.opzione
    Friend WithEvents OpD5 As Opzione.opzione
    Friend WithEvents OpD6 As Opzione.opzione
    Friend WithEvents OpF1 As Opzione.opzione
    Friend WithEvents OpF2 As Opzione.opzione
    Friend WithEvents OpF3 As Opzione.opzione
    Friend WithEvents OpG1 As Opzione.opzione
    Friend WithEvents OpG2 As Opzione.opzione
    Friend WithEvents OpG3 As Opzione.opzione
    ''' <summary>
    ''' OpG7 and OpG8 are declared right after OpG3 and before OpG4. The running accessor count
    ''' follows this order, so GetOptionValue23 returns OpG7 and GetOptionValue25 returns OpG4.
    ''' </summary>
    Friend WithEvents OpG7 As Opzione.opzione
    Friend WithEvents OpG8 As Opzione.opzione
    Friend WithEvents OpG4 As Opzione.opzione
    Friend WithEvents OpG5 As Opzione.opzione
    Friend WithEvents OpG6 As Opzione.opzione
    Friend WithEvents OpG9 As Opzione.opzione
    Friend WithEvents OpG10 As Opzione.opzione
    Friend WithEvents OpG11 As Opzione.opzione
    Friend WithEvents OpG12 As Opzione.opzione
    ''' <summary>
    ''' OpG16 down to OpG13 are declared in falling order, and GetOptionValue32 to GetOptionValue35
    ''' take them in that same order.
    ''' </summary>
    Friend WithEvents OpG16 As Opzione.opzione
    Friend WithEvents OpG15 As Opzione.opzione
    Friend WithEvents OpG14 As Opzione.opzione
    Friend WithEvents OpG13 As Opzione.opzione
    Friend WithEvents OpG17 As Opzione.opzione
    ''' <summary>
    ''' Read through GetCaptionLabel and replaced through SetCaptionLabel.
    ''' </summary>
    Friend WithEvents NOTA As System.Windows.Forms.Label
    ''' <summary>
    ''' Read through GetActionButton and replaced through SetActionButton.
    ''' </summary>
    Friend WithEvents ESCI As System.Windows.Forms.Button

#Region "Routine solo per questo modulo"
    ''' <summary>
    ''' As a Double field it starts at 0 for every new instance of the form, independent of any
    ''' other instance.
    ''' </summary>
    Private _sumValue As Double

    ''' <summary>
    ''' InitializeComponent must run before any control field is read. Until then every WithEvents
    ''' field is Nothing.
    ''' </summary>
    Public Sub New()

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()
    End Sub
#End Region

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False this runs from the finalizer, and managed objects must not be
        ' touched then. _components stays Nothing unless something assigns it, so the check also
        ' avoids a NullReferenceException.
        If disposing AndAlso _components IsNot Nothing Then
            ' Disposing the container releases the components it holds. These are not child
            ' controls, so the base Dispose call would not reach them.
            _components.Dispose()
        End If
        ' The base call runs on every path, after the owned components, so the form's handle and
        ' child controls are released even when _components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    ' Accessors of the designer and of RecalculateLoads for the controls declared above. The numbered
    ' options and boxes follow the order of the load groups, the same as in CarichiPermanenti_TA.
    Private Function GetCaricoA() As BoxNumerico.BoxNumerico
        ' Every getter returns what the field holds at the moment of the call, not a value cached
        ' earlier. A reference taken before a setter swaps the control keeps pointing at the old
        ' control.
        Return Carico_a
    End Function
    ''' <summary>
    ''' Returns Carico_b; the Carico accessors map their letter directly to the field suffix, A to
    ''' Carico_a through F to Carico_f.
    ''' </summary>
    Private Function GetCaricoB() As BoxNumerico.BoxNumerico
        Return Carico_b
    End Function
    Private Function GetCaricoC() As BoxNumerico.BoxNumerico
        Return Carico_c
    End Function
    Private Function GetCaricoD() As BoxNumerico.BoxNumerico
        Return Carico_d
    End Function
    Private Function GetCaricoE() As BoxNumerico.BoxNumerico
        Return Carico_e
    End Function
    Private Function GetCaricoF() As BoxNumerico.BoxNumerico
        Return Carico_f
    End Function
    ''' <summary>
    ''' The first of nine option getters whose names carry the number of the field they return, OpB1
    ''' to OpB9.
    ''' </summary>
    Private Function GetOptionB1() As Opzione.opzione
        Return OpB1
    End Function
    Private Function GetOptionB2() As Opzione.opzione
        Return OpB2
    End Function
    Private Function GetOptionB3() As Opzione.opzione
        Return OpB3
    End Function
    Private Function GetOptionB4() As Opzione.opzione
        Return OpB4
    End Function
    Private Function GetOptionB5() As Opzione.opzione
        Return OpB5
    End Function
    Private Function GetOptionB6() As Opzione.opzione
        Return OpB6
    End Function
    Private Function GetOptionB7() As Opzione.opzione
        Return OpB7
    End Function
    Private Function GetOptionB8() As Opzione.opzione
        Return OpB8
    End Function
    Private Function GetOptionB9() As Opzione.opzione
        Return OpB9
    End Function
    ''' <summary>
    ''' Sits between the B and C option accessors, in the same position cdManto has among the
    ''' declarations.
    ''' </summary>
    Private Function GetCdManto() As BoxNumerico.BoxNumerico
        Return cdManto
    End Function
    ''' <summary>
    ''' The last option getter named by letter and number; after this, option and box getters share
    ''' one running count from 01 to 37.
    ''' </summary>
    Private Function GetOptionC1() As Opzione.opzione
        Return OpC1
    End Function
    ''' <summary>
    ''' Numbering check: the count starts here at 01 with OpC2, so OpC3, OpC4 and OpC5 become 02, 03
    ''' and 04.
    ''' </summary>
    Private Function GetOptionValue01() As Opzione.opzione
        Return OpC2
    End Function
    Private Function GetOptionValue02() As Opzione.opzione
        Return OpC3
    End Function
    Private Function GetOptionValue03() As Opzione.opzione
        Return OpC4
    End Function
    Private Function GetOptionValue04() As Opzione.opzione
        Return OpC5
    End Function
    ''' <summary>
    ''' The count is shared between options and boxes: 04 is the option OpC5, 05 and 06 are the
    ''' boxes cdHMassetto and caricoMassetto, and 07 goes back to an option, OpD1.
    ''' </summary>
    Private Function GetBoxValue05() As BoxNumerico.BoxNumerico
        Return cdHMassetto
    End Function
    Private Function GetBoxValue06() As BoxNumerico.BoxNumerico
        Return caricoMassetto
    End Function
    ''' <summary>
    ''' OpD1 to OpD3 take 07 to 09. OpD4 to OpD6 take 12 to 14, because two boxes sit between them.
    ''' </summary>
    Private Function GetOptionValue07() As Opzione.opzione
        Return OpD1
    End Function
    Private Function GetOptionValue08() As Opzione.opzione
        Return OpD2
    End Function
    Private Function GetOptionValue09() As Opzione.opzione
        Return OpD3
    End Function
    ''' <summary>
    ''' 10 and 11 are the boxes cdIntonaco1 and cdIntonaco2, placed between OpD3 and OpD4.
    ''' </summary>
    Private Function GetBoxValue10() As BoxNumerico.BoxNumerico
        Return cdIntonaco1
    End Function
    Private Function GetBoxValue11() As BoxNumerico.BoxNumerico
        Return cdIntonaco2
    End Function
    Private Function GetOptionValue12() As Opzione.opzione
        Return OpD4
    End Function
    Private Function GetOptionValue13() As Opzione.opzione
        Return OpD5
    End Function
    Private Function GetOptionValue14() As Opzione.opzione
        Return OpD6
    End Function
    ''' <summary>
    ''' 15 is cdIntonaco3, the only box between the D options and the F options.
    ''' </summary>
    Private Function GetBoxValue15() As BoxNumerico.BoxNumerico
        Return cdIntonaco3
    End Function
    ''' <summary>
    ''' OpF1 to OpF3 take 16 to 18, followed by the box cdImper at 19.
    ''' </summary>
    Private Function GetOptionValue16() As Opzione.opzione
        Return OpF1
    End Function
    Private Function GetOptionValue17() As Opzione.opzione
        Return OpF2
    End Function
    Private Function GetOptionValue18() As Opzione.opzione
        Return OpF3
    End Function
    Private Function GetBoxValue19() As BoxNumerico.BoxNumerico
        Return cdImper
    End Function
    ''' <summary>
    ''' The G options start at 20 and run to 36, following declaration order rather than the number
    ''' in their names.
    ''' </summary>
    Private Function GetOptionValue20() As Opzione.opzione
        Return OpG1
    End Function
    Private Function GetOptionValue21() As Opzione.opzione
        Return OpG2
    End Function
    Private Function GetOptionValue22() As Opzione.opzione
        Return OpG3
    End Function
    ''' <summary>
    ''' 23 returns OpG7, not OpG4, because OpG7 is declared right after OpG3; OpG4 arrives only at
    ''' 25.
    ''' </summary>
    Private Function GetOptionValue23() As Opzione.opzione
        Return OpG7
    End Function
    Private Function GetOptionValue24() As Opzione.opzione
        Return OpG8
    End Function
    Private Function GetOptionValue25() As Opzione.opzione
        Return OpG4
    End Function
    Private Function GetOptionValue26() As Opzione.opzione
        Return OpG5
    End Function
    Private Function GetOptionValue27() As Opzione.opzione
        Return OpG6
    End Function
    ''' <summary>
    ''' From OpG9 to OpG12 the count and the name line up again in step: 28 to 31.
    ''' </summary>
    Private Function GetOptionValue28() As Opzione.opzione
        Return OpG9
    End Function
    Private Function GetOptionValue29() As Opzione.opzione
        Return OpG10
    End Function
    Private Function GetOptionValue30() As Opzione.opzione
        Return OpG11
    End Function
    Private Function GetOptionValue31() As Opzione.opzione
        Return OpG12
    End Function
    ''' <summary>
    ''' 32 to 35 return OpG16, OpG15, OpG14 and OpG13 in that order, so the count rises while the
    ''' name number falls.
    ''' </summary>
    Private Function GetOptionValue32() As Opzione.opzione
        Return OpG16
    End Function
    Private Function GetOptionValue33() As Opzione.opzione
        Return OpG15
    End Function
    Private Function GetOptionValue34() As Opzione.opzione
        Return OpG14
    End Function
    Private Function GetOptionValue35() As Opzione.opzione
        Return OpG13
    End Function
    ''' <summary>
    ''' 36 returns OpG17, the last option, and 37 returns the box cdPavimento, which closes the
    ''' running count.
    ''' </summary>
    Private Function GetOptionValue36() As Opzione.opzione
        Return OpG17
    End Function
    Private Function GetBoxValue37() As BoxNumerico.BoxNumerico
        Return cdPavimento
    End Function
    ''' <summary>
    ''' Returns the field as it stands; a TabControl replaced through SetSchedeSovraccarichi is what
    ''' later callers receive.
    ''' </summary>
    Private Function GetSchedeSovraccarichi() As System.Windows.Forms.TabControl
        Return SchedeSovraccarichi
    End Function
    ''' <summary>
    ''' Tab page getters follow the letter in their name, GetTabA to a through GetTabE to e, not the
    ''' declaration order a, d, e, c, b.
    ''' </summary>
    Private Function GetTabA() As System.Windows.Forms.TabPage
        Return a
    End Function
    Private Function GetTabB() As System.Windows.Forms.TabPage
        Return b
    End Function
    Private Function GetTabC() As System.Windows.Forms.TabPage
        Return c
    End Function
    Private Function GetTabD() As System.Windows.Forms.TabPage
        Return d
    End Function
    Private Function GetTabE() As System.Windows.Forms.TabPage
        Return e
    End Function
    ''' <summary>
    ''' Returns panel1 typed as Panel, which is reached only through GetContentPanel and
    ''' SetContentPanel among these accessors.
    ''' </summary>
    Private Function GetContentPanel() As System.Windows.Forms.Panel
        Return panel1
    End Function
    Private Function GetCaptionLabel() As System.Windows.Forms.Label
        Return NOTA
    End Function
    Private Function GetActionButton() As System.Windows.Forms.Button
        Return ESCI
    End Function
    ''' <summary>
    ''' Setters change only the field. The control's Parent and the form's Controls collection are
    ''' left as they were, so the new control is not placed on the form and the old one is not
    ''' removed by this call.
    ''' </summary>
    Private Sub SetCaricoA(ByVal controllo As BoxNumerico.BoxNumerico)
        Carico_a = controllo
    End Sub
    Private Sub SetCaricoB(ByVal controllo As BoxNumerico.BoxNumerico)
        Carico_b = controllo
    End Sub
    Private Sub SetCaricoC(ByVal controllo As BoxNumerico.BoxNumerico)
        Carico_c = controllo
    End Sub
    Private Sub SetCaricoD(ByVal controllo As BoxNumerico.BoxNumerico)
        Carico_d = controllo
    End Sub
    Private Sub SetCaricoE(ByVal controllo As BoxNumerico.BoxNumerico)
        Carico_e = controllo
    End Sub
    Private Sub SetCaricoF(ByVal controllo As BoxNumerico.BoxNumerico)
        Carico_f = controllo
    End Sub
    ''' <summary>
    ''' Passing Nothing detaches the Handles-bound handlers from the old option, and the matching
    ''' getter then returns Nothing.
    ''' </summary>
    Private Sub SetOptionB1(ByVal controllo As Opzione.opzione)
        OpB1 = controllo
    End Sub
    Private Sub SetOptionB2(ByVal controllo As Opzione.opzione)
        OpB2 = controllo
    End Sub
    Private Sub SetOptionB3(ByVal controllo As Opzione.opzione)
        OpB3 = controllo
    End Sub
    Private Sub SetOptionB4(ByVal controllo As Opzione.opzione)
        OpB4 = controllo
    End Sub
    Private Sub SetOptionB5(ByVal controllo As Opzione.opzione)
        OpB5 = controllo
    End Sub
    Private Sub SetOptionB6(ByVal controllo As Opzione.opzione)
        OpB6 = controllo
    End Sub
    Private Sub SetOptionB7(ByVal controllo As Opzione.opzione)
        OpB7 = controllo
    End Sub
    Private Sub SetOptionB8(ByVal controllo As Opzione.opzione)
        OpB8 = controllo
    End Sub
    Private Sub SetOptionB9(ByVal controllo As Opzione.opzione)
        OpB9 = controllo
    End Sub
    ''' <summary>
    ''' Paired with GetCdManto; both keep the position between the B and C options.
    ''' </summary>
    Private Sub SetCdManto(ByVal controllo As BoxNumerico.BoxNumerico)
        cdManto = controllo
    End Sub
    Private Sub SetOptionC1(ByVal controllo As Opzione.opzione)
        OpC1 = controllo
    End Sub
    ''' <summary>
    ''' Setters use the same running count as getters, so SetOptionValue01 writes OpC2, and
    ''' GetOptionValue01 reads back the control passed here.
    ''' </summary>
    Private Sub SetOptionValue01(ByVal controllo As Opzione.opzione)
        OpC2 = controllo
    End Sub
    Private Sub SetOptionValue02(ByVal controllo As Opzione.opzione)
        OpC3 = controllo
    End Sub
    Private Sub SetOptionValue03(ByVal controllo As Opzione.opzione)
        OpC4 = controllo
    End Sub
    Private Sub SetOptionValue04(ByVal controllo As Opzione.opzione)
        OpC5 = controllo
    End Sub
    ''' <summary>
    ''' 05 and 06 write the boxes cdHMassetto and caricoMassetto, mirroring GetBoxValue05 and
    ''' GetBoxValue06.
    ''' </summary>
    Private Sub SetBoxValue05(ByVal controllo As BoxNumerico.BoxNumerico)
        cdHMassetto = controllo
    End Sub
    Private Sub SetBoxValue06(ByVal controllo As BoxNumerico.BoxNumerico)
        caricoMassetto = controllo
    End Sub
    Private Sub SetOptionValue07(ByVal controllo As Opzione.opzione)
        OpD1 = controllo
    End Sub
    Private Sub SetOptionValue08(ByVal controllo As Opzione.opzione)
        OpD2 = controllo
    End Sub
    Private Sub SetOptionValue09(ByVal controllo As Opzione.opzione)
        OpD3 = controllo
    End Sub
    Private Sub SetBoxValue10(ByVal controllo As BoxNumerico.BoxNumerico)
        cdIntonaco1 = controllo
    End Sub
    Private Sub SetBoxValue11(ByVal controllo As BoxNumerico.BoxNumerico)
        cdIntonaco2 = controllo
    End Sub
    Private Sub SetOptionValue12(ByVal controllo As Opzione.opzione)
        OpD4 = controllo
    End Sub
    Private Sub SetOptionValue13(ByVal controllo As Opzione.opzione)
        OpD5 = controllo
    End Sub
    Private Sub SetOptionValue14(ByVal controllo As Opzione.opzione)
        OpD6 = controllo
    End Sub
    Private Sub SetBoxValue15(ByVal controllo As BoxNumerico.BoxNumerico)
        cdIntonaco3 = controllo
    End Sub
    Private Sub SetOptionValue16(ByVal controllo As Opzione.opzione)
        OpF1 = controllo
    End Sub
    Private Sub SetOptionValue17(ByVal controllo As Opzione.opzione)
        OpF2 = controllo
    End Sub
    Private Sub SetOptionValue18(ByVal controllo As Opzione.opzione)
        OpF3 = controllo
    End Sub
    Private Sub SetBoxValue19(ByVal controllo As BoxNumerico.BoxNumerico)
        cdImper = controllo
    End Sub
    Private Sub SetOptionValue20(ByVal controllo As Opzione.opzione)
        OpG1 = controllo
    End Sub
    Private Sub SetOptionValue21(ByVal controllo As Opzione.opzione)
        OpG2 = controllo
    End Sub
    Private Sub SetOptionValue22(ByVal controllo As Opzione.opzione)
        OpG3 = controllo
    End Sub
    ''' <summary>
    ''' SetOptionValue23 writes OpG7 and SetOptionValue25 writes OpG4, matching the getters with the
    ''' same count.
    ''' </summary>
    Private Sub SetOptionValue23(ByVal controllo As Opzione.opzione)
        OpG7 = controllo
    End Sub
    Private Sub SetOptionValue24(ByVal controllo As Opzione.opzione)
        OpG8 = controllo
    End Sub
    Private Sub SetOptionValue25(ByVal controllo As Opzione.opzione)
        OpG4 = controllo
    End Sub
    Private Sub SetOptionValue26(ByVal controllo As Opzione.opzione)
        OpG5 = controllo
    End Sub
    Private Sub SetOptionValue27(ByVal controllo As Opzione.opzione)
        OpG6 = controllo
    End Sub
    Private Sub SetOptionValue28(ByVal controllo As Opzione.opzione)
        OpG9 = controllo
    End Sub
    Private Sub SetOptionValue29(ByVal controllo As Opzione.opzione)
        OpG10 = controllo
    End Sub
    Private Sub SetOptionValue30(ByVal controllo As Opzione.opzione)
        OpG11 = controllo
    End Sub
    Private Sub SetOptionValue31(ByVal controllo As Opzione.opzione)
        OpG12 = controllo
    End Sub
    ''' <summary>
    ''' 32 to 35 write OpG16 down to OpG13, the same falling order as their getters.
    ''' </summary>
    Private Sub SetOptionValue32(ByVal controllo As Opzione.opzione)
        OpG16 = controllo
    End Sub
    Private Sub SetOptionValue33(ByVal controllo As Opzione.opzione)
        OpG15 = controllo
    End Sub
    Private Sub SetOptionValue34(ByVal controllo As Opzione.opzione)
        OpG14 = controllo
    End Sub
    Private Sub SetOptionValue35(ByVal controllo As Opzione.opzione)
        OpG13 = controllo
    End Sub
    Private Sub SetOptionValue36(ByVal controllo As Opzione.opzione)
        OpG17 = controllo
    End Sub
    ''' <summary>
    ''' The last step of the count, 37, writes cdPavimento.
    ''' </summary>
    Private Sub SetBoxValue37(ByVal controllo As BoxNumerico.BoxNumerico)
        cdPavimento = controllo
    End Sub
    ''' <summary>
    ''' Only the field is replaced. The tab pages a to e are not moved into the new TabControl, and
    ''' their fields still point at the pages they held before.
    ''' </summary>
    Private Sub SetSchedeSovraccarichi(ByVal controllo As System.Windows.Forms.TabControl)
        SchedeSovraccarichi = controllo
    End Sub
    ''' <summary>
    ''' Replacing a page field does not insert the page into SchedeSovraccarichi; its TabPages
    ''' collection stays unchanged.
    ''' </summary>
    Private Sub SetTabA(ByVal controllo As System.Windows.Forms.TabPage)
        a = controllo
    End Sub
    Private Sub SetTabB(ByVal controllo As System.Windows.Forms.TabPage)
        b = controllo
    End Sub
    Private Sub SetTabC(ByVal controllo As System.Windows.Forms.TabPage)
        c = controllo
    End Sub
    Private Sub SetTabD(ByVal controllo As System.Windows.Forms.TabPage)
        d = controllo
    End Sub
    Private Sub SetTabE(ByVal controllo As System.Windows.Forms.TabPage)
        e = controllo
    End Sub
    ''' <summary>
    ''' Reassigns panel1; any controls on the old panel stay with the old panel.
    ''' </summary>
    Private Sub SetContentPanel(ByVal controllo As System.Windows.Forms.Panel)
        panel1 = controllo
    End Sub
    Private Sub SetCaptionLabel(ByVal controllo As System.Windows.Forms.Label)
        NOTA = controllo
    End Sub
    ''' <summary>
    ''' After this call GetActionButton returns the new button, and Handles-bound click handlers
    ''' fire for it instead of the old one.
    ''' </summary>
    Private Sub SetActionButton(ByVal controllo As System.Windows.Forms.Button)
        ESCI = controllo
    End Sub
End Class
