''' <summary>
''' Dialog where the user picks an accidental load category and, for some categories, a sub-option
''' or a typed value. Each time carico is read, it sums the chosen values into one number. Each
''' change of a main option runs GetOpzione, which clears the other categories' sub-options and
''' highlights or enables the chosen one. OK closes the dialog without disposing it, so the caller
''' reads carico afterwards.
''' </summary>
Public Class CarichiAccidentali
    Inherits System.Windows.Forms.Form
    Private carF As Double
    Public ReadOnly Property carico() As Double
        Get
            ' A checked Boolean converts to -1 in arithmetic, so -200 * Opzione1.Checked gives 200
            ' when checked and 0 when not; with only Opzione2 checked the sum is 300.
            carF = (-200 * Opzione1.Checked) + (-300 * Opzione2.Checked) + _
            (-400 * Opzione3.Checked) + (-500 * Opzione4.Checked) + (-400 * Opzione5.Checked) + (-100 * Opzione6.Checked)
            If Opzione7.Checked = True Then
                ' These sub-values count only while Opzione7 is checked; Opzione17 adds the typed
                ' cdCoperture value through the same -1 sign conversion.
                carF += (-50 * Opzione12.Checked) + (-200 * Opzione13.Checked) + _
                (-300 * Opzione14.Checked) + (-400 * Opzione15.Checked) + (-500 * Opzione16.Checked) + _
                (-1 * cdCoperture.Valore * Opzione17.Checked)
            End If
            If Opzione8.Checked = True Then
                carF += -250 * Opzione10.Checked + (-1 * CdRimesse.Valore * Opzione11.Checked)
            End If
            If Opzione9.Checked Then
                ' The archive value is added as typed, with no checkbox factor.
                carF = carF + cdArchivi.Valore
            End If

            ' The other-loads value is always added, whichever option is chosen.
            carF = carF + cdAltriCarichi.Valore

            carico = carF
        End Get
    End Property
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ' Accessor of the window that opens this dialog (SolaiUNIC_SLU checks the first load option).
    Public Function GetLoadOption1() As Opzione.opzione
        Return Opzione1
    End Function

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' Closing a modal dialog hides it without disposing it, so carico can still be read after
        ' OK (hiding alone left the calling window disabled under Mono).
        Me.Close()
    End Sub

    Private Sub GetOpzione(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    Opzione1.CheckedChanged, Opzione2.CheckedChanged, _
    Opzione3.CheckedChanged, Opzione4.CheckedChanged, _
    Opzione5.CheckedChanged, Opzione6.CheckedChanged, _
    Opzione7.CheckedChanged, Opzione7.CheckedChanged, _
    Opzione8.CheckedChanged, Opzione9.CheckedChanged
        ' Every label and sub-frame is reset first, so only the branch chosen below stays
        ' highlighted or enabled; cleared sub-options and zeroed values keep hidden choices out of
        ' carico.
        Label1.ForeColor = Color.Blue
        Label2.ForeColor = Color.Blue
        Label3.ForeColor = Color.Blue
        Label4.ForeColor = Color.Blue
        Label5.ForeColor = Color.Blue
        Label6.ForeColor = Color.Blue
        FrameCoperture.Enabled = False
        Opzione12.Checked = False
        Opzione13.Checked = False
        Opzione14.Checked = False
        Opzione15.Checked = False
        Opzione16.Checked = False
        Opzione17.Checked = False
        cdCoperture.Valore = 0
        FrameRimesse.Enabled = False
        Opzione10.Checked = False
        Opzione11.Checked = False
        CdRimesse.Valore = 0
        cdArchivi.Enabled = False
        Select Case CType(sender, Opzione.opzione).Name
            Case Opzione1.Name
                Label1.ForeColor = Color.Maroon
            Case Opzione2.Name
                Label2.ForeColor = Color.Maroon
            Case Opzione3.Name
                Label3.ForeColor = Color.Maroon
            Case Opzione4.Name
                Label4.ForeColor = Color.Maroon
            Case Opzione5.Name
                Label5.ForeColor = Color.Maroon
            Case Opzione6.Name
                Label6.ForeColor = Color.Maroon
            Case Opzione7.Name
                FrameCoperture.Enabled = True
            Case Opzione8.Name
                FrameRimesse.Enabled = True
            Case Opzione9.Name
                cdArchivi.Enabled = True
        End Select
    End Sub

End Class
