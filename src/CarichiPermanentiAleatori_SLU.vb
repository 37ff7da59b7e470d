''' <summary>
''' Returns one permanent load value, chosen by three option buttons. Option A computes it from four
''' numeric boxes, option B derives it from Qk in steps, and option C takes the value typed into its
''' box. calcola refreshes the A and B value boxes from their inputs, and both carico and the OK
''' button call it first, so callers get values that match the current inputs. The option-change
''' handler shows only the value box and frame that belong to the option that raised the event.
''' </summary>
Public NotInheritable Class CarichiPermanentiAleatori_SLU

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public ReadOnly Property carico() As Double
        Get
            carico = 0
            Call calcola()
            ' If no option is checked, the result stays 0; the C value is returned as entered
            ' because calcola never writes it.
            If CaricoA.Checked Then
                carico = Carico_a.Valore
            ElseIf CaricoB.Checked Then
                carico = Carico_b.Valore
            ElseIf CaricoC.Checked Then
                carico = Carico_c.Valore
            End If
        End Get
    End Property

    ' Option and box that the floor windows preset: the load on the cross beam and its value.
    Public Function GetDefaultOption() As Opzione.opzione
        Return CaricoA
    End Function
    Public Function GetCoefficientBox() As BoxNumerico.BoxNumerico
        Return Carico_a
    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Call calcola()
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()

    End Sub

    Private Sub calcola()
        If CaricoA.Checked = True Then
            ' For example, 2, 3 and 1 over 4 give 1.5 × 6 / 4 = 2.25, rounded to two decimals.
            Carico_a.Valore = Formatting.NumberFormatter.RoundValue(1.5 * cdTramezzi1.Valore * cdTramezzi2.Valore * cdTramezzi3.Valore / cdTramezzi4.Valore, 2, "")
        End If
        If CaricoB.Checked = True Then
            Dim q As Double
            q = Qk.Valore
            ' Steps: 0 gives 0, up to 1 gives 0.5, up to 2 gives 0.8, and anything above 2 gives
            ' 1.2; for example, q = 1.5 gives 0.8.
            If q = 0 Then
                Carico_b.Valore = 0
            ElseIf q <= 1 Then
                Carico_b.Valore = 0.5
            ElseIf q <= 2 Then
                Carico_b.Valore = 0.8
            Else : Carico_b.Valore = 1.2
            End If
        End If
    End Sub

    Private Sub TipoCarico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaricoA.CheckedChanged, CaricoB.CheckedChanged, CaricoC.CheckedChanged
        ' Everything is hidden first so that only the sender's controls end up visible; option C
        ' has no frame to show.
        Carico_a.Visible = False
        Carico_b.Visible = False
        Carico_c.Visible = False
        fraCaricoA.Visible = False
        fraCaricoB.Visible = False

        If sender Is CaricoA Then
            Carico_a.Visible = True
            fraCaricoA.Visible = True
        End If
        If sender Is CaricoB Then
            Carico_b.Visible = True
            fraCaricoB.Visible = True

        End If
        If sender Is CaricoC Then
            Carico_c.Visible = True
        End If
    End Sub
End Class
