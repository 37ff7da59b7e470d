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
        Me.SingleSpanMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleSpanBalconiesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteelRectangularBalconyItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConcreteRectangularBalconyItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SandwichBalconyItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleSpanStepsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteelRectangularStepsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StairsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BalconyPlanItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StairsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiaphragmsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BracketsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurvedInAirItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TedusItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalconiesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CantileverItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalconyRebarItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorJoistItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorRebarItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorTrussItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FloorUnidirectionalMenu = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocumentMenu, Me.SingleSpanMenu, Me.StairsMenu, Me.BalconiesMenu, Me.FloorMenu, Me.HelpMenu})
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
        'SingleSpanMenu
        '
        Me.SingleSpanMenu.BackColor = System.Drawing.Color.Transparent
        Me.SingleSpanMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SingleSpanMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleSpanBalconiesMenu, Me.SingleSpanStepsMenu})
        Me.SingleSpanMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleSpanMenu.ForeColor = System.Drawing.Color.Black
        Me.SingleSpanMenu.Name = "Menu2"
        Me.SingleSpanMenu.Size = New System.Drawing.Size(118, 28)
        Me.SingleSpanMenu.Text = "&Solo 1 Campata"
        '
        'SingleSpanBalconiesMenu
        '
        Me.SingleSpanBalconiesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteelRectangularBalconyItem, Me.ConcreteRectangularBalconyItem, Me.SandwichBalconyItem})
        Me.SingleSpanBalconiesMenu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleSpanBalconiesMenu.ForeColor = System.Drawing.Color.Blue
        Me.SingleSpanBalconiesMenu.Name = "Menu2_1"
        Me.SingleSpanBalconiesMenu.Size = New System.Drawing.Size(178, 22)
        Me.SingleSpanBalconiesMenu.Text = "Balconi"
        '
        'SteelRectangularBalconyItem
        '
        Me.SteelRectangularBalconyItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelRectangularBalconyItem.ForeColor = System.Drawing.Color.Blue
        Me.SteelRectangularBalconyItem.Name = "Menu2_1_R"
        Me.SteelRectangularBalconyItem.Size = New System.Drawing.Size(228, 22)
        Me.SteelRectangularBalconyItem.Text = "Rettangolare Sezione In Ferro"
        '
        'ConcreteRectangularBalconyItem
        '
        Me.ConcreteRectangularBalconyItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConcreteRectangularBalconyItem.ForeColor = System.Drawing.Color.Blue
        Me.ConcreteRectangularBalconyItem.Name = "Menu2_1_C"
        Me.ConcreteRectangularBalconyItem.Size = New System.Drawing.Size(228, 22)
        Me.ConcreteRectangularBalconyItem.Text = "In C.A. Sezione Rettangolare Generica"
        '
        'SandwichBalconyItem
        '
        Me.SandwichBalconyItem.BackColor = System.Drawing.SystemColors.Control
        Me.SandwichBalconyItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SandwichBalconyItem.ForeColor = System.Drawing.Color.Blue
        Me.SandwichBalconyItem.Name = "Menu2_1_Q"
        Me.SandwichBalconyItem.Size = New System.Drawing.Size(228, 22)
        Me.SandwichBalconyItem.Text = "In C.A. Tipo Sandwich"
        '
        'SingleSpanStepsMenu
        '
        Me.SingleSpanStepsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteelRectangularStepsItem})
        Me.SingleSpanStepsMenu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleSpanStepsMenu.ForeColor = System.Drawing.Color.Blue
        Me.SingleSpanStepsMenu.Name = "Menu2_2"
        Me.SingleSpanStepsMenu.Size = New System.Drawing.Size(178, 22)
        Me.SingleSpanStepsMenu.Text = "Gradini"
        '
        'SteelRectangularStepsItem
        '
        Me.SteelRectangularStepsItem.BackColor = System.Drawing.SystemColors.Control
        Me.SteelRectangularStepsItem.Name = "Menu2_2_R"
        Me.SteelRectangularStepsItem.Size = New System.Drawing.Size(228, 22)
        Me.SteelRectangularStepsItem.Text = "Rettangolare In Ferro"
        '
        'StairsMenu
        '
        Me.StairsMenu.BackColor = System.Drawing.Color.Transparent
        Me.StairsMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StairsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarTextBox, Me.BalconyPlanItem, Me.StairsItem, Me.DiaphragmsItem, Me.BracketsItem, Me.CurvedInAirItem, Me.TedusItem, Me.TestItem})
        Me.StairsMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StairsMenu.ForeColor = System.Drawing.Color.Black
        Me.StairsMenu.Name = "Menu3"
        Me.StairsMenu.Size = New System.Drawing.Size(153, 28)
        Me.StairsMenu.Text = "&Scale"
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
        'DiaphragmsItem
        '
        Me.DiaphragmsItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiaphragmsItem.ForeColor = System.Drawing.Color.Red
        Me.DiaphragmsItem.Name = "Menu3_3"
        Me.DiaphragmsItem.Size = New System.Drawing.Size(258, 22)
        Me.DiaphragmsItem.Text = "Diaframmi"
        '
        'BracketsItem
        '
        Me.BracketsItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BracketsItem.ForeColor = System.Drawing.Color.Blue
        Me.BracketsItem.Name = "Menu3_4"
        Me.BracketsItem.Size = New System.Drawing.Size(258, 22)
        Me.BracketsItem.Text = "Mensoloni"
        '
        'CurvedInAirItem
        '
        Me.CurvedInAirItem.BackColor = System.Drawing.SystemColors.Control
        Me.CurvedInAirItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurvedInAirItem.ForeColor = System.Drawing.Color.Red
        Me.CurvedInAirItem.Name = "Menu3_5"
        Me.CurvedInAirItem.Size = New System.Drawing.Size(258, 22)
        Me.CurvedInAirItem.Text = "In Aria Curvi"
        '
        'TedusItem
        '
        Me.TedusItem.BackColor = System.Drawing.SystemColors.Control
        Me.TedusItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TedusItem.ForeColor = System.Drawing.Color.Red
        Me.TedusItem.Name = "Menu3_6"
        Me.TedusItem.Size = New System.Drawing.Size(258, 22)
        Me.TedusItem.Text = "Versamento su Tedus"
        '
        'TestItem
        '
        Me.TestItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestItem.Name = "Menu3_test"
        Me.TestItem.Size = New System.Drawing.Size(258, 22)
        Me.TestItem.Text = "In Aria Curvi"
        '
        'BalconiesMenu
        '
        Me.BalconiesMenu.BackColor = System.Drawing.Color.Transparent
        Me.BalconiesMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BalconiesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CantileverItem, Me.BalconyRebarItem})
        Me.BalconiesMenu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalconiesMenu.ForeColor = System.Drawing.Color.Black
        Me.BalconiesMenu.Name = "Menu4"
        Me.BalconiesMenu.Size = New System.Drawing.Size(66, 28)
        Me.BalconiesMenu.Text = "&Balconi"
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
        Me.FloorMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FloorJoistItem, Me.FloorRebarItem, Me.FloorTrussItem, Me.FloorUnidirectionalMenu})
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
        'FloorUnidirectionalMenu
        '
        Me.FloorUnidirectionalMenu.BackColor = System.Drawing.SystemColors.Control
        Me.FloorUnidirectionalMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FloorTaItem, Me.FloorSluItem})
        Me.FloorUnidirectionalMenu.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FloorUnidirectionalMenu.ForeColor = System.Drawing.Color.Blue
        Me.FloorUnidirectionalMenu.Name = "Menu5_3"
        Me.FloorUnidirectionalMenu.Size = New System.Drawing.Size(260, 22)
        Me.FloorUnidirectionalMenu.Text = "Ferro SolaioUnidirezionale"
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
    Friend WithEvents SingleSpanMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StairsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalconiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramInterfaceItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenAsciiEditorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalconyPlanItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CantileverItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorJoistItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorTrussItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorUnidirectionalMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorTaItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorSluItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OpenWordProcessorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SingleSpanBalconiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleSpanStepsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteelRectangularBalconyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConcreteRectangularBalconyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SandwichBalconyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteelRectangularStepsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloorRebarItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalconyRebarItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurvedInAirItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TedusItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenEditorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StairsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BracketsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiaphragmsItem As System.Windows.Forms.ToolStripMenuItem
End Class
