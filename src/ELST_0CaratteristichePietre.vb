''' <summary>
''' Dialog form that turns a choice among seven option controls into two numbers. Sigma and Tau each
''' work out which option is checked and return the matching S or T control value, or the value of
''' cdSigma or cdTau for the seventh option. The OK button only closes the form, and the two
''' properties are read afterwards.
''' </summary>
Public NotInheritable Class ELST_0CaratteristichePietre
    Public ReadOnly Property Sigma() As Double
        Get
            Dim Ris As Double
            ' CInt(True) is -1 in Visual Basic, so each negated term adds its option number when
            ' that option is checked. With only Opzione3 checked the sum is -3 * -1 = 3, which
            ' selects S3. Several checked options add their numbers together.
            Select Case -1 * CInt(Opzione1.Checked) _
                       - 2 * CInt(Opzione2.Checked) _
                       - 3 * CInt(Opzione3.Checked) _
                       - 4 * CInt(Opzione4.Checked) _
                       - 5 * CInt(Opzione5.Checked) _
                       - 6 * CInt(Opzione6.Checked) _
                       - 7 * CInt(Opzione7.Checked)
                Case 1
                    Ris = S1.Value
                Case 2
                    Ris = S2.Value
                Case 3
                    Ris = S3.Value
                Case 4
                    Ris = S4.Value
                Case 5
                    Ris = S5.Value
                Case 6
                    Ris = S6.Value
                ' Reached for Opzione7 (sum 7), when nothing is checked (sum 0), or for any sum
                ' above 7.
                Case Else
                    Ris = cdSigma.Valore
            End Select
            Return Ris
        End Get
    End Property

    Public ReadOnly Property Tau() As Double
        Get
            Dim Ris As Double
            ' This uses the same option index as Sigma, so Tau always follows the same choice.
            Select Case -1 * CInt(Opzione1.Checked) _
                      - 2 * CInt(Opzione2.Checked) _
                      - 3 * CInt(Opzione3.Checked) _
                      - 4 * CInt(Opzione4.Checked) _
                      - 5 * CInt(Opzione5.Checked) _
                      - 6 * CInt(Opzione6.Checked) _
                      - 7 * CInt(Opzione7.Checked)
                Case 1
                    Ris = T1.Value
                Case 2
                    Ris = T2.Value
                Case 3
                    Ris = T3.Value
                Case 4
                    Ris = T4.Value
                Case 5
                    Ris = T5.Value
                Case 6
                    Ris = T6.Value
                Case Else
                    Ris = cdTau.Valore
            End Select
            Return Ris
        End Get
    End Property


    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOK.Click
        ' Closing ends ShowDialog without disposing the form, so Sigma and Tau stay readable
        ' afterwards.
        Me.Close()
    End Sub

    Public Sub New()
        MyBase.New()

        ' Runs before InitializeComponent, so it happens before any control on the form exists.
        Bootstrap.StartupHelper.Initialize()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
