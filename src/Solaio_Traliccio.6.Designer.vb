Partial Public NotInheritable Class Solaio_Traliccio
    Inherits System.Windows.Forms.Form

    ' In alto a sinistra posizione, geometria, materiali, carichi e nota; a destra coefficienti dei
    ' momenti, diametri, visualizzazione e pulsanti; sotto, in (8, 420), la lavagna e i tre pannelli
    ' dei risultati, uno visibile alla volta (ShowSection).
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim d As String = StringTable.StringTable.GetString(324416)
        Me.fraPOSIZIONE = New System.Windows.Forms.GroupBox()
        Me.Posizione1 = New Opzione.opzione()
        Me.Posizione2 = New Opzione.opzione()
        Me.fraGEOMETRIA = New System.Windows.Forms.GroupBox()
        Me.sG1 = New System.Windows.Forms.Label()
        Me.Lnetta = New BoxN.BoxN()
        Me.sG2 = New System.Windows.Forms.Label()
        Me.HeightCombo = New System.Windows.Forms.ComboBox()
        Me.sM1 = New System.Windows.Forms.Label()
        Me.ClassCombo = New System.Windows.Forms.ComboBox()
        Me.Opzione1 = New Opzione.opzione()
        Me.Opzione2 = New Opzione.opzione()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GradeCombo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GradeSelector = New System.Windows.Forms.ComboBox()
        Me.fraCARICHI = New System.Windows.Forms.GroupBox()
        Me.LoadLabel1 = New System.Windows.Forms.Label()
        Me.CR1 = New BoxN.BoxN()
        Me.sCR2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CR2 = New BoxN.BoxN()
        Me.LoadLabel3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CR3 = New BoxN.BoxN()
        Me.Nota = New System.Windows.Forms.Label()
        Me.fraCOEFFICENTI = New System.Windows.Forms.GroupBox()
        Me.sIncastroS = New System.Windows.Forms.Label()
        Me.LeftSupportCoeffCombo = New System.Windows.Forms.ComboBox()
        Me.sMezzeria = New System.Windows.Forms.Label()
        Me.MidspanCoeffCombo = New System.Windows.Forms.ComboBox()
        Me.sIncastroD = New System.Windows.Forms.Label()
        Me.RightSupportCoeffCombo = New System.Windows.Forms.ComboBox()
        Me.fraDIAMETRIFERRI = New System.Windows.Forms.GroupBox()
        Me.sDiametro = New System.Windows.Forms.Label()
        Me.sDI1 = New System.Windows.Forms.Label()
        Me.DimensionSelector1 = New System.Windows.Forms.ComboBox()
        Me.SDI2 = New System.Windows.Forms.Label()
        Me.BottomBarSize = New System.Windows.Forms.ComboBox()
        Me.sAggiuntivo = New System.Windows.Forms.Label()
        Me.DimensionSelector3 = New System.Windows.Forms.ComboBox()
        Me.sMonconeCorto = New System.Windows.Forms.Label()
        Me.DimensionSelector4 = New System.Windows.Forms.ComboBox()
        Me.sMonconeLungo = New System.Windows.Forms.Label()
        Me.DimensionSelector5 = New System.Windows.Forms.ComboBox()
        Me.LabelDiametri = New System.Windows.Forms.Label()
        Me.fraVisualizzazione = New System.Windows.Forms.GroupBox()
        Me.Visualizza1 = New Opzione.opzione()
        Me.Visualizza2 = New Opzione.opzione()
        Me.Visualizza3 = New Opzione.opzione()
        Me.Visualizza4 = New Opzione.opzione()
        Me.Visualizza5 = New Opzione.opzione()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.cmdSTAMPA = New System.Windows.Forms.Button()
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.Lavagna = New System.Windows.Forms.PictureBox()
        Me.fraSOLLECITAZIONI = New System.Windows.Forms.GroupBox()
        Me.sS1 = New System.Windows.Forms.Label()
        Me.sS2 = New System.Windows.Forms.Label()
        Me.sS3 = New System.Windows.Forms.Label()
        Me.sS4 = New System.Windows.Forms.Label()
        Me.S1 = New BoxNumerico.BoxNumerico()
        Me.S2 = New BoxNumerico.BoxNumerico()
        Me.S3 = New BoxNumerico.BoxNumerico()
        Me.S4 = New BoxNumerico.BoxNumerico()
        Me.sS5 = New System.Windows.Forms.Label()
        Me.sS6 = New System.Windows.Forms.Label()
        Me.sS7 = New System.Windows.Forms.Label()
        Me.sS8 = New System.Windows.Forms.Label()
        Me.fraTENSIONI = New System.Windows.Forms.GroupBox()
        Me.sT1 = New System.Windows.Forms.Label()
        Me.TcTaglio = New BoxNumerico.BoxNumerico()
        Me.Tataglio = New BoxNumerico.BoxNumerico()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.App1 = New System.Windows.Forms.GroupBox()
        Me.sT2 = New System.Windows.Forms.Label()
        Me.sT3 = New System.Windows.Forms.Label()
        Me.sT4 = New System.Windows.Forms.Label()
        Me.sT5 = New System.Windows.Forms.Label()
        Me.Tcs1 = New BoxNumerico.BoxNumerico()
        Me.Tcs2 = New BoxNumerico.BoxNumerico()
        Me.Tcs3 = New BoxNumerico.BoxNumerico()
        Me.Tcs4 = New BoxNumerico.BoxNumerico()
        Me.Tas1 = New BoxNumerico.BoxNumerico()
        Me.Tas2 = New BoxNumerico.BoxNumerico()
        Me.Tas3 = New BoxNumerico.BoxNumerico()
        Me.Tas4 = New BoxNumerico.BoxNumerico()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sT6 = New System.Windows.Forms.Label()
        Me.sT7 = New System.Windows.Forms.Label()
        Me.sT8 = New System.Windows.Forms.Label()
        Me.sT9 = New System.Windows.Forms.Label()
        Me.Tcd1 = New BoxNumerico.BoxNumerico()
        Me.Tcd2 = New BoxNumerico.BoxNumerico()
        Me.Tcd3 = New BoxNumerico.BoxNumerico()
        Me.Tcd4 = New BoxNumerico.BoxNumerico()
        Me.Tad1 = New BoxNumerico.BoxNumerico()
        Me.Tad2 = New BoxNumerico.BoxNumerico()
        Me.Tad3 = New BoxNumerico.BoxNumerico()
        Me.Tad4 = New BoxNumerico.BoxNumerico()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sT10 = New System.Windows.Forms.Label()
        Me.sT11 = New System.Windows.Forms.Label()
        Me.Tcm1 = New BoxNumerico.BoxNumerico()
        Me.Tcm2 = New BoxNumerico.BoxNumerico()
        Me.Tam1 = New BoxNumerico.BoxNumerico()
        Me.Tam2 = New BoxNumerico.BoxNumerico()
        Me.fraFERRI = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BarLabel1 = New System.Windows.Forms.Label()
        Me.BarLabel2 = New System.Windows.Forms.Label()
        Me.BarLabel3 = New System.Windows.Forms.Label()
        Me.BarLabel4 = New System.Windows.Forms.Label()
        Me.BarLabel5 = New System.Windows.Forms.Label()
        Me.BarLabel6 = New System.Windows.Forms.Label()
        Me.BarLabel7 = New System.Windows.Forms.Label()
        Me.BarLabel8 = New System.Windows.Forms.Label()
        Me.BarLabel9 = New System.Windows.Forms.Label()
        Me.D1 = New BoxNumerico.BoxNumerico()
        Me.D2 = New BoxNumerico.BoxNumerico()
        Me.D3 = New BoxNumerico.BoxNumerico()
        Me.D4 = New BoxNumerico.BoxNumerico()
        Me.D5 = New BoxNumerico.BoxNumerico()
        Me.D6 = New BoxNumerico.BoxNumerico()
        Me.D7 = New BoxNumerico.BoxNumerico()
        Me.L1 = New BoxNumerico.BoxNumerico()
        Me.L2 = New BoxNumerico.BoxNumerico()
        Me.L3 = New BoxNumerico.BoxNumerico()
        Me.L4 = New BoxNumerico.BoxNumerico()
        Me.L5 = New BoxNumerico.BoxNumerico()
        Me.L6 = New BoxNumerico.BoxNumerico()
        Me.L7 = New BoxNumerico.BoxNumerico()
        Me.L8 = New BoxNumerico.BoxNumerico()
        Me.L9 = New BoxNumerico.BoxNumerico()
        Me.SuspendLayout()
        '
        'fraPOSIZIONE
        '
        Metti(Me.fraPOSIZIONE, "fraPOSIZIONE", "Posizione", 8, 4, 300, 44, Me)
        Metti(Me.Posizione1, "Posizione1", "Interpiano", 10, 16, 130, 22, Me.fraPOSIZIONE)
        Metti(Me.Posizione2, "Posizione2", "Copertura", 150, 16, 130, 22, Me.fraPOSIZIONE)
        '
        'fraGEOMETRIA
        '
        Metti(Me.fraGEOMETRIA, "fraGEOMETRIA", "Geometria", 8, 50, 300, 120, Me)
        Metti(Me.sG1, "sG1", "Luce netta (m)", 8, 20, 180, 20, Me.fraGEOMETRIA)
        Metti(Me.Lnetta, "Lnetta", Nothing, 200, 18, 90, 22, Me.fraGEOMETRIA)
        Metti(Me.sG2, "sG2", "Spessore soletta (cm)", 8, 46, 180, 20, Me.fraGEOMETRIA)
        Metti(Me.HeightCombo, "HeightCombo", Nothing, 200, 44, 90, 22, Me.fraGEOMETRIA)
        Me.HeightCombo.Items.AddRange(New Object() {"4", "5", "6"})
        Metti(Me.sM1, "sM1", "Pignatta (cm)", 8, 72, 180, 20, Me.fraGEOMETRIA)
        Metti(Me.ClassCombo, "ClassCombo", Nothing, 200, 70, 90, 22, Me.fraGEOMETRIA)
        Me.ClassCombo.Items.AddRange(New Object() {"P 38x12", "P 38x14", "P 38x16", "P 38x18", "P 38x20", "P 38x22", "P 38x24"})
        Metti(Me.Opzione1, "Opzione1", "Travetto singolo", 10, 94, 140, 22, Me.fraGEOMETRIA)
        Metti(Me.Opzione2, "Opzione2", "Travetto doppio", 150, 94, 140, 22, Me.fraGEOMETRIA)
        '
        'GroupBox1: materiali
        '
        Metti(Me.GroupBox1, "GroupBox1", "Materiali", 8, 172, 300, 70, Me)
        Metti(Me.Label1, "Label1", "Calcestruzzo Rck", 8, 20, 180, 20, Me.GroupBox1)
        Metti(Me.GradeCombo, "GradeCombo", Nothing, 200, 18, 90, 22, Me.GroupBox1)
        Me.GradeCombo.Items.AddRange(New Object() {"250", "300", "350", "400"})
        Metti(Me.Label2, "Label2", "Acciaio", 8, 44, 180, 20, Me.GroupBox1)
        Metti(Me.GradeSelector, "GradeSelector", Nothing, 200, 42, 90, 22, Me.GroupBox1)
        Me.GradeSelector.Items.AddRange(New Object() {"FeB 22k", "FeB 32k", "FeB 38k", "FeB 44k"})
        '
        'fraCARICHI
        '
        Metti(Me.fraCARICHI, "fraCARICHI", "Carichi (daN/m²)", 8, 244, 300, 96, Me)
        Metti(Me.LoadLabel1, "LoadLabel1", "Peso proprio", 8, 20, 150, 20, Me.fraCARICHI)
        Metti(Me.CR1, "CR1", Nothing, 200, 18, 90, 22, Me.fraCARICHI)
        Metti(Me.sCR2, "sCR2", "Carichi permanenti", 8, 44, 150, 20, Me.fraCARICHI)
        Metti(Me.Button1, "Button1", "...", 160, 42, 34, 22, Me.fraCARICHI)
        Metti(Me.CR2, "CR2", Nothing, 200, 42, 90, 22, Me.fraCARICHI)
        Metti(Me.LoadLabel3, "LoadLabel3", "Carichi accidentali", 8, 68, 150, 20, Me.fraCARICHI)
        Metti(Me.Button2, "Button2", "...", 160, 66, 34, 22, Me.fraCARICHI)
        Metti(Me.CR3, "CR3", Nothing, 200, 66, 90, 22, Me.fraCARICHI)
        '
        'Nota
        '
        Metti(Me.Nota, "Nota", "", 8, 346, 300, 64, Me)
        Me.Nota.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'fraCOEFFICENTI: M = q l² / coefficiente
        '
        Metti(Me.fraCOEFFICENTI, "fraCOEFFICENTI", "Momenti", 316, 4, 300, 96, Me)
        Metti(Me.sIncastroS, "sIncastroS", "Appoggio sinistro", 8, 20, 110, 20, Me.fraCOEFFICENTI)
        Metti(Me.LeftSupportCoeffCombo, "LeftSupportCoeffCombo", Nothing, 120, 18, 170, 22, Me.fraCOEFFICENTI)
        Me.LeftSupportCoeffCombo.Items.AddRange(New Object() {"ql²" & d & "/" & d & "8", "ql²" & d & "/" & d & "10", "ql²" & d & "/" & d & "12", "ql²" & d & "/" & d & "16", "ql²" & d & "/" & d & "24"})
        Metti(Me.sMezzeria, "sMezzeria", "Mezzeria", 8, 44, 110, 20, Me.fraCOEFFICENTI)
        Metti(Me.MidspanCoeffCombo, "MidspanCoeffCombo", Nothing, 120, 42, 170, 22, Me.fraCOEFFICENTI)
        Me.MidspanCoeffCombo.Items.AddRange(New Object() {"ql²" & d & "/" & d & "8", "ql²" & d & "/" & d & "9", "ql²" & d & "/" & d & "10", "ql²" & d & "/" & d & "12", "ql²" & d & "/" & d & "14", "ql²" & d & "/" & d & "16", "ql²" & d & "/" & d & "24"})
        Metti(Me.sIncastroD, "sIncastroD", "Appoggio destro", 8, 68, 110, 20, Me.fraCOEFFICENTI)
        Metti(Me.RightSupportCoeffCombo, "RightSupportCoeffCombo", Nothing, 120, 66, 170, 22, Me.fraCOEFFICENTI)
        Me.RightSupportCoeffCombo.Items.AddRange(New Object() {"ql²" & d & "/" & d & "8", "ql²" & d & "/" & d & "10", "ql²" & d & "/" & d & "12", "ql²" & d & "/" & d & "16", "ql²" & d & "/" & d & "24"})
        '
        'fraDIAMETRIFERRI: vuoto = scelto dal calcolo, "io" = nessun ferro
        '
        Metti(Me.fraDIAMETRIFERRI, "fraDIAMETRIFERRI", "Ferri", 316, 102, 300, 196, Me)
        Metti(Me.sDiametro, "sDiametro", "Diametro", 160, 16, 130, 18, Me.fraDIAMETRIFERRI)
        Metti(Me.sDI1, "sDI1", "Inferiore 1", 8, 36, 150, 20, Me.fraDIAMETRIFERRI)
        Metti(Me.DimensionSelector1, "DimensionSelector1", Nothing, 160, 34, 130, 22, Me.fraDIAMETRIFERRI)
        Me.DimensionSelector1.Items.AddRange(New Object() {"", "io", "fi6", "fi8", "fi10", "fi12", "fi14", "fi16"})
        Metti(Me.SDI2, "SDI2", "Inferiore 2", 8, 60, 150, 20, Me.fraDIAMETRIFERRI)
        Metti(Me.BottomBarSize, "BottomBarSize", Nothing, 160, 58, 130, 22, Me.fraDIAMETRIFERRI)
        Me.BottomBarSize.Items.AddRange(New Object() {"", "io", "fi6", "fi8", "fi10", "fi12", "fi14", "fi16"})
        Metti(Me.sAggiuntivo, "sAggiuntivo", "Aggiuntivo", 8, 84, 150, 20, Me.fraDIAMETRIFERRI)
        Metti(Me.DimensionSelector3, "DimensionSelector3", Nothing, 160, 82, 130, 22, Me.fraDIAMETRIFERRI)
        Me.DimensionSelector3.Items.AddRange(New Object() {"", "io", "fi6", "fi8", "fi10", "fi12", "fi14", "fi16", "fi18"})
        Metti(Me.sMonconeCorto, "sMonconeCorto", "Moncone corto", 8, 108, 150, 20, Me.fraDIAMETRIFERRI)
        Metti(Me.DimensionSelector4, "DimensionSelector4", Nothing, 160, 106, 130, 22, Me.fraDIAMETRIFERRI)
        Me.DimensionSelector4.Items.AddRange(New Object() {"", "io", "fi6", "fi8", "fi10", "fi12", "fi14", "fi16", "fi18"})
        Metti(Me.sMonconeLungo, "sMonconeLungo", "Moncone lungo", 8, 132, 150, 20, Me.fraDIAMETRIFERRI)
        Metti(Me.DimensionSelector5, "DimensionSelector5", Nothing, 160, 130, 130, 22, Me.fraDIAMETRIFERRI)
        Me.DimensionSelector5.Items.AddRange(New Object() {"", "io", "fi6", "fi8", "fi10", "fi12", "fi14", "fi16", "fi18"})
        Metti(Me.LabelDiametri, "LabelDiametri", "", 8, 156, 284, 34, Me.fraDIAMETRIFERRI)
        '
        'fraVisualizzazione: il numero finale del nome e' la sezione mostrata
        '
        Metti(Me.fraVisualizzazione, "fraVisualizzazione", "Visualizzazione", 316, 300, 300, 72, Me)
        Metti(Me.Visualizza1, "Visualizza1", "Calcolo", 8, 18, 94, 22, Me.fraVisualizzazione)
        Metti(Me.Visualizza2, "Visualizza2", "Sollecitazioni", 104, 18, 100, 22, Me.fraVisualizzazione)
        Metti(Me.Visualizza3, "Visualizza3", "Tensioni", 206, 18, 90, 22, Me.fraVisualizzazione)
        Metti(Me.Visualizza4, "Visualizza4", "Ferri", 8, 42, 94, 22, Me.fraVisualizzazione)
        Metti(Me.Visualizza5, "Visualizza5", "Verifiche", 104, 42, 100, 22, Me.fraVisualizzazione)
        '
        'pulsanti
        '
        Metti(Me.cmdCalcola, "cmdCalcola", "Calcola", 316, 380, 96, 30, Me)
        Metti(Me.cmdSTAMPA, "cmdSTAMPA", "Relazione", 418, 380, 96, 30, Me)
        Metti(Me.cmdEsci, "cmdEsci", "Esci", 520, 380, 96, 30, Me)
        '
        'Lavagna
        '
        Metti(Me.Lavagna, "Lavagna", Nothing, 8, 420, 610, 240, Me)
        Me.Lavagna.BackColor = System.Drawing.Color.Gainsboro
        Me.Lavagna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        '
        'fraSOLLECITAZIONI: taglio e momenti (_resultBoxes 1-4)
        '
        Metti(Me.fraSOLLECITAZIONI, "fraSOLLECITAZIONI", "Sollecitazioni", 8, 420, 610, 240, Me)
        Metti(Me.sS1, "sS1", "Taglio all'appoggio", 16, 32, 220, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.S1, "S1", Nothing, 240, 30, 90, 22, Me.fraSOLLECITAZIONI)
        Metti(Me.sS5, "sS5", "daN", 336, 32, 80, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.sS2, "sS2", "Momento appoggio sinistro", 16, 60, 220, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.S2, "S2", Nothing, 240, 58, 90, 22, Me.fraSOLLECITAZIONI)
        Metti(Me.sS6, "sS6", "daN m", 336, 60, 80, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.sS3, "sS3", "Momento appoggio destro", 16, 88, 220, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.S3, "S3", Nothing, 240, 86, 90, 22, Me.fraSOLLECITAZIONI)
        Metti(Me.sS7, "sS7", "daN m", 336, 88, 80, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.sS4, "sS4", "Momento in mezzeria", 16, 116, 220, 20, Me.fraSOLLECITAZIONI)
        Metti(Me.S4, "S4", Nothing, 240, 114, 90, 22, Me.fraSOLLECITAZIONI)
        Metti(Me.sS8, "sS8", "daN m", 336, 116, 80, 20, Me.fraSOLLECITAZIONI)
        '
        'fraTENSIONI: per ogni riga la tensione calcolata e l'ammissibile (_resultBoxes 5-15, _allowableBoxes 1-11)
        '
        Metti(Me.fraTENSIONI, "fraTENSIONI", "Tensioni (daN/cm²)", 8, 420, 610, 240, Me)
        Metti(Me.sT1, "sT1", "Tau", 16, 22, 90, 20, Me.fraTENSIONI)
        Metti(Me.TcTaglio, "TcTaglio", Nothing, 104, 20, 52, 22, Me.fraTENSIONI)
        Metti(Me.Tataglio, "Tataglio", Nothing, 158, 20, 52, 22, Me.fraTENSIONI)
        Metti(Me.Label11, "Label11", "calcolata, ammissibile", 220, 22, 200, 20, Me.fraTENSIONI)
        Metti(Me.App1, "App1", "Appoggio sinistro", 8, 48, 198, 136, Me.fraTENSIONI)
        Metti(Me.sT2, "sT2", "Ferro", 6, 24, 86, 20, Me.App1)
        Metti(Me.Tcs1, "Tcs1", Nothing, 92, 22, 52, 22, Me.App1)
        Metti(Me.Tas1, "Tas1", Nothing, 144, 22, 50, 22, Me.App1)
        Metti(Me.sT3, "sT3", "Calcestruzzo", 6, 50, 86, 20, Me.App1)
        Metti(Me.Tcs2, "Tcs2", Nothing, 92, 48, 52, 22, Me.App1)
        Metti(Me.Tas2, "Tas2", Nothing, 144, 48, 50, 22, Me.App1)
        Metti(Me.sT4, "sT4", "Ferro a x", 6, 76, 86, 20, Me.App1)
        Metti(Me.Tcs3, "Tcs3", Nothing, 92, 74, 52, 22, Me.App1)
        Metti(Me.Tas3, "Tas3", Nothing, 144, 74, 50, 22, Me.App1)
        Metti(Me.sT5, "sT5", "Cls a x", 6, 102, 86, 20, Me.App1)
        Metti(Me.Tcs4, "Tcs4", Nothing, 92, 100, 52, 22, Me.App1)
        Metti(Me.Tas4, "Tas4", Nothing, 144, 100, 50, 22, Me.App1)
        Metti(Me.GroupBox2, "GroupBox2", "Appoggio destro", 206, 48, 198, 136, Me.fraTENSIONI)
        Metti(Me.sT6, "sT6", "Ferro", 6, 24, 86, 20, Me.GroupBox2)
        Metti(Me.Tcd1, "Tcd1", Nothing, 92, 22, 52, 22, Me.GroupBox2)
        Metti(Me.Tad1, "Tad1", Nothing, 144, 22, 50, 22, Me.GroupBox2)
        Metti(Me.sT7, "sT7", "Calcestruzzo", 6, 50, 86, 20, Me.GroupBox2)
        Metti(Me.Tcd2, "Tcd2", Nothing, 92, 48, 52, 22, Me.GroupBox2)
        Metti(Me.Tad2, "Tad2", Nothing, 144, 48, 50, 22, Me.GroupBox2)
        Metti(Me.sT8, "sT8", "Ferro a x", 6, 76, 86, 20, Me.GroupBox2)
        Metti(Me.Tcd3, "Tcd3", Nothing, 92, 74, 52, 22, Me.GroupBox2)
        Metti(Me.Tad3, "Tad3", Nothing, 144, 74, 50, 22, Me.GroupBox2)
        Metti(Me.sT9, "sT9", "Cls a x", 6, 102, 86, 20, Me.GroupBox2)
        Metti(Me.Tcd4, "Tcd4", Nothing, 92, 100, 52, 22, Me.GroupBox2)
        Metti(Me.Tad4, "Tad4", Nothing, 144, 100, 50, 22, Me.GroupBox2)
        Metti(Me.GroupBox3, "GroupBox3", "Mezzeria", 404, 48, 198, 136, Me.fraTENSIONI)
        Metti(Me.sT10, "sT10", "Ferro", 6, 24, 86, 20, Me.GroupBox3)
        Metti(Me.Tcm1, "Tcm1", Nothing, 92, 22, 52, 22, Me.GroupBox3)
        Metti(Me.Tam1, "Tam1", Nothing, 144, 22, 50, 22, Me.GroupBox3)
        Metti(Me.sT11, "sT11", "Calcestruzzo", 6, 50, 86, 20, Me.GroupBox3)
        Metti(Me.Tcm2, "Tcm2", Nothing, 92, 48, 52, 22, Me.GroupBox3)
        Metti(Me.Tam2, "Tam2", Nothing, 144, 48, 50, 22, Me.GroupBox3)
        '
        'fraFERRI: diametri (_resultBoxes 16-22) e lunghezze (_resultBoxes 23-31)
        '
        Metti(Me.fraFERRI, "fraFERRI", "Ferri longitudinali", 8, 420, 610, 240, Me)
        Metti(Me.Label13, "Label13", "fi (mm)", 150, 16, 54, 18, Me.fraFERRI)
        Metti(Me.Label14, "Label14", "L (m)", 206, 16, 60, 18, Me.fraFERRI)
        Metti(Me.Label16, "Label16", "fi (mm)", 450, 16, 54, 18, Me.fraFERRI)
        Metti(Me.Label17, "Label17", "L (m)", 506, 16, 60, 18, Me.fraFERRI)
        Metti(Me.BarLabel1, "BarLabel1", "Inferiore 1", 8, 38, 140, 20, Me.fraFERRI)
        Metti(Me.D1, "D1", Nothing, 150, 36, 52, 22, Me.fraFERRI)
        Metti(Me.L1, "L1", Nothing, 206, 36, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel2, "BarLabel2", "Inferiore 2", 8, 64, 140, 20, Me.fraFERRI)
        Metti(Me.D2, "D2", Nothing, 150, 62, 52, 22, Me.fraFERRI)
        Metti(Me.L2, "L2", Nothing, 206, 62, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel3, "BarLabel3", "Aggiuntivo", 8, 90, 140, 20, Me.fraFERRI)
        Metti(Me.D3, "D3", Nothing, 150, 88, 52, 22, Me.fraFERRI)
        Metti(Me.L3, "L3", Nothing, 206, 88, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel4, "BarLabel4", "Moncone corto sx", 8, 116, 140, 20, Me.fraFERRI)
        Metti(Me.D4, "D4", Nothing, 150, 114, 52, 22, Me.fraFERRI)
        Metti(Me.L4, "L4", Nothing, 206, 114, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel5, "BarLabel5", "Moncone lungo sx", 8, 142, 140, 20, Me.fraFERRI)
        Metti(Me.D5, "D5", Nothing, 150, 140, 52, 22, Me.fraFERRI)
        Metti(Me.L5, "L5", Nothing, 206, 140, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel6, "BarLabel6", "Moncone corto dx", 308, 38, 140, 20, Me.fraFERRI)
        Metti(Me.D6, "D6", Nothing, 450, 36, 52, 22, Me.fraFERRI)
        Metti(Me.L6, "L6", Nothing, 506, 36, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel7, "BarLabel7", "Moncone lungo dx", 308, 64, 140, 20, Me.fraFERRI)
        Metti(Me.D7, "D7", Nothing, 450, 62, 52, 22, Me.fraFERRI)
        Metti(Me.L7, "L7", Nothing, 506, 62, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel8, "BarLabel8", "Fascia piena sx", 308, 116, 196, 20, Me.fraFERRI)
        Metti(Me.L8, "L8", Nothing, 506, 114, 60, 22, Me.fraFERRI)
        Metti(Me.BarLabel9, "BarLabel9", "Fascia piena dx", 308, 142, 196, 20, Me.fraFERRI)
        Metti(Me.L9, "L9", Nothing, 506, 140, 60, 22, Me.fraFERRI)
        '
        ' i risultati si leggono soltanto; diametri interi, fasce piene in m con tre decimali
        '
        For Each b As BoxNumerico.BoxNumerico In New BoxNumerico.BoxNumerico() {S1, S2, S3, S4, TcTaglio, Tcs1, Tcs2, Tcs3, Tcs4, Tcd1, Tcd2, Tcd3, Tcd4, Tcm1, Tcm2,
                                                                              D1, D2, D3, D4, D5, D6, D7, L1, L2, L3, L4, L5, L6, L7, L8, L9}
            b.ReadOnly = True
            b.TabStop = False
        Next
        For Each b As BoxNumerico.BoxNumerico In New BoxNumerico.BoxNumerico() {D1, D2, D3, D4, D5, D6, D7}
            b.NumeroCifreDecimali = 0
        Next
        Me.L8.NumeroCifreDecimali = 3
        Me.L9.NumeroCifreDecimali = 3
        '
        'Solaio_Traliccio
        '
        Me.ClientSize = New System.Drawing.Size(626, 726)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Solaio_Traliccio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solaio con travetti a traliccio"
        Me.ResumeLayout(False)
    End Sub

    ' Dà nome, testo, posizione e misura a un controllo e lo mette nel suo contenitore; le liste
    ' di scelta sono a elenco fisso, così il loro Text è la voce scelta.
    Private Shared Sub Metti(ByVal c As System.Windows.Forms.Control, ByVal nome As String, ByVal testo As String,
                             ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer,
                             ByVal contenitore As System.Windows.Forms.Control)
        c.Name = nome
        If testo IsNot Nothing Then c.Text = testo
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, h)
        If TypeOf c Is System.Windows.Forms.ComboBox Then
            CType(c, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        End If
        contenitore.Controls.Add(c)
    End Sub

End Class
