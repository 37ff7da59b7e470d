<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ELST_0_Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ELST_0_Main))
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.DocumentMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramInterfaceItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenAsciiEditorItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenWordProcessorItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenEditorItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectItemsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoofItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlabQuantityItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectTypesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectTypeRItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerificationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BalconyPlanItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StairsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckMessageItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BracketsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SafetyMessageItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReinforcementMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CantileverItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalconyRebarItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorJoistItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorRebarItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorTrussItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorCodesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorTaItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorSluItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.MainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.AutoSize = False
        Me.MainMenu.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu.BackgroundImage = My.Resources.Blocchi_cemento
        Me.MainMenu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocumentMenu, Me.ProjectMenu, Me.VerificationMenu, Me.ReinforcementMenu, Me.FloorMenu, Me.HelpMenu})
        Me.MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MenuPrincipale"
        Me.MainMenu.ShowItemToolTips = True
        Me.MainMenu.Size = New System.Drawing.Size(686, 32)
        Me.MainMenu.TabIndex = 2
        '
        'DocumentMenu
        '
        Me.DocumentMenu.AutoToolTip = True
        Me.DocumentMenu.BackColor = System.Drawing.Color.Transparent
        Me.DocumentMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DocumentMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramInterfaceItem, Me.FirstSeparator, Me.OpenAsciiEditorItem, Me.OpenWordProcessorItem, Me.OpenEditorItem, Me.SecondSeparator, Me.ExitItem})
        Me.DocumentMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentMenu.ForeColor = System.Drawing.Color.Black
        Me.DocumentMenu.Name = "Menu1"
        Me.DocumentMenu.Size = New System.Drawing.Size(48, 28)
        Me.DocumentMenu.Text = "&File"
        Me.DocumentMenu.ToolTipText = "Elementi di Varibili Comuni ai vari Elementi Strutturali"
        '
        'ProgramInterfaceItem
        '
        Me.ProgramInterfaceItem.BackColor = System.Drawing.SystemColors.Control
        Me.ProgramInterfaceItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramInterfaceItem.ForeColor = System.Drawing.Color.Blue
        Me.ProgramInterfaceItem.Name = "Menu1_1"
        Me.ProgramInterfaceItem.Size = New System.Drawing.Size(274, 22)
        Me.ProgramInterfaceItem.Text = "Definizione Caratteristiche Prodotto"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "ToolStripSeparator1"
        Me.FirstSeparator.Size = New System.Drawing.Size(271, 6)
        '
        'OpenAsciiEditorItem
        '
        Me.OpenAsciiEditorItem.BackColor = System.Drawing.SystemColors.Control
        Me.OpenAsciiEditorItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenAsciiEditorItem.ForeColor = System.Drawing.Color.Blue
        Me.OpenAsciiEditorItem.Name = "Menu1_2"
        Me.OpenAsciiEditorItem.Size = New System.Drawing.Size(274, 22)
        Me.OpenAsciiEditorItem.Text = "Variabili Comuni"
        '
        'OpenWordProcessorItem
        '
        Me.OpenWordProcessorItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenWordProcessorItem.ForeColor = System.Drawing.Color.Blue
        Me.OpenWordProcessorItem.Name = "Menu1_3"
        Me.OpenWordProcessorItem.Size = New System.Drawing.Size(274, 22)
        Me.OpenWordProcessorItem.Text = "Calcolo del Numero della Valida"
        '
        'OpenEditorItem
        '
        Me.OpenEditorItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenEditorItem.ForeColor = System.Drawing.Color.Blue
        Me.OpenEditorItem.Name = "Menu1_4"
        Me.OpenEditorItem.Size = New System.Drawing.Size(274, 22)
        Me.OpenEditorItem.Text = "File degli Editor Utilizzati"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "ToolStripSeparator3"
        Me.SecondSeparator.Size = New System.Drawing.Size(271, 6)
        '
        'ExitItem
        '
        Me.ExitItem.BackColor = System.Drawing.SystemColors.Control
        Me.ExitItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitItem.ForeColor = System.Drawing.Color.Blue
        Me.ExitItem.Name = "Menu1_5"
        Me.ExitItem.Size = New System.Drawing.Size(274, 22)
        Me.ExitItem.Text = "Chiudi Programma"
        '
        'ProjectMenu
        '
        Me.ProjectMenu.BackColor = System.Drawing.Color.Transparent
        Me.ProjectMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ProjectMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectItemsMenu, Me.ProjectTypesMenu})
        Me.ProjectMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectMenu.ForeColor = System.Drawing.Color.Black
        Me.ProjectMenu.Name = "Menu2"
        Me.ProjectMenu.Size = New System.Drawing.Size(118, 28)
        Me.ProjectMenu.Text = "&Solo 1 Campata"
        '
        'ProjectItemsMenu
        '
        Me.ProjectItemsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoofItem, Me.ColumnItem, Me.SlabQuantityItem})
        Me.ProjectItemsMenu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectItemsMenu.ForeColor = System.Drawing.Color.Blue
        Me.ProjectItemsMenu.Name = "Menu2_1"
        Me.ProjectItemsMenu.Size = New System.Drawing.Size(178, 22)
        Me.ProjectItemsMenu.Text = "Balconi"
        '
        'RoofItem
        '
        Me.RoofItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoofItem.ForeColor = System.Drawing.Color.Blue
        Me.RoofItem.Name = "Menu2_1_R"
        Me.RoofItem.Size = New System.Drawing.Size(228, 22)
        Me.RoofItem.Text = "Rettangolare Sezione In Ferro"
        '
        'ColumnItem
        '
        Me.ColumnItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnItem.ForeColor = System.Drawing.Color.Blue
        Me.ColumnItem.Name = "Menu2_1_C"
        Me.ColumnItem.Size = New System.Drawing.Size(228, 22)
        Me.ColumnItem.Text = "In C.A. Sezione Rettangolare Generica"
        '
        'SlabQuantityItem
        '
        Me.SlabQuantityItem.BackColor = System.Drawing.SystemColors.Control
        Me.SlabQuantityItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlabQuantityItem.ForeColor = System.Drawing.Color.Blue
        Me.SlabQuantityItem.Name = "Menu2_1_Q"
        Me.SlabQuantityItem.Size = New System.Drawing.Size(228, 22)
        Me.SlabQuantityItem.Text = "In C.A. Tipo Sandwich"
        '
        'ProjectTypesMenu
        '
        Me.ProjectTypesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectTypeRItem})
        Me.ProjectTypesMenu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectTypesMenu.ForeColor = System.Drawing.Color.Blue
        Me.ProjectTypesMenu.Name = "Menu2_2"
        Me.ProjectTypesMenu.Size = New System.Drawing.Size(178, 22)
        Me.ProjectTypesMenu.Text = "Gradini"
        '
        'ProjectTypeRItem
        '
        Me.ProjectTypeRItem.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectTypeRItem.Name = "Menu2_2_R"
        Me.ProjectTypeRItem.Size = New System.Drawing.Size(228, 22)
        Me.ProjectTypeRItem.Text = "Rettangolare In Ferro"
        '
        'VerificationMenu
        '
        Me.VerificationMenu.BackColor = System.Drawing.Color.Transparent
        Me.VerificationMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VerificationMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarTextBox, Me.BalconyPlanItem, Me.StairsItem, Me.CheckMessageItem, Me.BracketsItem, Me.MessageItem, Me.SafetyMessageItem, Me.TestItem})
        Me.VerificationMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerificationMenu.ForeColor = System.Drawing.Color.Black
        Me.VerificationMenu.Name = "Menu3"
        Me.VerificationMenu.Size = New System.Drawing.Size(153, 28)
        Me.VerificationMenu.Text = "&Scale"
        '
        'ToolbarTextBox
        '
        Me.ToolbarTextBox.AutoSize = False
        Me.ToolbarTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolbarTextBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ToolbarTextBox.Name = "ToolStripTextBox1"
        Me.ToolbarTextBox.Size = New System.Drawing.Size(140, 18)
        Me.ToolbarTextBox.Text = "Passi Carrabili"
        Me.ToolbarTextBox.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BalconyPlanItem
        '
        Me.BalconyPlanItem.BackColor = System.Drawing.SystemColors.Control
        Me.BalconyPlanItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalconyPlanItem.ForeColor = System.Drawing.Color.Blue
        Me.BalconyPlanItem.Name = "Menu3_1"
        Me.BalconyPlanItem.Size = New System.Drawing.Size(258, 22)
        Me.BalconyPlanItem.Text = "In Aria"
        '
        'StairsItem
        '
        Me.StairsItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StairsItem.ForeColor = System.Drawing.Color.Blue
        Me.StairsItem.Name = "Menu3_2"
        Me.StairsItem.Size = New System.Drawing.Size(258, 22)
        Me.StairsItem.Text = "In Pressione"
        '
        'CheckMessageItem
        '
        Me.CheckMessageItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMessageItem.ForeColor = System.Drawing.Color.Red
        Me.CheckMessageItem.Name = "Menu3_3"
        Me.CheckMessageItem.Size = New System.Drawing.Size(258, 22)
        Me.CheckMessageItem.Text = "Diaframmi"
        '
        'BracketsItem
        '
        Me.BracketsItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BracketsItem.ForeColor = System.Drawing.Color.Blue
        Me.BracketsItem.Name = "Menu3_4"
        Me.BracketsItem.Size = New System.Drawing.Size(258, 22)
        Me.BracketsItem.Text = "Mensoloni"
        '
        'MessageItem
        '
        Me.MessageItem.BackColor = System.Drawing.SystemColors.Control
        Me.MessageItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageItem.ForeColor = System.Drawing.Color.Red
        Me.MessageItem.Name = "Menu3_5"
        Me.MessageItem.Size = New System.Drawing.Size(258, 22)
        Me.MessageItem.Text = "In Aria Curvi"
        '
        'SafetyMessageItem
        '
        Me.SafetyMessageItem.BackColor = System.Drawing.SystemColors.Control
        Me.SafetyMessageItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyMessageItem.ForeColor = System.Drawing.Color.Red
        Me.SafetyMessageItem.Name = "Menu3_6"
        Me.SafetyMessageItem.Size = New System.Drawing.Size(258, 22)
        Me.SafetyMessageItem.Text = "Versamento su Tedus"
        '
        'TestItem
        '
        Me.TestItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestItem.Name = "Menu3_test"
        Me.TestItem.Size = New System.Drawing.Size(258, 22)
        Me.TestItem.Text = "In Aria Curvi"
        '
        'ReinforcementMenu
        '
        Me.ReinforcementMenu.BackColor = System.Drawing.Color.Transparent
        Me.ReinforcementMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReinforcementMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CantileverItem, Me.BalconyRebarItem})
        Me.ReinforcementMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReinforcementMenu.ForeColor = System.Drawing.Color.Black
        Me.ReinforcementMenu.Name = "Menu4"
        Me.ReinforcementMenu.Size = New System.Drawing.Size(66, 28)
        Me.ReinforcementMenu.Text = "&Balconi"
        '
        'CantileverItem
        '
        Me.CantileverItem.BackColor = System.Drawing.SystemColors.Control
        Me.CantileverItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CantileverItem.ForeColor = System.Drawing.Color.Blue
        Me.CantileverItem.Name = "Menu4_1"
        Me.CantileverItem.Size = New System.Drawing.Size(247, 22)
        Me.CantileverItem.Text = "In Aria"
        '
        'BalconyRebarItem
        '
        Me.BalconyRebarItem.BackColor = System.Drawing.SystemColors.Control
        Me.BalconyRebarItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalconyRebarItem.ForeColor = System.Drawing.Color.Blue
        Me.BalconyRebarItem.Name = "Menu4_2"
        Me.BalconyRebarItem.Size = New System.Drawing.Size(247, 22)
        Me.BalconyRebarItem.Text = "In Pressione"
        '
        'FloorMenu
        '
        Me.FloorMenu.BackColor = System.Drawing.Color.Transparent
        Me.FloorMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FloorMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FloorJoistItem, Me.FloorRebarItem, Me.FloorTrussItem, Me.FloorCodesItem})
        Me.FloorMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorMenu.ForeColor = System.Drawing.Color.Black
        Me.FloorMenu.Name = "Menu5"
        Me.FloorMenu.Size = New System.Drawing.Size(59, 28)
        Me.FloorMenu.Text = "&Solai"
        '
        'FloorJoistItem
        '
        Me.FloorJoistItem.BackColor = System.Drawing.SystemColors.Control
        Me.FloorJoistItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorJoistItem.ForeColor = System.Drawing.Color.Blue
        Me.FloorJoistItem.Name = "Menu5_1"
        Me.FloorJoistItem.Size = New System.Drawing.Size(260, 22)
        Me.FloorJoistItem.Text = "Putrelle Prefabbricate T.A."
        '
        'FloorRebarItem
        '
        Me.FloorRebarItem.BackColor = System.Drawing.SystemColors.Control
        Me.FloorRebarItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorRebarItem.ForeColor = System.Drawing.Color.Red
        Me.FloorRebarItem.Name = "Menu5_4"
        Me.FloorRebarItem.Size = New System.Drawing.Size(260, 22)
        Me.FloorRebarItem.Text = "Ferro Soletta C.A. Verifica Tagliante"
        '
        'FloorTrussItem
        '
        Me.FloorTrussItem.BackColor = System.Drawing.SystemColors.Control
        Me.FloorTrussItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorTrussItem.ForeColor = System.Drawing.Color.Blue
        Me.FloorTrussItem.Name = "Menu5_2"
        Me.FloorTrussItem.Size = New System.Drawing.Size(260, 22)
        Me.FloorTrussItem.Text = "Ferro  Traliccio - Incompatibilità da Risolvere"
        '
        'FloorCodesItem
        '
        Me.FloorCodesItem.BackColor = System.Drawing.SystemColors.Control
        Me.FloorCodesItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FloorTaItem, Me.FloorSluItem})
        Me.FloorCodesItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorCodesItem.ForeColor = System.Drawing.Color.Blue
        Me.FloorCodesItem.Name = "Menu5_3"
        Me.FloorCodesItem.Size = New System.Drawing.Size(260, 22)
        Me.FloorCodesItem.Text = "Ferro SolaioUnidirezionale"
        '
        'FloorTaItem
        '
        Me.FloorTaItem.BackColor = System.Drawing.SystemColors.Control
        Me.FloorTaItem.ForeColor = System.Drawing.Color.Blue
        Me.FloorTaItem.Name = "Menu5_3_TA"
        Me.FloorTaItem.Size = New System.Drawing.Size(144, 22)
        Me.FloorTaItem.Text = "Solaio di P.C.A. Tecniche Ammissibili"
        '
        'FloorSluItem
        '
        Me.FloorSluItem.BackColor = System.Drawing.SystemColors.Control
        Me.FloorSluItem.ForeColor = System.Drawing.Color.Red
        Me.FloorSluItem.Name = "Menu5_3_SLU"
        Me.FloorSluItem.Size = New System.Drawing.Size(144, 22)
        Me.FloorSluItem.Text = "Solaio di P.C.A. Stato limite Ultimo"
        '
        'HelpMenu
        '
        Me.HelpMenu.BackColor = System.Drawing.Color.Transparent
        Me.HelpMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualItem, Me.AboutItem})
        Me.HelpMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpMenu.ForeColor = System.Drawing.Color.Black
        Me.HelpMenu.Name = "Menu6"
        Me.HelpMenu.Size = New System.Drawing.Size(62, 28)
        Me.HelpMenu.Text = "&?????"
        '
        'ManualItem
        '
        Me.ManualItem.BackColor = System.Drawing.SystemColors.Control
        Me.ManualItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualItem.ForeColor = System.Drawing.Color.Blue
        Me.ManualItem.Name = "Menu6_1"
        Me.ManualItem.Size = New System.Drawing.Size(205, 22)
        Me.ManualItem.Text = "Manuale Utilizzo"
        '
        'AboutItem
        '
        Me.AboutItem.BackColor = System.Drawing.SystemColors.Control
        Me.AboutItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutItem.ForeColor = System.Drawing.Color.Blue
        Me.AboutItem.Name = "Menu6_2"
        Me.AboutItem.Size = New System.Drawing.Size(205, 22)
        Me.AboutItem.Text = "Informazioni"
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Gold
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusLabel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(0, 236)
        Me.StatusLabel.Name = "LbMain"
        Me.StatusLabel.Size = New System.Drawing.Size(686, 30)
        Me.StatusLabel.TabIndex = 3
        Me.StatusLabel.Text = "ELSTT"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ELST_0_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.quadretti
        Me.ClientSize = New System.Drawing.Size(686, 266)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.MainMenu)
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "ELST_0_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELST"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents DocumentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerificationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReinforcementMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramInterfaceItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenAsciiEditorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalconyPlanItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CantileverItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorJoistItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorTrussItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorCodesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorTaItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorSluItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OpenWordProcessorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProjectItemsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectTypesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoofItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlabQuantityItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectTypeRItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorRebarItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalconyRebarItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SafetyMessageItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenEditorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StairsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BracketsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckMessageItem As System.Windows.Forms.ToolStripMenuItem
End Class
