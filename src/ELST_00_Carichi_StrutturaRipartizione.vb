''' <summary>
''' Windows form that keeps a thickness in centimetres and a specific weight in kN/mc for each of
''' five distribution-layer options, and gives the resulting load and a text description. Checking
''' an option makes ImpostaDefault load that option's stored values into Spessore and Peso. When
''' focus leaves one of the listed controls, Salva writes the edited values back, so each option
''' keeps its own values between switches. Carico and the description read the inputs directly.
''' </summary>
Public NotInheritable Class ELST_00_Carichi_StrutturaRipartizione


    ''' <summary>
    ''' Each option stores its values here, but natural plasterboard stores only a thickness, since
    ''' ImpostaDefault fixes its weight at 25.
    ''' </summary>
    Private PesoCartongessoLinoleum, SpessoreCartongessoNaturale As Double
    Private SpessoreCartongessoLinoleum As Double
    Private PesoParquet, SpessoreParquet As Double
    Private PesoCeramica, SpessoreCeramica As Double
    Private PesoCartongestoRicerca, SpessoreCartongessoCasa As Double

    Public Sub New()

        ' Chiamata richiesta da Progettazione maschera Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata InitializeComponent().
        PesoCartongessoLinoleum = 8
        PesoParquet = 20
        PesoCeramica = 78.5
    End Sub
    ''' <summary>
    ''' Thickness in cm divided by 100 gives metres, and metres times kN/mc gives kN per square
    ''' metre. For example, 1.5 cm of parquet at 20 gives 0.015 * 20 = 0.3.
    ''' </summary>
    Public ReadOnly Property Carico() As Double
        Get
            If Opzione4.Checked Then
                ' Opzione4 divides by 100 as well: 2 cm at 78.5 kN/mc gives 1.57.
                Carico = Me.Spessore.Valore / 100 * Peso.Valore
            Else
                Carico = Me.Spessore.Valore / 100 * Peso.Valore
            End If
        End Get
    End Property

    Public ReadOnly Property CaratteristicheStrutturaRipartizione() As String
        Get
            CaratteristicheStrutturaRipartizione = "Struttura di ripartizione: " & vbCrLf
            If Opzione1.Checked Then
                CaratteristicheStrutturaRipartizione += "Cartongesso naturale" & vbCrLf
            End If
            If Opzione2.Checked Then
                CaratteristicheStrutturaRipartizione += "Linoleum su cartongesso" & vbCrLf
            End If
            If Opzione3.Checked Then
                CaratteristicheStrutturaRipartizione += "Parquet su cartongesso" & vbCrLf
            End If
            If Opzione4.Checked Then
                CaratteristicheStrutturaRipartizione += "Pavimento ceramica" & vbCrLf
            End If
            If Opzione5.Checked Then
                CaratteristicheStrutturaRipartizione += "Cartongesso in casa e" & vbCrLf
                CaratteristicheStrutturaRipartizione += "cartongesso in ricerca CNR" & vbCrLf
            End If
            ' With the label text set by ImpostaDefault, character 10 is the opening parenthesis
            ' after the line break. It pairs with the closing parenthesis at the end of the next
            ' line.
            CaratteristicheStrutturaRipartizione += "Spessore =   " & Me.Spessore.Valore.ToString("#0.00") & " cm" & vbCrLf & Label21.Text.Substring(10, 1)
            CaratteristicheStrutturaRipartizione += "Peso specifico = " & ChrW(947) & " = " & Me.Peso.Valore.ToString("#0.00") & " kN/mc)" & vbCrLf
        End Get
    End Property

 
    Private Sub FORM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Global.Printing.ReportPrinter.CenterTitle(Me, 5.8)
    End Sub

    ''' <summary>
    ''' The sender is not tested for being checked, so the event raised when an option is cleared
    ''' also loads that option's values. Whichever event runs last decides what the inputs show.
    ''' </summary>
    Private Sub ImpostaDefault(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opzione1.CheckedChanged, Opzione2.CheckedChanged, Opzione3.CheckedChanged, Opzione4.CheckedChanged, Opzione5.CheckedChanged
        Select Case CType(sender, Opzione.opzione).Name
            Case Is = "Opzione1"
                Label21.Text = "SPESSORE" & vbCrLf & "(cm)"
                ' Natural plasterboard uses the fixed weight set below, so Peso is locked and
                ' coloured differently from the editable options.
                Peso.ReadOnly = True


                Peso.BackColor = Color.LightGoldenrodYellow
                Spessore.Valore = SpessoreCartongessoNaturale
                Peso.Valore = 25

            Case Is = "Opzione2"
                Label21.Text = "SPESSORE" & vbCrLf & "(cm)"
                Peso.ReadOnly = False

                Peso.BackColor = Color.LightSkyBlue
                Spessore.Valore = SpessoreCartongessoLinoleum
                Peso.Valore = PesoCartongessoLinoleum

            Case Is = "Opzione3"
                Label21.Text = "SPESSORE" & vbCrLf & "(cm)"
                Peso.ReadOnly = False

                Peso.BackColor = Color.LightSkyBlue
                Spessore.Valore = SpessoreParquet
                Peso.Valore = PesoParquet

            Case Is = "Opzione4"
                Label21.Text = "SPESSORE" & vbCrLf & "(cm)"
                Peso.ReadOnly = False

                Peso.BackColor = Color.LightSkyBlue
                Spessore.Valore = SpessoreCeramica
                Peso.Valore = PesoCeramica

            Case Is = "Opzione5"
                Label21.Text = "SPESSORE" & vbCrLf & "(cm)"
                Peso.ReadOnly = False

                Peso.BackColor = Color.LightSkyBlue
                Spessore.Valore = SpessoreCartongessoCasa
                Peso.Valore = PesoCartongestoRicerca

            Case Else
                Label21.Text = "SPESSORE" & vbCrLf & "(cm)"
                Peso.ReadOnly = False

                Peso.BackColor = Color.LightSkyBlue
        End Select


    End Sub

    ''' <summary>
    ''' Values are saved into the fields of whichever option is checked when one of these controls
    ''' loses focus. Returning to that option later restores them.
    ''' </summary>
    Private Sub Salva(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opzione1.Leave, Opzione2.Leave, Opzione4.Leave, Opzione5.Leave, Peso.Leave, Spessore.Leave
        If Opzione1.Checked Then
            SpessoreCartongessoNaturale = Spessore.Valore
        End If
        If Opzione2.Checked Then
            SpessoreCartongessoLinoleum = Spessore.Valore
            PesoCartongessoLinoleum = Peso.Valore
        End If
        If Opzione3.Checked Then
            SpessoreParquet = Spessore.Valore
            PesoParquet = Peso.Valore
        End If
        If Opzione4.Checked Then
            SpessoreCeramica = Spessore.Valore
            PesoCeramica = Peso.Valore
        End If
        If Opzione5.Checked Then
            SpessoreCartongessoCasa = Spessore.Valore
            PesoCartongestoRicerca = Peso.Valore
        End If
    End Sub

    Private Sub ESCI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ESCI.Click
        ' A zero thickness or weight makes the product zero. Answering No keeps the form open for
        ' correction.
        If Spessore.Valore * Peso.Valore = 0 Then
            If Dialogs.MessageDialogs.AskYesNo(14) = System.Windows.Forms.DialogResult.No Then Return
        End If
        ' Close: a dialog shown with ShowDialog keeps its instance and values after Close
        Me.Close()
    End Sub
End Class
