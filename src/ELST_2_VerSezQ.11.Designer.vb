Partial Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabsControl = New System.Windows.Forms.TabControl
        Me.InputTab = New System.Windows.Forms.TabPage
        Me.reinforcementTabPage = New System.Windows.Forms.TabPage
        Me.stressTabPage = New System.Windows.Forms.TabPage
        Me.ResultsTab = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.vertexCountBox = New BoxNumerico.BoxNumerico
        Me.Label7 = New System.Windows.Forms.Label
        Me.barCountBox = New BoxNumerico.BoxNumerico
        Me.Label10 = New System.Windows.Forms.Label
        Me.coverBox = New BoxNumerico.BoxNumerico
        Me.frequentGeometryGroupBox = New System.Windows.Forms.GroupBox
        Me.fraTipoDiSezione = New System.Windows.Forms.GroupBox
        Me.option1 = New Opzione.opzione
        Me.option2 = New Opzione.opzione
        Me.option3 = New Opzione.opzione
        Me.option4 = New Opzione.opzione
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DimensionLabel1 = New System.Windows.Forms.Label
        Me.groupValue1 = New BoxNumerico.BoxNumerico
        Me.DimensionLabel2 = New System.Windows.Forms.Label
        Me.groupValue2 = New BoxNumerico.BoxNumerico
        Me.DimensionLabel3 = New System.Windows.Forms.Label
        Me.groupValue3 = New BoxNumerico.BoxNumerico
        Me.DimensionLabel4 = New System.Windows.Forms.Label
        Me.groupValue4 = New BoxNumerico.BoxNumerico
        Me.DimensionLabel5 = New System.Windows.Forms.Label
        Me.groupValue5 = New BoxNumerico.BoxNumerico
        Me.DimensionLabel6 = New System.Windows.Forms.Label
        Me.groupValue6 = New BoxNumerico.BoxNumerico
        Me.coordinateCalcButton = New System.Windows.Forms.Button
        Me.fraGeometria = New System.Windows.Forms.GroupBox
        Me.vertexX1 = New BoxNumerico.BoxNumerico
        Me.vertexY1 = New BoxNumerico.BoxNumerico
        Me.vertexX2 = New BoxNumerico.BoxNumerico
        Me.vertexY2 = New BoxNumerico.BoxNumerico
        Me.vertexX3 = New BoxNumerico.BoxNumerico
        Me.vertexY3 = New BoxNumerico.BoxNumerico
        Me.vertexX4 = New BoxNumerico.BoxNumerico
        Me.vertexY4 = New BoxNumerico.BoxNumerico
        Me.vertexX5 = New BoxNumerico.BoxNumerico
        Me.vertexY5 = New BoxNumerico.BoxNumerico
        Me.vertexX6 = New BoxNumerico.BoxNumerico
        Me.vertexY6 = New BoxNumerico.BoxNumerico
        Me.vertexX7 = New BoxNumerico.BoxNumerico
        Me.vertexY7 = New BoxNumerico.BoxNumerico
        Me.vertexX8 = New BoxNumerico.BoxNumerico
        Me.vertexY8 = New BoxNumerico.BoxNumerico
        Me.vertexX9 = New BoxNumerico.BoxNumerico
        Me.vertexY9 = New BoxNumerico.BoxNumerico
        Me.vertexX10 = New BoxNumerico.BoxNumerico
        Me.vertexY10 = New BoxNumerico.BoxNumerico
        Me.vertexX11 = New BoxNumerico.BoxNumerico
        Me.vertexY11 = New BoxNumerico.BoxNumerico
        Me.vertexX12 = New BoxNumerico.BoxNumerico
        Me.vertexY12 = New BoxNumerico.BoxNumerico
        Me._vertexX13 = New BoxNumerico.BoxNumerico
        Me._vertexY13 = New BoxNumerico.BoxNumerico
        Me._vertexX14 = New BoxNumerico.BoxNumerico
        Me._vertexY14 = New BoxNumerico.BoxNumerico
        Me._vertexX15 = New BoxNumerico.BoxNumerico
        Me._vertexY15 = New BoxNumerico.BoxNumerico
        Me._vertexX16 = New BoxNumerico.BoxNumerico
        Me._vertexY16 = New BoxNumerico.BoxNumerico
        Me._vertexX17 = New BoxNumerico.BoxNumerico
        Me._vertexY17 = New BoxNumerico.BoxNumerico
        Me._vertexX18 = New BoxNumerico.BoxNumerico
        Me._vertexY18 = New BoxNumerico.BoxNumerico
        Me._vertexX19 = New BoxNumerico.BoxNumerico
        Me._vertexY19 = New BoxNumerico.BoxNumerico
        Me._vertexX20 = New BoxNumerico.BoxNumerico
        Me._vertexY20 = New BoxNumerico.BoxNumerico
        Me._vertexX21 = New BoxNumerico.BoxNumerico
        Me._vertexY21 = New BoxNumerico.BoxNumerico
        Me._vertexX22 = New BoxNumerico.BoxNumerico
        Me._vertexY22 = New BoxNumerico.BoxNumerico
        Me._vertexX23 = New BoxNumerico.BoxNumerico
        Me._vertexY23 = New BoxNumerico.BoxNumerico
        Me._vertexX24 = New BoxNumerico.BoxNumerico
        Me._vertexY24 = New BoxNumerico.BoxNumerico
        Me._vertexX25 = New BoxNumerico.BoxNumerico
        Me._vertexY25 = New BoxNumerico.BoxNumerico
        Me._vertexX26 = New BoxNumerico.BoxNumerico
        Me._vertexY26 = New BoxNumerico.BoxNumerico
        Me._vertexX27 = New BoxNumerico.BoxNumerico
        Me._vertexY27 = New BoxNumerico.BoxNumerico
        Me._vertexX28 = New BoxNumerico.BoxNumerico
        Me._vertexY28 = New BoxNumerico.BoxNumerico
        Me._vertexX29 = New BoxNumerico.BoxNumerico
        Me._vertexY29 = New BoxNumerico.BoxNumerico
        Me._vertexX30 = New BoxNumerico.BoxNumerico
        Me._vertexY30 = New BoxNumerico.BoxNumerico
        Me._vertexX31 = New BoxNumerico.BoxNumerico
        Me._vertexY31 = New BoxNumerico.BoxNumerico
        Me._vertexX32 = New BoxNumerico.BoxNumerico
        Me._vertexY32 = New BoxNumerico.BoxNumerico
        Me._vertexX33 = New BoxNumerico.BoxNumerico
        Me._vertexY33 = New BoxNumerico.BoxNumerico
        Me._vertexX34 = New BoxNumerico.BoxNumerico
        Me._vertexY34 = New BoxNumerico.BoxNumerico
        Me.vertexX35 = New BoxNumerico.BoxNumerico
        Me.vertexY35 = New BoxNumerico.BoxNumerico
        Me.vertexX36 = New BoxNumerico.BoxNumerico
        Me.vertexY36 = New BoxNumerico.BoxNumerico
        Me.vertexX37 = New BoxNumerico.BoxNumerico
        Me.vertexY37 = New BoxNumerico.BoxNumerico
        Me.vertexX38 = New BoxNumerico.BoxNumerico
        Me.vertexY38 = New BoxNumerico.BoxNumerico
        Me.vertexX39 = New BoxNumerico.BoxNumerico
        Me.vertexY39 = New BoxNumerico.BoxNumerico
        Me.vertexX40 = New BoxNumerico.BoxNumerico
        Me.vertexY40 = New BoxNumerico.BoxNumerico
        Me.fraArmature = New System.Windows.Forms.GroupBox
        Me.ironBox1 = New FerriBox.ferribox
        Me.barX1 = New BoxNumerico.BoxNumerico
        Me.barY1 = New BoxNumerico.BoxNumerico
        Me.ironBox2 = New FerriBox.ferribox
        Me.barX2 = New BoxNumerico.BoxNumerico
        Me.barY2 = New BoxNumerico.BoxNumerico
        Me.ironBox3 = New FerriBox.ferribox
        Me.barX3 = New BoxNumerico.BoxNumerico
        Me.barY3 = New BoxNumerico.BoxNumerico
        Me.ironBox4 = New FerriBox.ferribox
        Me.barX4 = New BoxNumerico.BoxNumerico
        Me.barY4 = New BoxNumerico.BoxNumerico
        Me.ironBox5 = New FerriBox.ferribox
        Me.barX5 = New BoxNumerico.BoxNumerico
        Me.barY5 = New BoxNumerico.BoxNumerico
        Me.ironBox6 = New FerriBox.ferribox
        Me.barX6 = New BoxNumerico.BoxNumerico
        Me.barY6 = New BoxNumerico.BoxNumerico
        Me.ironBox7 = New FerriBox.ferribox
        Me.barX7 = New BoxNumerico.BoxNumerico
        Me.barY7 = New BoxNumerico.BoxNumerico
        Me.ironBox8 = New FerriBox.ferribox
        Me.barX8 = New BoxNumerico.BoxNumerico
        Me.barY8 = New BoxNumerico.BoxNumerico
        Me.ironBox9 = New FerriBox.ferribox
        Me.barX9 = New BoxNumerico.BoxNumerico
        Me.barY9 = New BoxNumerico.BoxNumerico
        Me.ironBox10 = New FerriBox.ferribox
        Me.barX10 = New BoxNumerico.BoxNumerico
        Me.barY10 = New BoxNumerico.BoxNumerico
        Me.ironBox11 = New FerriBox.ferribox
        Me.barX11 = New BoxNumerico.BoxNumerico
        Me.barY11 = New BoxNumerico.BoxNumerico
        Me._ironBox12 = New FerriBox.ferribox
        Me.barX12 = New BoxNumerico.BoxNumerico
        Me.barY12 = New BoxNumerico.BoxNumerico
        Me._ironBox13 = New FerriBox.ferribox
        Me._barX13 = New BoxNumerico.BoxNumerico
        Me._barY13 = New BoxNumerico.BoxNumerico
        Me._ironBox14 = New FerriBox.ferribox
        Me._barX14 = New BoxNumerico.BoxNumerico
        Me._barY14 = New BoxNumerico.BoxNumerico
        Me._ironBox15 = New FerriBox.ferribox
        Me._barX15 = New BoxNumerico.BoxNumerico
        Me._barY15 = New BoxNumerico.BoxNumerico
        Me._ironBox16 = New FerriBox.ferribox
        Me._barX16 = New BoxNumerico.BoxNumerico
        Me._barY16 = New BoxNumerico.BoxNumerico
        Me._ironBox17 = New FerriBox.ferribox
        Me._barX17 = New BoxNumerico.BoxNumerico
        Me._barY17 = New BoxNumerico.BoxNumerico
        Me._ironBox18 = New FerriBox.ferribox
        Me._barX18 = New BoxNumerico.BoxNumerico
        Me._barY18 = New BoxNumerico.BoxNumerico
        Me._ironBox19 = New FerriBox.ferribox
        Me._barX19 = New BoxNumerico.BoxNumerico
        Me._barY19 = New BoxNumerico.BoxNumerico
        Me._ironBox20 = New FerriBox.ferribox
        Me._barX20 = New BoxNumerico.BoxNumerico
        Me._barY20 = New BoxNumerico.BoxNumerico
        Me._ironBox21 = New FerriBox.ferribox
        Me._barX21 = New BoxNumerico.BoxNumerico
        Me._barY21 = New BoxNumerico.BoxNumerico
        Me.ironBox22 = New FerriBox.ferribox
        Me._barX22 = New BoxNumerico.BoxNumerico
        Me._barY22 = New BoxNumerico.BoxNumerico
        Me.ironBox23 = New FerriBox.ferribox
        Me._barX23 = New BoxNumerico.BoxNumerico
        Me._barY23 = New BoxNumerico.BoxNumerico
        Me.ironBox24 = New FerriBox.ferribox
        Me._barX24 = New BoxNumerico.BoxNumerico
        Me._barY24 = New BoxNumerico.BoxNumerico
        Me.ironBox25 = New FerriBox.ferribox
        Me._barX25 = New BoxNumerico.BoxNumerico
        Me._barY25 = New BoxNumerico.BoxNumerico
        Me.ironBox26 = New FerriBox.ferribox
        Me._barX26 = New BoxNumerico.BoxNumerico
        Me._barY26 = New BoxNumerico.BoxNumerico
        Me.ironBox27 = New FerriBox.ferribox
        Me._barX27 = New BoxNumerico.BoxNumerico
        Me._barY27 = New BoxNumerico.BoxNumerico
        Me.ironBox28 = New FerriBox.ferribox
        Me._barX28 = New BoxNumerico.BoxNumerico
        Me._barY28 = New BoxNumerico.BoxNumerico
        Me.ironBox29 = New FerriBox.ferribox
        Me._barX29 = New BoxNumerico.BoxNumerico
        Me.barY29 = New BoxNumerico.BoxNumerico
        Me.ironBox30 = New FerriBox.ferribox
        Me.barX30 = New BoxNumerico.BoxNumerico
        Me.barY30 = New BoxNumerico.BoxNumerico
        Me.ironBox31 = New FerriBox.ferribox
        Me.barX31 = New BoxNumerico.BoxNumerico
        Me.barY31 = New BoxNumerico.BoxNumerico
        Me.ironBox32 = New FerriBox.ferribox
        Me.barX32 = New BoxNumerico.BoxNumerico
        Me.barY32 = New BoxNumerico.BoxNumerico
        Me.ironBox33 = New FerriBox.ferribox
        Me.barX33 = New BoxNumerico.BoxNumerico
        Me.barY33 = New BoxNumerico.BoxNumerico
        Me.ironBox34 = New FerriBox.ferribox
        Me.barX34 = New BoxNumerico.BoxNumerico
        Me.barY34 = New BoxNumerico.BoxNumerico
        Me.ironBox35 = New FerriBox.ferribox
        Me.barX35 = New BoxNumerico.BoxNumerico
        Me.barY35 = New BoxNumerico.BoxNumerico
        Me.ironBox36 = New FerriBox.ferribox
        Me.barX36 = New BoxNumerico.BoxNumerico
        Me.barY36 = New BoxNumerico.BoxNumerico
        Me.ironBox37 = New FerriBox.ferribox
        Me.barX37 = New BoxNumerico.BoxNumerico
        Me.barY37 = New BoxNumerico.BoxNumerico
        Me.ironBox38 = New FerriBox.ferribox
        Me.barX38 = New BoxNumerico.BoxNumerico
        Me.barY38 = New BoxNumerico.BoxNumerico
        Me.ironBox39 = New FerriBox.ferribox
        Me.barX39 = New BoxNumerico.BoxNumerico
        Me.barY39 = New BoxNumerico.BoxNumerico
        Me.ironBox40 = New FerriBox.ferribox
        Me.barX40 = New BoxNumerico.BoxNumerico
        Me.barY40 = New BoxNumerico.BoxNumerico
        Me.ironBox41 = New FerriBox.ferribox
        Me.barX41 = New BoxNumerico.BoxNumerico
        Me.barY41 = New BoxNumerico.BoxNumerico
        Me.ironBox42 = New FerriBox.ferribox
        Me.barX42 = New BoxNumerico.BoxNumerico
        Me.barY42 = New BoxNumerico.BoxNumerico
        Me.ironBox43 = New FerriBox.ferribox
        Me.barX43 = New BoxNumerico.BoxNumerico
        Me.barY43 = New BoxNumerico.BoxNumerico
        Me.ironBox44 = New FerriBox.ferribox
        Me.barX44 = New BoxNumerico.BoxNumerico
        Me.barY44 = New BoxNumerico.BoxNumerico
        Me.ironBox45 = New FerriBox.ferribox
        Me.barX45 = New BoxNumerico.BoxNumerico
        Me.barY45 = New BoxNumerico.BoxNumerico
        Me.ironBox46 = New FerriBox.ferribox
        Me.barX46 = New BoxNumerico.BoxNumerico
        Me.barY46 = New BoxNumerico.BoxNumerico
        Me.ironBox47 = New FerriBox.ferribox
        Me.barX47 = New BoxNumerico.BoxNumerico
        Me.barY47 = New BoxNumerico.BoxNumerico
        Me.ironBox48 = New FerriBox.ferribox
        Me.barX48 = New BoxNumerico.BoxNumerico
        Me.barY48 = New BoxNumerico.BoxNumerico
        Me.ironBox49 = New FerriBox.ferribox
        Me.barX49 = New BoxNumerico.BoxNumerico
        Me.barY49 = New BoxNumerico.BoxNumerico
        Me.ironBox50 = New FerriBox.ferribox
        Me.barX50 = New BoxNumerico.BoxNumerico
        Me.barY50 = New BoxNumerico.BoxNumerico
        Me.ironBox51 = New FerriBox.ferribox
        Me.barX51 = New BoxNumerico.BoxNumerico
        Me.barY51 = New BoxNumerico.BoxNumerico
        Me.ironBox52 = New FerriBox.ferribox
        Me.barX52 = New BoxNumerico.BoxNumerico
        Me.barY52 = New BoxNumerico.BoxNumerico
        Me.ironBox53 = New FerriBox.ferribox
        Me.barX53 = New BoxNumerico.BoxNumerico
        Me.barY53 = New BoxNumerico.BoxNumerico
        Me.ironBox54 = New FerriBox.ferribox
        Me.barX54 = New BoxNumerico.BoxNumerico
        Me.barY54 = New BoxNumerico.BoxNumerico
        Me.ironBox55 = New FerriBox.ferribox
        Me.barX55 = New BoxNumerico.BoxNumerico
        Me.barY55 = New BoxNumerico.BoxNumerico
        Me.ironBox56 = New FerriBox.ferribox
        Me.barX56 = New BoxNumerico.BoxNumerico
        Me.barY56 = New BoxNumerico.BoxNumerico
        Me.ironBox57 = New FerriBox.ferribox
        Me.barX57 = New BoxNumerico.BoxNumerico
        Me.barY57 = New BoxNumerico.BoxNumerico
        Me.ironBox58 = New FerriBox.ferribox
        Me.barX58 = New BoxNumerico.BoxNumerico
        Me.barY58 = New BoxNumerico.BoxNumerico
        Me.ironBox59 = New FerriBox.ferribox
        Me.barX59 = New BoxNumerico.BoxNumerico
        Me.barY59 = New BoxNumerico.BoxNumerico
        Me.ironBox60 = New FerriBox.ferribox
        Me.barX60 = New BoxNumerico.BoxNumerico
        Me.barY60 = New BoxNumerico.BoxNumerico
        Me.fraSollecitazioni = New System.Windows.Forms.GroupBox
        Me.sS1 = New System.Windows.Forms.Label
        Me.stressBox1 = New BoxNumerico.BoxNumerico
        Me.sS2 = New System.Windows.Forms.Label
        Me.stressBox2 = New BoxNumerico.BoxNumerico
        Me.sS3 = New System.Windows.Forms.Label
        Me.stressBox3 = New BoxNumerico.BoxNumerico
        Me.fraMateriali = New System.Windows.Forms.GroupBox
        Me.sMateriali1 = New System.Windows.Forms.Label
        Me.cbClasse = New System.Windows.Forms.ComboBox
        Me.sMateriali2 = New System.Windows.Forms.Label
        Me.cbAcciaio = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.modularRatioComboBox = New System.Windows.Forms.ComboBox
        Me.Lavagna = New System.Windows.Forms.PictureBox
        Me.fraRisultati = New System.Windows.Forms.GroupBox
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.resultBox1 = New BoxNumerico.BoxNumerico
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.resultBox6 = New BoxNumerico.BoxNumerico
        Me.SecondCaptionLabel = New System.Windows.Forms.Label
        Me.resultBox2 = New BoxNumerico.BoxNumerico
        Me.FirstCaptionLabel = New System.Windows.Forms.Label
        Me.resultBox3 = New BoxNumerico.BoxNumerico
        Me.Label12 = New System.Windows.Forms.Label
        Me.resultBox4 = New BoxNumerico.BoxNumerico
        Me.Label13 = New System.Windows.Forms.Label
        Me.resultBox5 = New BoxNumerico.BoxNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.newCaseButton = New System.Windows.Forms.Button
        Me.helpLabel = New System.Windows.Forms.Label
        Me.cmdCalcola = New System.Windows.Forms.Button
        Me.ActionButton = New System.Windows.Forms.Button
        Me.cmdEsci = New System.Windows.Forms.Button
        Me.TabsControl.SuspendLayout()
        Me.InputTab.SuspendLayout()
        Me.reinforcementTabPage.SuspendLayout()
        Me.stressTabPage.SuspendLayout()
        Me.ResultsTab.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.frequentGeometryGroupBox.SuspendLayout()
        Me.fraTipoDiSezione.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fraGeometria.SuspendLayout()
        Me.fraArmature.SuspendLayout()
        Me.fraSollecitazioni.SuspendLayout()
        Me.fraMateriali.SuspendLayout()
        Me.fraRisultati.SuspendLayout()
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabsControl
        '
        Me.TabsControl.Controls.Add(Me.InputTab)
        Me.TabsControl.Controls.Add(Me.reinforcementTabPage)
        Me.TabsControl.Controls.Add(Me.stressTabPage)
        Me.TabsControl.Controls.Add(Me.ResultsTab)
        Me.TabsControl.Location = New System.Drawing.Point(6, 6)
        Me.TabsControl.Name = "TabsControl"
        Me.TabsControl.Size = New System.Drawing.Size(888, 530)
        Me.TabsControl.SelectedIndex = 0
        Me.TabsControl.TabIndex = 1
        '
        'InputTab
        '
        Me.InputTab.Controls.Add(Me.GroupBox2)
        Me.InputTab.Controls.Add(Me.frequentGeometryGroupBox)
        Me.InputTab.Controls.Add(Me.fraGeometria)
        Me.InputTab.Name = "InputTab"
        Me.InputTab.Text = "Geometria"
        Me.InputTab.UseVisualStyleBackColor = True
        Me.InputTab.TabIndex = 2
        '
        'reinforcementTabPage
        '
        Me.reinforcementTabPage.Controls.Add(Me.fraArmature)
        Me.reinforcementTabPage.Name = "reinforcementTabPage"
        Me.reinforcementTabPage.Text = "Armature"
        Me.reinforcementTabPage.UseVisualStyleBackColor = True
        Me.reinforcementTabPage.TabIndex = 3
        '
        'stressTabPage
        '
        Me.stressTabPage.Controls.Add(Me.fraSollecitazioni)
        Me.stressTabPage.Controls.Add(Me.fraMateriali)
        Me.stressTabPage.Name = "stressTabPage"
        Me.stressTabPage.Text = "Sollecitazioni e materiali"
        Me.stressTabPage.UseVisualStyleBackColor = True
        Me.stressTabPage.TabIndex = 4
        '
        'ResultsTab
        '
        Me.ResultsTab.Controls.Add(Me.Lavagna)
        Me.ResultsTab.Controls.Add(Me.fraRisultati)
        Me.ResultsTab.Name = "ResultsTab"
        Me.ResultsTab.Text = "Verifica"
        Me.ResultsTab.UseVisualStyleBackColor = True
        Me.ResultsTab.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.vertexCountBox)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.barCountBox)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.coverBox)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(250, 110)
        Me.GroupBox2.Text = "Dati della sezione"
        Me.GroupBox2.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Numero vertici"
        '
        'vertexCountBox
        '
        Me.vertexCountBox.Location = New System.Drawing.Point(160, 22)
        Me.vertexCountBox.Name = "vertexCountBox"
        Me.vertexCountBox.Size = New System.Drawing.Size(70, 20)
        Me.vertexCountBox.TabIndex = 7
        Me.vertexCountBox.NumeroCifreDecimali = 0
        Me.vertexCountBox.ValoreMinimo = 0
        Me.vertexCountBox.ValoreMassimo = MaxVertexCount
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Numero barre"
        '
        'barCountBox
        '
        Me.barCountBox.Location = New System.Drawing.Point(160, 50)
        Me.barCountBox.Name = "barCountBox"
        Me.barCountBox.Size = New System.Drawing.Size(70, 20)
        Me.barCountBox.TabIndex = 8
        Me.barCountBox.NumeroCifreDecimali = 0
        Me.barCountBox.ValoreMinimo = 0
        Me.barCountBox.ValoreMassimo = MaxBarCount
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Copriferro (cm)"
        '
        'coverBox
        '
        Me.coverBox.Location = New System.Drawing.Point(160, 78)
        Me.coverBox.Name = "coverBox"
        Me.coverBox.Size = New System.Drawing.Size(70, 20)
        Me.coverBox.TabIndex = 9
        Me.coverBox.ValoreMinimo = 0
        '
        'frequentGeometryGroupBox
        '
        Me.frequentGeometryGroupBox.Controls.Add(Me.fraTipoDiSezione)
        Me.frequentGeometryGroupBox.Controls.Add(Me.GroupBox1)
        Me.frequentGeometryGroupBox.Controls.Add(Me.coordinateCalcButton)
        Me.frequentGeometryGroupBox.Location = New System.Drawing.Point(6, 122)
        Me.frequentGeometryGroupBox.Name = "frequentGeometryGroupBox"
        Me.frequentGeometryGroupBox.Size = New System.Drawing.Size(250, 370)
        Me.frequentGeometryGroupBox.Text = "Sezioni frequenti"
        Me.frequentGeometryGroupBox.TabIndex = 10
        '
        'fraTipoDiSezione
        '
        Me.fraTipoDiSezione.Controls.Add(Me.option1)
        Me.fraTipoDiSezione.Controls.Add(Me.option2)
        Me.fraTipoDiSezione.Controls.Add(Me.option3)
        Me.fraTipoDiSezione.Controls.Add(Me.option4)
        Me.fraTipoDiSezione.Location = New System.Drawing.Point(8, 18)
        Me.fraTipoDiSezione.Name = "fraTipoDiSezione"
        Me.fraTipoDiSezione.Size = New System.Drawing.Size(234, 110)
        Me.fraTipoDiSezione.Text = "Tipo di sezione"
        Me.fraTipoDiSezione.TabIndex = 11
        '
        'option1
        '
        Me.option1.Location = New System.Drawing.Point(10, 18)
        Me.option1.Name = "option1"
        Me.option1.Size = New System.Drawing.Size(200, 20)
        Me.option1.Text = "Rettangolare"
        Me.option1.TabIndex = 12
        '
        'option2
        '
        Me.option2.Location = New System.Drawing.Point(10, 40)
        Me.option2.Name = "option2"
        Me.option2.Size = New System.Drawing.Size(200, 20)
        Me.option2.Text = "a T"
        Me.option2.TabIndex = 13
        '
        'option3
        '
        Me.option3.Location = New System.Drawing.Point(10, 62)
        Me.option3.Name = "option3"
        Me.option3.Size = New System.Drawing.Size(200, 20)
        Me.option3.Text = "a T rovescia"
        Me.option3.TabIndex = 14
        '
        'option4
        '
        Me.option4.Location = New System.Drawing.Point(10, 84)
        Me.option4.Name = "option4"
        Me.option4.Size = New System.Drawing.Size(200, 20)
        Me.option4.Text = "a doppio T"
        Me.option4.TabIndex = 15
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DimensionLabel1)
        Me.GroupBox1.Controls.Add(Me.groupValue1)
        Me.GroupBox1.Controls.Add(Me.DimensionLabel2)
        Me.GroupBox1.Controls.Add(Me.groupValue2)
        Me.GroupBox1.Controls.Add(Me.DimensionLabel3)
        Me.GroupBox1.Controls.Add(Me.groupValue3)
        Me.GroupBox1.Controls.Add(Me.DimensionLabel4)
        Me.GroupBox1.Controls.Add(Me.groupValue4)
        Me.GroupBox1.Controls.Add(Me.DimensionLabel5)
        Me.GroupBox1.Controls.Add(Me.groupValue5)
        Me.GroupBox1.Controls.Add(Me.DimensionLabel6)
        Me.GroupBox1.Controls.Add(Me.groupValue6)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 190)
        Me.GroupBox1.Text = "Dimensioni (cm)"
        Me.GroupBox1.TabIndex = 16
        '
        'DimensionLabel1
        '
        Me.DimensionLabel1.Location = New System.Drawing.Point(8, 24)
        Me.DimensionLabel1.Name = "DimensionLabel1"
        Me.DimensionLabel1.AutoSize = True
        Me.DimensionLabel1.Text = "Larghezza ala superiore"
        '
        'groupValue1
        '
        Me.groupValue1.Location = New System.Drawing.Point(160, 20)
        Me.groupValue1.Name = "groupValue1"
        Me.groupValue1.Size = New System.Drawing.Size(60, 20)
        Me.groupValue1.TabIndex = 17
        '
        'DimensionLabel2
        '
        Me.DimensionLabel2.Location = New System.Drawing.Point(8, 52)
        Me.DimensionLabel2.Name = "DimensionLabel2"
        Me.DimensionLabel2.AutoSize = True
        Me.DimensionLabel2.Text = "Larghezza anima"
        '
        'groupValue2
        '
        Me.groupValue2.Location = New System.Drawing.Point(160, 48)
        Me.groupValue2.Name = "groupValue2"
        Me.groupValue2.Size = New System.Drawing.Size(60, 20)
        Me.groupValue2.TabIndex = 18
        '
        'DimensionLabel3
        '
        Me.DimensionLabel3.Location = New System.Drawing.Point(8, 80)
        Me.DimensionLabel3.Name = "DimensionLabel3"
        Me.DimensionLabel3.AutoSize = True
        Me.DimensionLabel3.Text = "Larghezza ala inferiore"
        '
        'groupValue3
        '
        Me.groupValue3.Location = New System.Drawing.Point(160, 76)
        Me.groupValue3.Name = "groupValue3"
        Me.groupValue3.Size = New System.Drawing.Size(60, 20)
        Me.groupValue3.TabIndex = 19
        '
        'DimensionLabel4
        '
        Me.DimensionLabel4.Location = New System.Drawing.Point(8, 108)
        Me.DimensionLabel4.Name = "DimensionLabel4"
        Me.DimensionLabel4.AutoSize = True
        Me.DimensionLabel4.Text = "Altezza totale"
        '
        'groupValue4
        '
        Me.groupValue4.Location = New System.Drawing.Point(160, 104)
        Me.groupValue4.Name = "groupValue4"
        Me.groupValue4.Size = New System.Drawing.Size(60, 20)
        Me.groupValue4.TabIndex = 20
        '
        'DimensionLabel5
        '
        Me.DimensionLabel5.Location = New System.Drawing.Point(8, 136)
        Me.DimensionLabel5.Name = "DimensionLabel5"
        Me.DimensionLabel5.AutoSize = True
        Me.DimensionLabel5.Text = "Spessore ala superiore"
        '
        'groupValue5
        '
        Me.groupValue5.Location = New System.Drawing.Point(160, 132)
        Me.groupValue5.Name = "groupValue5"
        Me.groupValue5.Size = New System.Drawing.Size(60, 20)
        Me.groupValue5.TabIndex = 21
        '
        'DimensionLabel6
        '
        Me.DimensionLabel6.Location = New System.Drawing.Point(8, 164)
        Me.DimensionLabel6.Name = "DimensionLabel6"
        Me.DimensionLabel6.AutoSize = True
        Me.DimensionLabel6.Text = "Spessore ala inferiore"
        '
        'groupValue6
        '
        Me.groupValue6.Location = New System.Drawing.Point(160, 160)
        Me.groupValue6.Name = "totalBox"
        Me.groupValue6.Size = New System.Drawing.Size(60, 20)
        Me.groupValue6.TabIndex = 22
        '
        'coordinateCalcButton
        '
        Me.coordinateCalcButton.Location = New System.Drawing.Point(8, 328)
        Me.coordinateCalcButton.Name = "coordinateCalcButton"
        Me.coordinateCalcButton.Size = New System.Drawing.Size(234, 30)
        Me.coordinateCalcButton.Text = "Calcola coordinate"
        Me.coordinateCalcButton.UseVisualStyleBackColor = True
        Me.coordinateCalcButton.TabIndex = 23
        '
        'fraGeometria
        '
        Me.fraGeometria.Controls.Add(Me.vertexX1)
        Me.fraGeometria.Controls.Add(Me.vertexY1)
        Me.fraGeometria.Controls.Add(Me.vertexX2)
        Me.fraGeometria.Controls.Add(Me.vertexY2)
        Me.fraGeometria.Controls.Add(Me.vertexX3)
        Me.fraGeometria.Controls.Add(Me.vertexY3)
        Me.fraGeometria.Controls.Add(Me.vertexX4)
        Me.fraGeometria.Controls.Add(Me.vertexY4)
        Me.fraGeometria.Controls.Add(Me.vertexX5)
        Me.fraGeometria.Controls.Add(Me.vertexY5)
        Me.fraGeometria.Controls.Add(Me.vertexX6)
        Me.fraGeometria.Controls.Add(Me.vertexY6)
        Me.fraGeometria.Controls.Add(Me.vertexX7)
        Me.fraGeometria.Controls.Add(Me.vertexY7)
        Me.fraGeometria.Controls.Add(Me.vertexX8)
        Me.fraGeometria.Controls.Add(Me.vertexY8)
        Me.fraGeometria.Controls.Add(Me.vertexX9)
        Me.fraGeometria.Controls.Add(Me.vertexY9)
        Me.fraGeometria.Controls.Add(Me.vertexX10)
        Me.fraGeometria.Controls.Add(Me.vertexY10)
        Me.fraGeometria.Controls.Add(Me.vertexX11)
        Me.fraGeometria.Controls.Add(Me.vertexY11)
        Me.fraGeometria.Controls.Add(Me.vertexX12)
        Me.fraGeometria.Controls.Add(Me.vertexY12)
        Me.fraGeometria.Controls.Add(Me._vertexX13)
        Me.fraGeometria.Controls.Add(Me._vertexY13)
        Me.fraGeometria.Controls.Add(Me._vertexX14)
        Me.fraGeometria.Controls.Add(Me._vertexY14)
        Me.fraGeometria.Controls.Add(Me._vertexX15)
        Me.fraGeometria.Controls.Add(Me._vertexY15)
        Me.fraGeometria.Controls.Add(Me._vertexX16)
        Me.fraGeometria.Controls.Add(Me._vertexY16)
        Me.fraGeometria.Controls.Add(Me._vertexX17)
        Me.fraGeometria.Controls.Add(Me._vertexY17)
        Me.fraGeometria.Controls.Add(Me._vertexX18)
        Me.fraGeometria.Controls.Add(Me._vertexY18)
        Me.fraGeometria.Controls.Add(Me._vertexX19)
        Me.fraGeometria.Controls.Add(Me._vertexY19)
        Me.fraGeometria.Controls.Add(Me._vertexX20)
        Me.fraGeometria.Controls.Add(Me._vertexY20)
        Me.fraGeometria.Controls.Add(Me._vertexX21)
        Me.fraGeometria.Controls.Add(Me._vertexY21)
        Me.fraGeometria.Controls.Add(Me._vertexX22)
        Me.fraGeometria.Controls.Add(Me._vertexY22)
        Me.fraGeometria.Controls.Add(Me._vertexX23)
        Me.fraGeometria.Controls.Add(Me._vertexY23)
        Me.fraGeometria.Controls.Add(Me._vertexX24)
        Me.fraGeometria.Controls.Add(Me._vertexY24)
        Me.fraGeometria.Controls.Add(Me._vertexX25)
        Me.fraGeometria.Controls.Add(Me._vertexY25)
        Me.fraGeometria.Controls.Add(Me._vertexX26)
        Me.fraGeometria.Controls.Add(Me._vertexY26)
        Me.fraGeometria.Controls.Add(Me._vertexX27)
        Me.fraGeometria.Controls.Add(Me._vertexY27)
        Me.fraGeometria.Controls.Add(Me._vertexX28)
        Me.fraGeometria.Controls.Add(Me._vertexY28)
        Me.fraGeometria.Controls.Add(Me._vertexX29)
        Me.fraGeometria.Controls.Add(Me._vertexY29)
        Me.fraGeometria.Controls.Add(Me._vertexX30)
        Me.fraGeometria.Controls.Add(Me._vertexY30)
        Me.fraGeometria.Controls.Add(Me._vertexX31)
        Me.fraGeometria.Controls.Add(Me._vertexY31)
        Me.fraGeometria.Controls.Add(Me._vertexX32)
        Me.fraGeometria.Controls.Add(Me._vertexY32)
        Me.fraGeometria.Controls.Add(Me._vertexX33)
        Me.fraGeometria.Controls.Add(Me._vertexY33)
        Me.fraGeometria.Controls.Add(Me._vertexX34)
        Me.fraGeometria.Controls.Add(Me._vertexY34)
        Me.fraGeometria.Controls.Add(Me.vertexX35)
        Me.fraGeometria.Controls.Add(Me.vertexY35)
        Me.fraGeometria.Controls.Add(Me.vertexX36)
        Me.fraGeometria.Controls.Add(Me.vertexY36)
        Me.fraGeometria.Controls.Add(Me.vertexX37)
        Me.fraGeometria.Controls.Add(Me.vertexY37)
        Me.fraGeometria.Controls.Add(Me.vertexX38)
        Me.fraGeometria.Controls.Add(Me.vertexY38)
        Me.fraGeometria.Controls.Add(Me.vertexX39)
        Me.fraGeometria.Controls.Add(Me.vertexY39)
        Me.fraGeometria.Controls.Add(Me.vertexX40)
        Me.fraGeometria.Controls.Add(Me.vertexY40)
        Me.fraGeometria.Location = New System.Drawing.Point(262, 6)
        Me.fraGeometria.Name = "fraGeometria"
        Me.fraGeometria.Size = New System.Drawing.Size(612, 486)
        Me.fraGeometria.Text = "Vertici: X e Y (cm)"
        Me.fraGeometria.TabIndex = 24
        ' intestazioni delle colonne e numeri di riga
        For i As Integer = 0 To 3
            Me.fraGeometria.Controls.Add(New System.Windows.Forms.Label With {.Text = "n.", .AutoSize = True, .Location = New System.Drawing.Point(10 + 150 * i, 22)})
            Me.fraGeometria.Controls.Add(New System.Windows.Forms.Label With {.Text = "X", .AutoSize = True, .Location = New System.Drawing.Point(38 + 150 * i, 22)})
            Me.fraGeometria.Controls.Add(New System.Windows.Forms.Label With {.Text = "Y", .AutoSize = True, .Location = New System.Drawing.Point(94 + 150 * i, 22)})
        Next
        For i As Integer = 1 To 40
            Me.fraGeometria.Controls.Add(New System.Windows.Forms.Label With {.Text = i.ToString, .AutoSize = True, .Location = New System.Drawing.Point(10 + 150 * ((i - 1) \ 10), 46 + 28 * ((i - 1) Mod 10))})
        Next
        ' caselle delle righe: X e Y dei vertici
        Me.vertexX1.Location = New System.Drawing.Point(38, 42)
        Me.vertexX1.Name = "WidthBox"
        Me.vertexX1.Size = New System.Drawing.Size(50, 20)
        Me.vertexX1.TabIndex = 25
        Me.vertexY1.Location = New System.Drawing.Point(94, 42)
        Me.vertexY1.Name = "PressureBox"
        Me.vertexY1.Size = New System.Drawing.Size(50, 20)
        Me.vertexY1.TabIndex = 26
        Me.vertexX2.Location = New System.Drawing.Point(38, 70)
        Me.vertexX2.Name = "TemperatureBox"
        Me.vertexX2.Size = New System.Drawing.Size(50, 20)
        Me.vertexX2.TabIndex = 27
        Me.vertexY2.Location = New System.Drawing.Point(94, 70)
        Me.vertexY2.Name = "WeightBox"
        Me.vertexY2.Size = New System.Drawing.Size(50, 20)
        Me.vertexY2.TabIndex = 28
        Me.vertexX3.Location = New System.Drawing.Point(38, 98)
        Me.vertexX3.Name = "DensityBox"
        Me.vertexX3.Size = New System.Drawing.Size(50, 20)
        Me.vertexX3.TabIndex = 29
        Me.vertexY3.Location = New System.Drawing.Point(94, 98)
        Me.vertexY3.Name = "MassBox"
        Me.vertexY3.Size = New System.Drawing.Size(50, 20)
        Me.vertexY3.TabIndex = 30
        Me.vertexX4.Location = New System.Drawing.Point(38, 126)
        Me.vertexX4.Name = "ApexBox"
        Me.vertexX4.Size = New System.Drawing.Size(50, 20)
        Me.vertexX4.TabIndex = 31
        Me.vertexY4.Location = New System.Drawing.Point(94, 126)
        Me.vertexY4.Name = "SlantBox"
        Me.vertexY4.Size = New System.Drawing.Size(50, 20)
        Me.vertexY4.TabIndex = 32
        Me.vertexX5.Location = New System.Drawing.Point(38, 154)
        Me.vertexX5.Name = "ChordBox"
        Me.vertexX5.Size = New System.Drawing.Size(50, 20)
        Me.vertexX5.TabIndex = 33
        Me.vertexY5.Location = New System.Drawing.Point(94, 154)
        Me.vertexY5.Name = "ApothemBox"
        Me.vertexY5.Size = New System.Drawing.Size(50, 20)
        Me.vertexY5.TabIndex = 34
        Me.vertexX6.Location = New System.Drawing.Point(38, 182)
        Me.vertexX6.Name = "SurfaceBox"
        Me.vertexX6.Size = New System.Drawing.Size(50, 20)
        Me.vertexX6.TabIndex = 35
        Me.vertexY6.Location = New System.Drawing.Point(94, 182)
        Me.vertexY6.Name = "VolumeBox"
        Me.vertexY6.Size = New System.Drawing.Size(50, 20)
        Me.vertexY6.TabIndex = 36
        Me.vertexX7.Location = New System.Drawing.Point(38, 210)
        Me.vertexX7.Name = "AngleBox"
        Me.vertexX7.Size = New System.Drawing.Size(50, 20)
        Me.vertexX7.TabIndex = 37
        Me.vertexY7.Location = New System.Drawing.Point(94, 210)
        Me.vertexY7.Name = "CircumferenceBox"
        Me.vertexY7.Size = New System.Drawing.Size(50, 20)
        Me.vertexY7.TabIndex = 38
        Me.vertexX8.Location = New System.Drawing.Point(38, 238)
        Me.vertexX8.Name = "DiameterBox"
        Me.vertexX8.Size = New System.Drawing.Size(50, 20)
        Me.vertexX8.TabIndex = 39
        Me.vertexY8.Location = New System.Drawing.Point(94, 238)
        Me.vertexY8.Name = "SideBox"
        Me.vertexY8.Size = New System.Drawing.Size(50, 20)
        Me.vertexY8.TabIndex = 40
        Me.vertexX9.Location = New System.Drawing.Point(38, 266)
        Me.vertexX9.Name = "BaseBox"
        Me.vertexX9.Size = New System.Drawing.Size(50, 20)
        Me.vertexX9.TabIndex = 41
        Me.vertexY9.Location = New System.Drawing.Point(94, 266)
        Me.vertexY9.Name = "RadiusBox"
        Me.vertexY9.Size = New System.Drawing.Size(50, 20)
        Me.vertexY9.TabIndex = 42
        Me.vertexX10.Location = New System.Drawing.Point(38, 294)
        Me.vertexX10.Name = "PerimeterBox"
        Me.vertexX10.Size = New System.Drawing.Size(50, 20)
        Me.vertexX10.TabIndex = 43
        Me.vertexY10.Location = New System.Drawing.Point(94, 294)
        Me.vertexY10.Name = "AreaBox"
        Me.vertexY10.Size = New System.Drawing.Size(50, 20)
        Me.vertexY10.TabIndex = 44
        Me.vertexX11.Location = New System.Drawing.Point(188, 42)
        Me.vertexX11.Name = "vertexX11"
        Me.vertexX11.Size = New System.Drawing.Size(50, 20)
        Me.vertexX11.TabIndex = 45
        Me.vertexY11.Location = New System.Drawing.Point(244, 42)
        Me.vertexY11.Name = "vertexY11"
        Me.vertexY11.Size = New System.Drawing.Size(50, 20)
        Me.vertexY11.TabIndex = 46
        Me.vertexX12.Location = New System.Drawing.Point(188, 70)
        Me.vertexX12.Name = "vertexX12"
        Me.vertexX12.Size = New System.Drawing.Size(50, 20)
        Me.vertexX12.TabIndex = 47
        Me.vertexY12.Location = New System.Drawing.Point(244, 70)
        Me.vertexY12.Name = "vertexY12"
        Me.vertexY12.Size = New System.Drawing.Size(50, 20)
        Me.vertexY12.TabIndex = 48
        Me._vertexX13.Location = New System.Drawing.Point(188, 98)
        Me._vertexX13.Name = "_vertexX13"
        Me._vertexX13.Size = New System.Drawing.Size(50, 20)
        Me._vertexX13.TabIndex = 49
        Me._vertexY13.Location = New System.Drawing.Point(244, 98)
        Me._vertexY13.Name = "_vertexY13"
        Me._vertexY13.Size = New System.Drawing.Size(50, 20)
        Me._vertexY13.TabIndex = 50
        Me._vertexX14.Location = New System.Drawing.Point(188, 126)
        Me._vertexX14.Name = "_vertexX14"
        Me._vertexX14.Size = New System.Drawing.Size(50, 20)
        Me._vertexX14.TabIndex = 51
        Me._vertexY14.Location = New System.Drawing.Point(244, 126)
        Me._vertexY14.Name = "_vertexY14"
        Me._vertexY14.Size = New System.Drawing.Size(50, 20)
        Me._vertexY14.TabIndex = 52
        Me._vertexX15.Location = New System.Drawing.Point(188, 154)
        Me._vertexX15.Name = "_vertexX15"
        Me._vertexX15.Size = New System.Drawing.Size(50, 20)
        Me._vertexX15.TabIndex = 53
        Me._vertexY15.Location = New System.Drawing.Point(244, 154)
        Me._vertexY15.Name = "_vertexY15"
        Me._vertexY15.Size = New System.Drawing.Size(50, 20)
        Me._vertexY15.TabIndex = 54
        Me._vertexX16.Location = New System.Drawing.Point(188, 182)
        Me._vertexX16.Name = "_vertexX16"
        Me._vertexX16.Size = New System.Drawing.Size(50, 20)
        Me._vertexX16.TabIndex = 55
        Me._vertexY16.Location = New System.Drawing.Point(244, 182)
        Me._vertexY16.Name = "_vertexY16"
        Me._vertexY16.Size = New System.Drawing.Size(50, 20)
        Me._vertexY16.TabIndex = 56
        Me._vertexX17.Location = New System.Drawing.Point(188, 210)
        Me._vertexX17.Name = "_vertexX17"
        Me._vertexX17.Size = New System.Drawing.Size(50, 20)
        Me._vertexX17.TabIndex = 57
        Me._vertexY17.Location = New System.Drawing.Point(244, 210)
        Me._vertexY17.Name = "_vertexY17"
        Me._vertexY17.Size = New System.Drawing.Size(50, 20)
        Me._vertexY17.TabIndex = 58
        Me._vertexX18.Location = New System.Drawing.Point(188, 238)
        Me._vertexX18.Name = "_vertexX18"
        Me._vertexX18.Size = New System.Drawing.Size(50, 20)
        Me._vertexX18.TabIndex = 59
        Me._vertexY18.Location = New System.Drawing.Point(244, 238)
        Me._vertexY18.Name = "_vertexY18"
        Me._vertexY18.Size = New System.Drawing.Size(50, 20)
        Me._vertexY18.TabIndex = 60
        Me._vertexX19.Location = New System.Drawing.Point(188, 266)
        Me._vertexX19.Name = "_vertexX19"
        Me._vertexX19.Size = New System.Drawing.Size(50, 20)
        Me._vertexX19.TabIndex = 61
        Me._vertexY19.Location = New System.Drawing.Point(244, 266)
        Me._vertexY19.Name = "_vertexY19"
        Me._vertexY19.Size = New System.Drawing.Size(50, 20)
        Me._vertexY19.TabIndex = 62
        Me._vertexX20.Location = New System.Drawing.Point(188, 294)
        Me._vertexX20.Name = "_vertexX20"
        Me._vertexX20.Size = New System.Drawing.Size(50, 20)
        Me._vertexX20.TabIndex = 63
        Me._vertexY20.Location = New System.Drawing.Point(244, 294)
        Me._vertexY20.Name = "_vertexY20"
        Me._vertexY20.Size = New System.Drawing.Size(50, 20)
        Me._vertexY20.TabIndex = 64
        Me._vertexX21.Location = New System.Drawing.Point(338, 42)
        Me._vertexX21.Name = "_vertexX21"
        Me._vertexX21.Size = New System.Drawing.Size(50, 20)
        Me._vertexX21.TabIndex = 65
        Me._vertexY21.Location = New System.Drawing.Point(394, 42)
        Me._vertexY21.Name = "_vertexY21"
        Me._vertexY21.Size = New System.Drawing.Size(50, 20)
        Me._vertexY21.TabIndex = 66
        Me._vertexX22.Location = New System.Drawing.Point(338, 70)
        Me._vertexX22.Name = "_vertexX22"
        Me._vertexX22.Size = New System.Drawing.Size(50, 20)
        Me._vertexX22.TabIndex = 67
        Me._vertexY22.Location = New System.Drawing.Point(394, 70)
        Me._vertexY22.Name = "_vertexY22"
        Me._vertexY22.Size = New System.Drawing.Size(50, 20)
        Me._vertexY22.TabIndex = 68
        Me._vertexX23.Location = New System.Drawing.Point(338, 98)
        Me._vertexX23.Name = "_vertexX23"
        Me._vertexX23.Size = New System.Drawing.Size(50, 20)
        Me._vertexX23.TabIndex = 69
        Me._vertexY23.Location = New System.Drawing.Point(394, 98)
        Me._vertexY23.Name = "_vertexY23"
        Me._vertexY23.Size = New System.Drawing.Size(50, 20)
        Me._vertexY23.TabIndex = 70
        Me._vertexX24.Location = New System.Drawing.Point(338, 126)
        Me._vertexX24.Name = "_vertexX24"
        Me._vertexX24.Size = New System.Drawing.Size(50, 20)
        Me._vertexX24.TabIndex = 71
        Me._vertexY24.Location = New System.Drawing.Point(394, 126)
        Me._vertexY24.Name = "_vertexY24"
        Me._vertexY24.Size = New System.Drawing.Size(50, 20)
        Me._vertexY24.TabIndex = 72
        Me._vertexX25.Location = New System.Drawing.Point(338, 154)
        Me._vertexX25.Name = "_vertexX25"
        Me._vertexX25.Size = New System.Drawing.Size(50, 20)
        Me._vertexX25.TabIndex = 73
        Me._vertexY25.Location = New System.Drawing.Point(394, 154)
        Me._vertexY25.Name = "_vertexY25"
        Me._vertexY25.Size = New System.Drawing.Size(50, 20)
        Me._vertexY25.TabIndex = 74
        Me._vertexX26.Location = New System.Drawing.Point(338, 182)
        Me._vertexX26.Name = "_vertexX26"
        Me._vertexX26.Size = New System.Drawing.Size(50, 20)
        Me._vertexX26.TabIndex = 75
        Me._vertexY26.Location = New System.Drawing.Point(394, 182)
        Me._vertexY26.Name = "_vertexY26"
        Me._vertexY26.Size = New System.Drawing.Size(50, 20)
        Me._vertexY26.TabIndex = 76
        Me._vertexX27.Location = New System.Drawing.Point(338, 210)
        Me._vertexX27.Name = "_vertexX27"
        Me._vertexX27.Size = New System.Drawing.Size(50, 20)
        Me._vertexX27.TabIndex = 77
        Me._vertexY27.Location = New System.Drawing.Point(394, 210)
        Me._vertexY27.Name = "_vertexY27"
        Me._vertexY27.Size = New System.Drawing.Size(50, 20)
        Me._vertexY27.TabIndex = 78
        Me._vertexX28.Location = New System.Drawing.Point(338, 238)
        Me._vertexX28.Name = "_vertexX28"
        Me._vertexX28.Size = New System.Drawing.Size(50, 20)
        Me._vertexX28.TabIndex = 79
        Me._vertexY28.Location = New System.Drawing.Point(394, 238)
        Me._vertexY28.Name = "_vertexY28"
        Me._vertexY28.Size = New System.Drawing.Size(50, 20)
        Me._vertexY28.TabIndex = 80
        Me._vertexX29.Location = New System.Drawing.Point(338, 266)
        Me._vertexX29.Name = "_vertexX29"
        Me._vertexX29.Size = New System.Drawing.Size(50, 20)
        Me._vertexX29.TabIndex = 81
        Me._vertexY29.Location = New System.Drawing.Point(394, 266)
        Me._vertexY29.Name = "_vertexY29"
        Me._vertexY29.Size = New System.Drawing.Size(50, 20)
        Me._vertexY29.TabIndex = 82
        Me._vertexX30.Location = New System.Drawing.Point(338, 294)
        Me._vertexX30.Name = "_vertexX30"
        Me._vertexX30.Size = New System.Drawing.Size(50, 20)
        Me._vertexX30.TabIndex = 83
        Me._vertexY30.Location = New System.Drawing.Point(394, 294)
        Me._vertexY30.Name = "_vertexY30"
        Me._vertexY30.Size = New System.Drawing.Size(50, 20)
        Me._vertexY30.TabIndex = 84
        Me._vertexX31.Location = New System.Drawing.Point(488, 42)
        Me._vertexX31.Name = "_vertexX31"
        Me._vertexX31.Size = New System.Drawing.Size(50, 20)
        Me._vertexX31.TabIndex = 85
        Me._vertexY31.Location = New System.Drawing.Point(544, 42)
        Me._vertexY31.Name = "_vertexY31"
        Me._vertexY31.Size = New System.Drawing.Size(50, 20)
        Me._vertexY31.TabIndex = 86
        Me._vertexX32.Location = New System.Drawing.Point(488, 70)
        Me._vertexX32.Name = "_vertexX32"
        Me._vertexX32.Size = New System.Drawing.Size(50, 20)
        Me._vertexX32.TabIndex = 87
        Me._vertexY32.Location = New System.Drawing.Point(544, 70)
        Me._vertexY32.Name = "_vertexY32"
        Me._vertexY32.Size = New System.Drawing.Size(50, 20)
        Me._vertexY32.TabIndex = 88
        Me._vertexX33.Location = New System.Drawing.Point(488, 98)
        Me._vertexX33.Name = "_vertexX33"
        Me._vertexX33.Size = New System.Drawing.Size(50, 20)
        Me._vertexX33.TabIndex = 89
        Me._vertexY33.Location = New System.Drawing.Point(544, 98)
        Me._vertexY33.Name = "_vertexY33"
        Me._vertexY33.Size = New System.Drawing.Size(50, 20)
        Me._vertexY33.TabIndex = 90
        Me._vertexX34.Location = New System.Drawing.Point(488, 126)
        Me._vertexX34.Name = "_vertexX34"
        Me._vertexX34.Size = New System.Drawing.Size(50, 20)
        Me._vertexX34.TabIndex = 91
        Me._vertexY34.Location = New System.Drawing.Point(544, 126)
        Me._vertexY34.Name = "OffsetBox"
        Me._vertexY34.Size = New System.Drawing.Size(50, 20)
        Me._vertexY34.TabIndex = 92
        Me.vertexX35.Location = New System.Drawing.Point(488, 154)
        Me.vertexX35.Name = "FactorBox"
        Me.vertexX35.Size = New System.Drawing.Size(50, 20)
        Me.vertexX35.TabIndex = 93
        Me.vertexY35.Location = New System.Drawing.Point(544, 154)
        Me.vertexY35.Name = "MassRatioBox"
        Me.vertexY35.Size = New System.Drawing.Size(50, 20)
        Me.vertexY35.TabIndex = 94
        Me.vertexX36.Location = New System.Drawing.Point(488, 182)
        Me.vertexX36.Name = "CurrentBox"
        Me.vertexX36.Size = New System.Drawing.Size(50, 20)
        Me.vertexX36.TabIndex = 95
        Me.vertexY36.Location = New System.Drawing.Point(544, 182)
        Me.vertexY36.Name = "VoltageBox"
        Me.vertexY36.Size = New System.Drawing.Size(50, 20)
        Me.vertexY36.TabIndex = 96
        Me.vertexX37.Location = New System.Drawing.Point(488, 210)
        Me.vertexX37.Name = "FrequencyBox"
        Me.vertexX37.Size = New System.Drawing.Size(50, 20)
        Me.vertexX37.TabIndex = 97
        Me.vertexY37.Location = New System.Drawing.Point(544, 210)
        Me.vertexY37.Name = "PowerBox"
        Me.vertexY37.Size = New System.Drawing.Size(50, 20)
        Me.vertexY37.TabIndex = 98
        Me.vertexX38.Location = New System.Drawing.Point(488, 238)
        Me.vertexX38.Name = "EnergyBox"
        Me.vertexX38.Size = New System.Drawing.Size(50, 20)
        Me.vertexX38.TabIndex = 99
        Me.vertexY38.Location = New System.Drawing.Point(544, 238)
        Me.vertexY38.Name = "ForceBox"
        Me.vertexY38.Size = New System.Drawing.Size(50, 20)
        Me.vertexY38.TabIndex = 100
        Me.vertexX39.Location = New System.Drawing.Point(488, 266)
        Me.vertexX39.Name = "MomentBox"
        Me.vertexX39.Size = New System.Drawing.Size(50, 20)
        Me.vertexX39.TabIndex = 101
        Me.vertexY39.Location = New System.Drawing.Point(544, 266)
        Me.vertexY39.Name = "DistanceBox"
        Me.vertexY39.Size = New System.Drawing.Size(50, 20)
        Me.vertexY39.TabIndex = 102
        Me.vertexX40.Location = New System.Drawing.Point(488, 294)
        Me.vertexX40.Name = "TimeBox"
        Me.vertexX40.Size = New System.Drawing.Size(50, 20)
        Me.vertexX40.TabIndex = 103
        Me.vertexY40.Location = New System.Drawing.Point(544, 294)
        Me.vertexY40.Name = "SpeedBox"
        Me.vertexY40.Size = New System.Drawing.Size(50, 20)
        Me.vertexY40.TabIndex = 104
        '
        'fraArmature
        '
        Me.fraArmature.Controls.Add(Me.ironBox1)
        Me.fraArmature.Controls.Add(Me.barX1)
        Me.fraArmature.Controls.Add(Me.barY1)
        Me.fraArmature.Controls.Add(Me.ironBox2)
        Me.fraArmature.Controls.Add(Me.barX2)
        Me.fraArmature.Controls.Add(Me.barY2)
        Me.fraArmature.Controls.Add(Me.ironBox3)
        Me.fraArmature.Controls.Add(Me.barX3)
        Me.fraArmature.Controls.Add(Me.barY3)
        Me.fraArmature.Controls.Add(Me.ironBox4)
        Me.fraArmature.Controls.Add(Me.barX4)
        Me.fraArmature.Controls.Add(Me.barY4)
        Me.fraArmature.Controls.Add(Me.ironBox5)
        Me.fraArmature.Controls.Add(Me.barX5)
        Me.fraArmature.Controls.Add(Me.barY5)
        Me.fraArmature.Controls.Add(Me.ironBox6)
        Me.fraArmature.Controls.Add(Me.barX6)
        Me.fraArmature.Controls.Add(Me.barY6)
        Me.fraArmature.Controls.Add(Me.ironBox7)
        Me.fraArmature.Controls.Add(Me.barX7)
        Me.fraArmature.Controls.Add(Me.barY7)
        Me.fraArmature.Controls.Add(Me.ironBox8)
        Me.fraArmature.Controls.Add(Me.barX8)
        Me.fraArmature.Controls.Add(Me.barY8)
        Me.fraArmature.Controls.Add(Me.ironBox9)
        Me.fraArmature.Controls.Add(Me.barX9)
        Me.fraArmature.Controls.Add(Me.barY9)
        Me.fraArmature.Controls.Add(Me.ironBox10)
        Me.fraArmature.Controls.Add(Me.barX10)
        Me.fraArmature.Controls.Add(Me.barY10)
        Me.fraArmature.Controls.Add(Me.ironBox11)
        Me.fraArmature.Controls.Add(Me.barX11)
        Me.fraArmature.Controls.Add(Me.barY11)
        Me.fraArmature.Controls.Add(Me._ironBox12)
        Me.fraArmature.Controls.Add(Me.barX12)
        Me.fraArmature.Controls.Add(Me.barY12)
        Me.fraArmature.Controls.Add(Me._ironBox13)
        Me.fraArmature.Controls.Add(Me._barX13)
        Me.fraArmature.Controls.Add(Me._barY13)
        Me.fraArmature.Controls.Add(Me._ironBox14)
        Me.fraArmature.Controls.Add(Me._barX14)
        Me.fraArmature.Controls.Add(Me._barY14)
        Me.fraArmature.Controls.Add(Me._ironBox15)
        Me.fraArmature.Controls.Add(Me._barX15)
        Me.fraArmature.Controls.Add(Me._barY15)
        Me.fraArmature.Controls.Add(Me._ironBox16)
        Me.fraArmature.Controls.Add(Me._barX16)
        Me.fraArmature.Controls.Add(Me._barY16)
        Me.fraArmature.Controls.Add(Me._ironBox17)
        Me.fraArmature.Controls.Add(Me._barX17)
        Me.fraArmature.Controls.Add(Me._barY17)
        Me.fraArmature.Controls.Add(Me._ironBox18)
        Me.fraArmature.Controls.Add(Me._barX18)
        Me.fraArmature.Controls.Add(Me._barY18)
        Me.fraArmature.Controls.Add(Me._ironBox19)
        Me.fraArmature.Controls.Add(Me._barX19)
        Me.fraArmature.Controls.Add(Me._barY19)
        Me.fraArmature.Controls.Add(Me._ironBox20)
        Me.fraArmature.Controls.Add(Me._barX20)
        Me.fraArmature.Controls.Add(Me._barY20)
        Me.fraArmature.Controls.Add(Me._ironBox21)
        Me.fraArmature.Controls.Add(Me._barX21)
        Me.fraArmature.Controls.Add(Me._barY21)
        Me.fraArmature.Controls.Add(Me.ironBox22)
        Me.fraArmature.Controls.Add(Me._barX22)
        Me.fraArmature.Controls.Add(Me._barY22)
        Me.fraArmature.Controls.Add(Me.ironBox23)
        Me.fraArmature.Controls.Add(Me._barX23)
        Me.fraArmature.Controls.Add(Me._barY23)
        Me.fraArmature.Controls.Add(Me.ironBox24)
        Me.fraArmature.Controls.Add(Me._barX24)
        Me.fraArmature.Controls.Add(Me._barY24)
        Me.fraArmature.Controls.Add(Me.ironBox25)
        Me.fraArmature.Controls.Add(Me._barX25)
        Me.fraArmature.Controls.Add(Me._barY25)
        Me.fraArmature.Controls.Add(Me.ironBox26)
        Me.fraArmature.Controls.Add(Me._barX26)
        Me.fraArmature.Controls.Add(Me._barY26)
        Me.fraArmature.Controls.Add(Me.ironBox27)
        Me.fraArmature.Controls.Add(Me._barX27)
        Me.fraArmature.Controls.Add(Me._barY27)
        Me.fraArmature.Controls.Add(Me.ironBox28)
        Me.fraArmature.Controls.Add(Me._barX28)
        Me.fraArmature.Controls.Add(Me._barY28)
        Me.fraArmature.Controls.Add(Me.ironBox29)
        Me.fraArmature.Controls.Add(Me._barX29)
        Me.fraArmature.Controls.Add(Me.barY29)
        Me.fraArmature.Controls.Add(Me.ironBox30)
        Me.fraArmature.Controls.Add(Me.barX30)
        Me.fraArmature.Controls.Add(Me.barY30)
        Me.fraArmature.Controls.Add(Me.ironBox31)
        Me.fraArmature.Controls.Add(Me.barX31)
        Me.fraArmature.Controls.Add(Me.barY31)
        Me.fraArmature.Controls.Add(Me.ironBox32)
        Me.fraArmature.Controls.Add(Me.barX32)
        Me.fraArmature.Controls.Add(Me.barY32)
        Me.fraArmature.Controls.Add(Me.ironBox33)
        Me.fraArmature.Controls.Add(Me.barX33)
        Me.fraArmature.Controls.Add(Me.barY33)
        Me.fraArmature.Controls.Add(Me.ironBox34)
        Me.fraArmature.Controls.Add(Me.barX34)
        Me.fraArmature.Controls.Add(Me.barY34)
        Me.fraArmature.Controls.Add(Me.ironBox35)
        Me.fraArmature.Controls.Add(Me.barX35)
        Me.fraArmature.Controls.Add(Me.barY35)
        Me.fraArmature.Controls.Add(Me.ironBox36)
        Me.fraArmature.Controls.Add(Me.barX36)
        Me.fraArmature.Controls.Add(Me.barY36)
        Me.fraArmature.Controls.Add(Me.ironBox37)
        Me.fraArmature.Controls.Add(Me.barX37)
        Me.fraArmature.Controls.Add(Me.barY37)
        Me.fraArmature.Controls.Add(Me.ironBox38)
        Me.fraArmature.Controls.Add(Me.barX38)
        Me.fraArmature.Controls.Add(Me.barY38)
        Me.fraArmature.Controls.Add(Me.ironBox39)
        Me.fraArmature.Controls.Add(Me.barX39)
        Me.fraArmature.Controls.Add(Me.barY39)
        Me.fraArmature.Controls.Add(Me.ironBox40)
        Me.fraArmature.Controls.Add(Me.barX40)
        Me.fraArmature.Controls.Add(Me.barY40)
        Me.fraArmature.Controls.Add(Me.ironBox41)
        Me.fraArmature.Controls.Add(Me.barX41)
        Me.fraArmature.Controls.Add(Me.barY41)
        Me.fraArmature.Controls.Add(Me.ironBox42)
        Me.fraArmature.Controls.Add(Me.barX42)
        Me.fraArmature.Controls.Add(Me.barY42)
        Me.fraArmature.Controls.Add(Me.ironBox43)
        Me.fraArmature.Controls.Add(Me.barX43)
        Me.fraArmature.Controls.Add(Me.barY43)
        Me.fraArmature.Controls.Add(Me.ironBox44)
        Me.fraArmature.Controls.Add(Me.barX44)
        Me.fraArmature.Controls.Add(Me.barY44)
        Me.fraArmature.Controls.Add(Me.ironBox45)
        Me.fraArmature.Controls.Add(Me.barX45)
        Me.fraArmature.Controls.Add(Me.barY45)
        Me.fraArmature.Controls.Add(Me.ironBox46)
        Me.fraArmature.Controls.Add(Me.barX46)
        Me.fraArmature.Controls.Add(Me.barY46)
        Me.fraArmature.Controls.Add(Me.ironBox47)
        Me.fraArmature.Controls.Add(Me.barX47)
        Me.fraArmature.Controls.Add(Me.barY47)
        Me.fraArmature.Controls.Add(Me.ironBox48)
        Me.fraArmature.Controls.Add(Me.barX48)
        Me.fraArmature.Controls.Add(Me.barY48)
        Me.fraArmature.Controls.Add(Me.ironBox49)
        Me.fraArmature.Controls.Add(Me.barX49)
        Me.fraArmature.Controls.Add(Me.barY49)
        Me.fraArmature.Controls.Add(Me.ironBox50)
        Me.fraArmature.Controls.Add(Me.barX50)
        Me.fraArmature.Controls.Add(Me.barY50)
        Me.fraArmature.Controls.Add(Me.ironBox51)
        Me.fraArmature.Controls.Add(Me.barX51)
        Me.fraArmature.Controls.Add(Me.barY51)
        Me.fraArmature.Controls.Add(Me.ironBox52)
        Me.fraArmature.Controls.Add(Me.barX52)
        Me.fraArmature.Controls.Add(Me.barY52)
        Me.fraArmature.Controls.Add(Me.ironBox53)
        Me.fraArmature.Controls.Add(Me.barX53)
        Me.fraArmature.Controls.Add(Me.barY53)
        Me.fraArmature.Controls.Add(Me.ironBox54)
        Me.fraArmature.Controls.Add(Me.barX54)
        Me.fraArmature.Controls.Add(Me.barY54)
        Me.fraArmature.Controls.Add(Me.ironBox55)
        Me.fraArmature.Controls.Add(Me.barX55)
        Me.fraArmature.Controls.Add(Me.barY55)
        Me.fraArmature.Controls.Add(Me.ironBox56)
        Me.fraArmature.Controls.Add(Me.barX56)
        Me.fraArmature.Controls.Add(Me.barY56)
        Me.fraArmature.Controls.Add(Me.ironBox57)
        Me.fraArmature.Controls.Add(Me.barX57)
        Me.fraArmature.Controls.Add(Me.barY57)
        Me.fraArmature.Controls.Add(Me.ironBox58)
        Me.fraArmature.Controls.Add(Me.barX58)
        Me.fraArmature.Controls.Add(Me.barY58)
        Me.fraArmature.Controls.Add(Me.ironBox59)
        Me.fraArmature.Controls.Add(Me.barX59)
        Me.fraArmature.Controls.Add(Me.barY59)
        Me.fraArmature.Controls.Add(Me.ironBox60)
        Me.fraArmature.Controls.Add(Me.barX60)
        Me.fraArmature.Controls.Add(Me.barY60)
        Me.fraArmature.Location = New System.Drawing.Point(6, 6)
        Me.fraArmature.Name = "fraArmature"
        Me.fraArmature.Size = New System.Drawing.Size(868, 486)
        Me.fraArmature.Text = "Barre: ferri (es. 1F16), X e Y (cm)"
        Me.fraArmature.TabIndex = 105
        ' intestazioni delle colonne e numeri di riga
        For i As Integer = 0 To 3
            Me.fraArmature.Controls.Add(New System.Windows.Forms.Label With {.Text = "n.", .AutoSize = True, .Location = New System.Drawing.Point(10 + 214 * i, 22)})
            Me.fraArmature.Controls.Add(New System.Windows.Forms.Label With {.Text = "Ferri", .AutoSize = True, .Location = New System.Drawing.Point(38 + 214 * i, 22)})
            Me.fraArmature.Controls.Add(New System.Windows.Forms.Label With {.Text = "X", .AutoSize = True, .Location = New System.Drawing.Point(112 + 214 * i, 22)})
            Me.fraArmature.Controls.Add(New System.Windows.Forms.Label With {.Text = "Y", .AutoSize = True, .Location = New System.Drawing.Point(162 + 214 * i, 22)})
        Next
        For i As Integer = 1 To 60
            Me.fraArmature.Controls.Add(New System.Windows.Forms.Label With {.Text = i.ToString, .AutoSize = True, .Location = New System.Drawing.Point(10 + 214 * ((i - 1) \ 15), 46 + 28 * ((i - 1) Mod 15))})
        Next
        ' caselle delle righe: ferri, X e Y delle barre
        Me.ironBox1.Location = New System.Drawing.Point(38, 42)
        Me.ironBox1.Name = "ironBox1"
        Me.ironBox1.Size = New System.Drawing.Size(70, 20)
        Me.ironBox1.TabIndex = 106
        Me.barX1.Location = New System.Drawing.Point(112, 42)
        Me.barX1.Name = "barX1"
        Me.barX1.Size = New System.Drawing.Size(46, 20)
        Me.barX1.TabIndex = 107
        Me.barY1.Location = New System.Drawing.Point(162, 42)
        Me.barY1.Name = "barY1"
        Me.barY1.Size = New System.Drawing.Size(46, 20)
        Me.barY1.TabIndex = 108
        Me.ironBox2.Location = New System.Drawing.Point(38, 70)
        Me.ironBox2.Name = "ironBox2"
        Me.ironBox2.Size = New System.Drawing.Size(70, 20)
        Me.ironBox2.TabIndex = 109
        Me.barX2.Location = New System.Drawing.Point(112, 70)
        Me.barX2.Name = "barX2"
        Me.barX2.Size = New System.Drawing.Size(46, 20)
        Me.barX2.TabIndex = 110
        Me.barY2.Location = New System.Drawing.Point(162, 70)
        Me.barY2.Name = "barY2"
        Me.barY2.Size = New System.Drawing.Size(46, 20)
        Me.barY2.TabIndex = 111
        Me.ironBox3.Location = New System.Drawing.Point(38, 98)
        Me.ironBox3.Name = "ironBox3"
        Me.ironBox3.Size = New System.Drawing.Size(70, 20)
        Me.ironBox3.TabIndex = 112
        Me.barX3.Location = New System.Drawing.Point(112, 98)
        Me.barX3.Name = "barX3"
        Me.barX3.Size = New System.Drawing.Size(46, 20)
        Me.barX3.TabIndex = 113
        Me.barY3.Location = New System.Drawing.Point(162, 98)
        Me.barY3.Name = "barY3"
        Me.barY3.Size = New System.Drawing.Size(46, 20)
        Me.barY3.TabIndex = 114
        Me.ironBox4.Location = New System.Drawing.Point(38, 126)
        Me.ironBox4.Name = "ironBox4"
        Me.ironBox4.Size = New System.Drawing.Size(70, 20)
        Me.ironBox4.TabIndex = 115
        Me.barX4.Location = New System.Drawing.Point(112, 126)
        Me.barX4.Name = "barX4"
        Me.barX4.Size = New System.Drawing.Size(46, 20)
        Me.barX4.TabIndex = 116
        Me.barY4.Location = New System.Drawing.Point(162, 126)
        Me.barY4.Name = "barY4"
        Me.barY4.Size = New System.Drawing.Size(46, 20)
        Me.barY4.TabIndex = 117
        Me.ironBox5.Location = New System.Drawing.Point(38, 154)
        Me.ironBox5.Name = "ironBox5"
        Me.ironBox5.Size = New System.Drawing.Size(70, 20)
        Me.ironBox5.TabIndex = 118
        Me.barX5.Location = New System.Drawing.Point(112, 154)
        Me.barX5.Name = "barX5"
        Me.barX5.Size = New System.Drawing.Size(46, 20)
        Me.barX5.TabIndex = 119
        Me.barY5.Location = New System.Drawing.Point(162, 154)
        Me.barY5.Name = "barY5"
        Me.barY5.Size = New System.Drawing.Size(46, 20)
        Me.barY5.TabIndex = 120
        Me.ironBox6.Location = New System.Drawing.Point(38, 182)
        Me.ironBox6.Name = "ironBox6"
        Me.ironBox6.Size = New System.Drawing.Size(70, 20)
        Me.ironBox6.TabIndex = 121
        Me.barX6.Location = New System.Drawing.Point(112, 182)
        Me.barX6.Name = "barX6"
        Me.barX6.Size = New System.Drawing.Size(46, 20)
        Me.barX6.TabIndex = 122
        Me.barY6.Location = New System.Drawing.Point(162, 182)
        Me.barY6.Name = "barY6"
        Me.barY6.Size = New System.Drawing.Size(46, 20)
        Me.barY6.TabIndex = 123
        Me.ironBox7.Location = New System.Drawing.Point(38, 210)
        Me.ironBox7.Name = "ironBox7"
        Me.ironBox7.Size = New System.Drawing.Size(70, 20)
        Me.ironBox7.TabIndex = 124
        Me.barX7.Location = New System.Drawing.Point(112, 210)
        Me.barX7.Name = "barX7"
        Me.barX7.Size = New System.Drawing.Size(46, 20)
        Me.barX7.TabIndex = 125
        Me.barY7.Location = New System.Drawing.Point(162, 210)
        Me.barY7.Name = "barY7"
        Me.barY7.Size = New System.Drawing.Size(46, 20)
        Me.barY7.TabIndex = 126
        Me.ironBox8.Location = New System.Drawing.Point(38, 238)
        Me.ironBox8.Name = "ironBox8"
        Me.ironBox8.Size = New System.Drawing.Size(70, 20)
        Me.ironBox8.TabIndex = 127
        Me.barX8.Location = New System.Drawing.Point(112, 238)
        Me.barX8.Name = "barX8"
        Me.barX8.Size = New System.Drawing.Size(46, 20)
        Me.barX8.TabIndex = 128
        Me.barY8.Location = New System.Drawing.Point(162, 238)
        Me.barY8.Name = "barY8"
        Me.barY8.Size = New System.Drawing.Size(46, 20)
        Me.barY8.TabIndex = 129
        Me.ironBox9.Location = New System.Drawing.Point(38, 266)
        Me.ironBox9.Name = "ironBox9"
        Me.ironBox9.Size = New System.Drawing.Size(70, 20)
        Me.ironBox9.TabIndex = 130
        Me.barX9.Location = New System.Drawing.Point(112, 266)
        Me.barX9.Name = "barX9"
        Me.barX9.Size = New System.Drawing.Size(46, 20)
        Me.barX9.TabIndex = 131
        Me.barY9.Location = New System.Drawing.Point(162, 266)
        Me.barY9.Name = "barY9"
        Me.barY9.Size = New System.Drawing.Size(46, 20)
        Me.barY9.TabIndex = 132
        Me.ironBox10.Location = New System.Drawing.Point(38, 294)
        Me.ironBox10.Name = "ironBox10"
        Me.ironBox10.Size = New System.Drawing.Size(70, 20)
        Me.ironBox10.TabIndex = 133
        Me.barX10.Location = New System.Drawing.Point(112, 294)
        Me.barX10.Name = "barX10"
        Me.barX10.Size = New System.Drawing.Size(46, 20)
        Me.barX10.TabIndex = 134
        Me.barY10.Location = New System.Drawing.Point(162, 294)
        Me.barY10.Name = "barY10"
        Me.barY10.Size = New System.Drawing.Size(46, 20)
        Me.barY10.TabIndex = 135
        Me.ironBox11.Location = New System.Drawing.Point(38, 322)
        Me.ironBox11.Name = "ironBox11"
        Me.ironBox11.Size = New System.Drawing.Size(70, 20)
        Me.ironBox11.TabIndex = 136
        Me.barX11.Location = New System.Drawing.Point(112, 322)
        Me.barX11.Name = "barX11"
        Me.barX11.Size = New System.Drawing.Size(46, 20)
        Me.barX11.TabIndex = 137
        Me.barY11.Location = New System.Drawing.Point(162, 322)
        Me.barY11.Name = "barY11"
        Me.barY11.Size = New System.Drawing.Size(46, 20)
        Me.barY11.TabIndex = 138
        Me._ironBox12.Location = New System.Drawing.Point(38, 350)
        Me._ironBox12.Name = "_ironBox12"
        Me._ironBox12.Size = New System.Drawing.Size(70, 20)
        Me._ironBox12.TabIndex = 139
        Me.barX12.Location = New System.Drawing.Point(112, 350)
        Me.barX12.Name = "barX12"
        Me.barX12.Size = New System.Drawing.Size(46, 20)
        Me.barX12.TabIndex = 140
        Me.barY12.Location = New System.Drawing.Point(162, 350)
        Me.barY12.Name = "barY12"
        Me.barY12.Size = New System.Drawing.Size(46, 20)
        Me.barY12.TabIndex = 141
        Me._ironBox13.Location = New System.Drawing.Point(38, 378)
        Me._ironBox13.Name = "_ironBox13"
        Me._ironBox13.Size = New System.Drawing.Size(70, 20)
        Me._ironBox13.TabIndex = 142
        Me._barX13.Location = New System.Drawing.Point(112, 378)
        Me._barX13.Name = "_barX13"
        Me._barX13.Size = New System.Drawing.Size(46, 20)
        Me._barX13.TabIndex = 143
        Me._barY13.Location = New System.Drawing.Point(162, 378)
        Me._barY13.Name = "_barY13"
        Me._barY13.Size = New System.Drawing.Size(46, 20)
        Me._barY13.TabIndex = 144
        Me._ironBox14.Location = New System.Drawing.Point(38, 406)
        Me._ironBox14.Name = "_ironBox14"
        Me._ironBox14.Size = New System.Drawing.Size(70, 20)
        Me._ironBox14.TabIndex = 145
        Me._barX14.Location = New System.Drawing.Point(112, 406)
        Me._barX14.Name = "_barX14"
        Me._barX14.Size = New System.Drawing.Size(46, 20)
        Me._barX14.TabIndex = 146
        Me._barY14.Location = New System.Drawing.Point(162, 406)
        Me._barY14.Name = "_barY14"
        Me._barY14.Size = New System.Drawing.Size(46, 20)
        Me._barY14.TabIndex = 147
        Me._ironBox15.Location = New System.Drawing.Point(38, 434)
        Me._ironBox15.Name = "_ironBox15"
        Me._ironBox15.Size = New System.Drawing.Size(70, 20)
        Me._ironBox15.TabIndex = 148
        Me._barX15.Location = New System.Drawing.Point(112, 434)
        Me._barX15.Name = "_barX15"
        Me._barX15.Size = New System.Drawing.Size(46, 20)
        Me._barX15.TabIndex = 149
        Me._barY15.Location = New System.Drawing.Point(162, 434)
        Me._barY15.Name = "_barY15"
        Me._barY15.Size = New System.Drawing.Size(46, 20)
        Me._barY15.TabIndex = 150
        Me._ironBox16.Location = New System.Drawing.Point(252, 42)
        Me._ironBox16.Name = "_ironBox16"
        Me._ironBox16.Size = New System.Drawing.Size(70, 20)
        Me._ironBox16.TabIndex = 151
        Me._barX16.Location = New System.Drawing.Point(326, 42)
        Me._barX16.Name = "_barX16"
        Me._barX16.Size = New System.Drawing.Size(46, 20)
        Me._barX16.TabIndex = 152
        Me._barY16.Location = New System.Drawing.Point(376, 42)
        Me._barY16.Name = "_barY16"
        Me._barY16.Size = New System.Drawing.Size(46, 20)
        Me._barY16.TabIndex = 153
        Me._ironBox17.Location = New System.Drawing.Point(252, 70)
        Me._ironBox17.Name = "_ironBox17"
        Me._ironBox17.Size = New System.Drawing.Size(70, 20)
        Me._ironBox17.TabIndex = 154
        Me._barX17.Location = New System.Drawing.Point(326, 70)
        Me._barX17.Name = "_barX17"
        Me._barX17.Size = New System.Drawing.Size(46, 20)
        Me._barX17.TabIndex = 155
        Me._barY17.Location = New System.Drawing.Point(376, 70)
        Me._barY17.Name = "_barY17"
        Me._barY17.Size = New System.Drawing.Size(46, 20)
        Me._barY17.TabIndex = 156
        Me._ironBox18.Location = New System.Drawing.Point(252, 98)
        Me._ironBox18.Name = "_ironBox18"
        Me._ironBox18.Size = New System.Drawing.Size(70, 20)
        Me._ironBox18.TabIndex = 157
        Me._barX18.Location = New System.Drawing.Point(326, 98)
        Me._barX18.Name = "_barX18"
        Me._barX18.Size = New System.Drawing.Size(46, 20)
        Me._barX18.TabIndex = 158
        Me._barY18.Location = New System.Drawing.Point(376, 98)
        Me._barY18.Name = "_barY18"
        Me._barY18.Size = New System.Drawing.Size(46, 20)
        Me._barY18.TabIndex = 159
        Me._ironBox19.Location = New System.Drawing.Point(252, 126)
        Me._ironBox19.Name = "_ironBox19"
        Me._ironBox19.Size = New System.Drawing.Size(70, 20)
        Me._ironBox19.TabIndex = 160
        Me._barX19.Location = New System.Drawing.Point(326, 126)
        Me._barX19.Name = "_barX19"
        Me._barX19.Size = New System.Drawing.Size(46, 20)
        Me._barX19.TabIndex = 161
        Me._barY19.Location = New System.Drawing.Point(376, 126)
        Me._barY19.Name = "_barY19"
        Me._barY19.Size = New System.Drawing.Size(46, 20)
        Me._barY19.TabIndex = 162
        Me._ironBox20.Location = New System.Drawing.Point(252, 154)
        Me._ironBox20.Name = "_ironBox20"
        Me._ironBox20.Size = New System.Drawing.Size(70, 20)
        Me._ironBox20.TabIndex = 163
        Me._barX20.Location = New System.Drawing.Point(326, 154)
        Me._barX20.Name = "_barX20"
        Me._barX20.Size = New System.Drawing.Size(46, 20)
        Me._barX20.TabIndex = 164
        Me._barY20.Location = New System.Drawing.Point(376, 154)
        Me._barY20.Name = "_barY20"
        Me._barY20.Size = New System.Drawing.Size(46, 20)
        Me._barY20.TabIndex = 165
        Me._ironBox21.Location = New System.Drawing.Point(252, 182)
        Me._ironBox21.Name = "_ironBox21"
        Me._ironBox21.Size = New System.Drawing.Size(70, 20)
        Me._ironBox21.TabIndex = 166
        Me._barX21.Location = New System.Drawing.Point(326, 182)
        Me._barX21.Name = "_barX21"
        Me._barX21.Size = New System.Drawing.Size(46, 20)
        Me._barX21.TabIndex = 167
        Me._barY21.Location = New System.Drawing.Point(376, 182)
        Me._barY21.Name = "_barY21"
        Me._barY21.Size = New System.Drawing.Size(46, 20)
        Me._barY21.TabIndex = 168
        Me.ironBox22.Location = New System.Drawing.Point(252, 210)
        Me.ironBox22.Name = "ironBox22"
        Me.ironBox22.Size = New System.Drawing.Size(70, 20)
        Me.ironBox22.TabIndex = 169
        Me._barX22.Location = New System.Drawing.Point(326, 210)
        Me._barX22.Name = "_barX22"
        Me._barX22.Size = New System.Drawing.Size(46, 20)
        Me._barX22.TabIndex = 170
        Me._barY22.Location = New System.Drawing.Point(376, 210)
        Me._barY22.Name = "_barY22"
        Me._barY22.Size = New System.Drawing.Size(46, 20)
        Me._barY22.TabIndex = 171
        Me.ironBox23.Location = New System.Drawing.Point(252, 238)
        Me.ironBox23.Name = "ironBox23"
        Me.ironBox23.Size = New System.Drawing.Size(70, 20)
        Me.ironBox23.TabIndex = 172
        Me._barX23.Location = New System.Drawing.Point(326, 238)
        Me._barX23.Name = "_barX23"
        Me._barX23.Size = New System.Drawing.Size(46, 20)
        Me._barX23.TabIndex = 173
        Me._barY23.Location = New System.Drawing.Point(376, 238)
        Me._barY23.Name = "_barY23"
        Me._barY23.Size = New System.Drawing.Size(46, 20)
        Me._barY23.TabIndex = 174
        Me.ironBox24.Location = New System.Drawing.Point(252, 266)
        Me.ironBox24.Name = "ironBox24"
        Me.ironBox24.Size = New System.Drawing.Size(70, 20)
        Me.ironBox24.TabIndex = 175
        Me._barX24.Location = New System.Drawing.Point(326, 266)
        Me._barX24.Name = "_barX24"
        Me._barX24.Size = New System.Drawing.Size(46, 20)
        Me._barX24.TabIndex = 176
        Me._barY24.Location = New System.Drawing.Point(376, 266)
        Me._barY24.Name = "_barY24"
        Me._barY24.Size = New System.Drawing.Size(46, 20)
        Me._barY24.TabIndex = 177
        Me.ironBox25.Location = New System.Drawing.Point(252, 294)
        Me.ironBox25.Name = "ironBox25"
        Me.ironBox25.Size = New System.Drawing.Size(70, 20)
        Me.ironBox25.TabIndex = 178
        Me._barX25.Location = New System.Drawing.Point(326, 294)
        Me._barX25.Name = "_barX25"
        Me._barX25.Size = New System.Drawing.Size(46, 20)
        Me._barX25.TabIndex = 179
        Me._barY25.Location = New System.Drawing.Point(376, 294)
        Me._barY25.Name = "_barY25"
        Me._barY25.Size = New System.Drawing.Size(46, 20)
        Me._barY25.TabIndex = 180
        Me.ironBox26.Location = New System.Drawing.Point(252, 322)
        Me.ironBox26.Name = "ironBox26"
        Me.ironBox26.Size = New System.Drawing.Size(70, 20)
        Me.ironBox26.TabIndex = 181
        Me._barX26.Location = New System.Drawing.Point(326, 322)
        Me._barX26.Name = "_barX26"
        Me._barX26.Size = New System.Drawing.Size(46, 20)
        Me._barX26.TabIndex = 182
        Me._barY26.Location = New System.Drawing.Point(376, 322)
        Me._barY26.Name = "_barY26"
        Me._barY26.Size = New System.Drawing.Size(46, 20)
        Me._barY26.TabIndex = 183
        Me.ironBox27.Location = New System.Drawing.Point(252, 350)
        Me.ironBox27.Name = "ironBox27"
        Me.ironBox27.Size = New System.Drawing.Size(70, 20)
        Me.ironBox27.TabIndex = 184
        Me._barX27.Location = New System.Drawing.Point(326, 350)
        Me._barX27.Name = "_barX27"
        Me._barX27.Size = New System.Drawing.Size(46, 20)
        Me._barX27.TabIndex = 185
        Me._barY27.Location = New System.Drawing.Point(376, 350)
        Me._barY27.Name = "_barY27"
        Me._barY27.Size = New System.Drawing.Size(46, 20)
        Me._barY27.TabIndex = 186
        Me.ironBox28.Location = New System.Drawing.Point(252, 378)
        Me.ironBox28.Name = "ironBox28"
        Me.ironBox28.Size = New System.Drawing.Size(70, 20)
        Me.ironBox28.TabIndex = 187
        Me._barX28.Location = New System.Drawing.Point(326, 378)
        Me._barX28.Name = "_barX28"
        Me._barX28.Size = New System.Drawing.Size(46, 20)
        Me._barX28.TabIndex = 188
        Me._barY28.Location = New System.Drawing.Point(376, 378)
        Me._barY28.Name = "_barY28"
        Me._barY28.Size = New System.Drawing.Size(46, 20)
        Me._barY28.TabIndex = 189
        Me.ironBox29.Location = New System.Drawing.Point(252, 406)
        Me.ironBox29.Name = "ironBox29"
        Me.ironBox29.Size = New System.Drawing.Size(70, 20)
        Me.ironBox29.TabIndex = 190
        Me._barX29.Location = New System.Drawing.Point(326, 406)
        Me._barX29.Name = "_barX29"
        Me._barX29.Size = New System.Drawing.Size(46, 20)
        Me._barX29.TabIndex = 191
        Me.barY29.Location = New System.Drawing.Point(376, 406)
        Me.barY29.Name = "barY29"
        Me.barY29.Size = New System.Drawing.Size(46, 20)
        Me.barY29.TabIndex = 192
        Me.ironBox30.Location = New System.Drawing.Point(252, 434)
        Me.ironBox30.Name = "ironBox30"
        Me.ironBox30.Size = New System.Drawing.Size(70, 20)
        Me.ironBox30.TabIndex = 193
        Me.barX30.Location = New System.Drawing.Point(326, 434)
        Me.barX30.Name = "barX30"
        Me.barX30.Size = New System.Drawing.Size(46, 20)
        Me.barX30.TabIndex = 194
        Me.barY30.Location = New System.Drawing.Point(376, 434)
        Me.barY30.Name = "barY30"
        Me.barY30.Size = New System.Drawing.Size(46, 20)
        Me.barY30.TabIndex = 195
        Me.ironBox31.Location = New System.Drawing.Point(466, 42)
        Me.ironBox31.Name = "ironBox31"
        Me.ironBox31.Size = New System.Drawing.Size(70, 20)
        Me.ironBox31.TabIndex = 196
        Me.barX31.Location = New System.Drawing.Point(540, 42)
        Me.barX31.Name = "barX31"
        Me.barX31.Size = New System.Drawing.Size(46, 20)
        Me.barX31.TabIndex = 197
        Me.barY31.Location = New System.Drawing.Point(590, 42)
        Me.barY31.Name = "barY31"
        Me.barY31.Size = New System.Drawing.Size(46, 20)
        Me.barY31.TabIndex = 198
        Me.ironBox32.Location = New System.Drawing.Point(466, 70)
        Me.ironBox32.Name = "ironBox32"
        Me.ironBox32.Size = New System.Drawing.Size(70, 20)
        Me.ironBox32.TabIndex = 199
        Me.barX32.Location = New System.Drawing.Point(540, 70)
        Me.barX32.Name = "barX32"
        Me.barX32.Size = New System.Drawing.Size(46, 20)
        Me.barX32.TabIndex = 200
        Me.barY32.Location = New System.Drawing.Point(590, 70)
        Me.barY32.Name = "barY32"
        Me.barY32.Size = New System.Drawing.Size(46, 20)
        Me.barY32.TabIndex = 201
        Me.ironBox33.Location = New System.Drawing.Point(466, 98)
        Me.ironBox33.Name = "ironBox33"
        Me.ironBox33.Size = New System.Drawing.Size(70, 20)
        Me.ironBox33.TabIndex = 202
        Me.barX33.Location = New System.Drawing.Point(540, 98)
        Me.barX33.Name = "barX33"
        Me.barX33.Size = New System.Drawing.Size(46, 20)
        Me.barX33.TabIndex = 203
        Me.barY33.Location = New System.Drawing.Point(590, 98)
        Me.barY33.Name = "barY33"
        Me.barY33.Size = New System.Drawing.Size(46, 20)
        Me.barY33.TabIndex = 204
        Me.ironBox34.Location = New System.Drawing.Point(466, 126)
        Me.ironBox34.Name = "ironBox34"
        Me.ironBox34.Size = New System.Drawing.Size(70, 20)
        Me.ironBox34.TabIndex = 205
        Me.barX34.Location = New System.Drawing.Point(540, 126)
        Me.barX34.Name = "barX34"
        Me.barX34.Size = New System.Drawing.Size(46, 20)
        Me.barX34.TabIndex = 206
        Me.barY34.Location = New System.Drawing.Point(590, 126)
        Me.barY34.Name = "barY34"
        Me.barY34.Size = New System.Drawing.Size(46, 20)
        Me.barY34.TabIndex = 207
        Me.ironBox35.Location = New System.Drawing.Point(466, 154)
        Me.ironBox35.Name = "ironBox35"
        Me.ironBox35.Size = New System.Drawing.Size(70, 20)
        Me.ironBox35.TabIndex = 208
        Me.barX35.Location = New System.Drawing.Point(540, 154)
        Me.barX35.Name = "barX35"
        Me.barX35.Size = New System.Drawing.Size(46, 20)
        Me.barX35.TabIndex = 209
        Me.barY35.Location = New System.Drawing.Point(590, 154)
        Me.barY35.Name = "barY35"
        Me.barY35.Size = New System.Drawing.Size(46, 20)
        Me.barY35.TabIndex = 210
        Me.ironBox36.Location = New System.Drawing.Point(466, 182)
        Me.ironBox36.Name = "ironBox36"
        Me.ironBox36.Size = New System.Drawing.Size(70, 20)
        Me.ironBox36.TabIndex = 211
        Me.barX36.Location = New System.Drawing.Point(540, 182)
        Me.barX36.Name = "barX36"
        Me.barX36.Size = New System.Drawing.Size(46, 20)
        Me.barX36.TabIndex = 212
        Me.barY36.Location = New System.Drawing.Point(590, 182)
        Me.barY36.Name = "barY36"
        Me.barY36.Size = New System.Drawing.Size(46, 20)
        Me.barY36.TabIndex = 213
        Me.ironBox37.Location = New System.Drawing.Point(466, 210)
        Me.ironBox37.Name = "ironBox37"
        Me.ironBox37.Size = New System.Drawing.Size(70, 20)
        Me.ironBox37.TabIndex = 214
        Me.barX37.Location = New System.Drawing.Point(540, 210)
        Me.barX37.Name = "barX37"
        Me.barX37.Size = New System.Drawing.Size(46, 20)
        Me.barX37.TabIndex = 215
        Me.barY37.Location = New System.Drawing.Point(590, 210)
        Me.barY37.Name = "barY37"
        Me.barY37.Size = New System.Drawing.Size(46, 20)
        Me.barY37.TabIndex = 216
        Me.ironBox38.Location = New System.Drawing.Point(466, 238)
        Me.ironBox38.Name = "ironBox38"
        Me.ironBox38.Size = New System.Drawing.Size(70, 20)
        Me.ironBox38.TabIndex = 217
        Me.barX38.Location = New System.Drawing.Point(540, 238)
        Me.barX38.Name = "barX38"
        Me.barX38.Size = New System.Drawing.Size(46, 20)
        Me.barX38.TabIndex = 218
        Me.barY38.Location = New System.Drawing.Point(590, 238)
        Me.barY38.Name = "barY38"
        Me.barY38.Size = New System.Drawing.Size(46, 20)
        Me.barY38.TabIndex = 219
        Me.ironBox39.Location = New System.Drawing.Point(466, 266)
        Me.ironBox39.Name = "ironBox39"
        Me.ironBox39.Size = New System.Drawing.Size(70, 20)
        Me.ironBox39.TabIndex = 220
        Me.barX39.Location = New System.Drawing.Point(540, 266)
        Me.barX39.Name = "barX39"
        Me.barX39.Size = New System.Drawing.Size(46, 20)
        Me.barX39.TabIndex = 221
        Me.barY39.Location = New System.Drawing.Point(590, 266)
        Me.barY39.Name = "barY39"
        Me.barY39.Size = New System.Drawing.Size(46, 20)
        Me.barY39.TabIndex = 222
        Me.ironBox40.Location = New System.Drawing.Point(466, 294)
        Me.ironBox40.Name = "ironBox40"
        Me.ironBox40.Size = New System.Drawing.Size(70, 20)
        Me.ironBox40.TabIndex = 223
        Me.barX40.Location = New System.Drawing.Point(540, 294)
        Me.barX40.Name = "barX40"
        Me.barX40.Size = New System.Drawing.Size(46, 20)
        Me.barX40.TabIndex = 224
        Me.barY40.Location = New System.Drawing.Point(590, 294)
        Me.barY40.Name = "barY40"
        Me.barY40.Size = New System.Drawing.Size(46, 20)
        Me.barY40.TabIndex = 225
        Me.ironBox41.Location = New System.Drawing.Point(466, 322)
        Me.ironBox41.Name = "ironBox41"
        Me.ironBox41.Size = New System.Drawing.Size(70, 20)
        Me.ironBox41.TabIndex = 226
        Me.barX41.Location = New System.Drawing.Point(540, 322)
        Me.barX41.Name = "barX41"
        Me.barX41.Size = New System.Drawing.Size(46, 20)
        Me.barX41.TabIndex = 227
        Me.barY41.Location = New System.Drawing.Point(590, 322)
        Me.barY41.Name = "barY41"
        Me.barY41.Size = New System.Drawing.Size(46, 20)
        Me.barY41.TabIndex = 228
        Me.ironBox42.Location = New System.Drawing.Point(466, 350)
        Me.ironBox42.Name = "ironBox42"
        Me.ironBox42.Size = New System.Drawing.Size(70, 20)
        Me.ironBox42.TabIndex = 229
        Me.barX42.Location = New System.Drawing.Point(540, 350)
        Me.barX42.Name = "barX42"
        Me.barX42.Size = New System.Drawing.Size(46, 20)
        Me.barX42.TabIndex = 230
        Me.barY42.Location = New System.Drawing.Point(590, 350)
        Me.barY42.Name = "barY42"
        Me.barY42.Size = New System.Drawing.Size(46, 20)
        Me.barY42.TabIndex = 231
        Me.ironBox43.Location = New System.Drawing.Point(466, 378)
        Me.ironBox43.Name = "ironBox43"
        Me.ironBox43.Size = New System.Drawing.Size(70, 20)
        Me.ironBox43.TabIndex = 232
        Me.barX43.Location = New System.Drawing.Point(540, 378)
        Me.barX43.Name = "barX43"
        Me.barX43.Size = New System.Drawing.Size(46, 20)
        Me.barX43.TabIndex = 233
        Me.barY43.Location = New System.Drawing.Point(590, 378)
        Me.barY43.Name = "barY43"
        Me.barY43.Size = New System.Drawing.Size(46, 20)
        Me.barY43.TabIndex = 234
        Me.ironBox44.Location = New System.Drawing.Point(466, 406)
        Me.ironBox44.Name = "ironBox44"
        Me.ironBox44.Size = New System.Drawing.Size(70, 20)
        Me.ironBox44.TabIndex = 235
        Me.barX44.Location = New System.Drawing.Point(540, 406)
        Me.barX44.Name = "barX44"
        Me.barX44.Size = New System.Drawing.Size(46, 20)
        Me.barX44.TabIndex = 236
        Me.barY44.Location = New System.Drawing.Point(590, 406)
        Me.barY44.Name = "barY44"
        Me.barY44.Size = New System.Drawing.Size(46, 20)
        Me.barY44.TabIndex = 237
        Me.ironBox45.Location = New System.Drawing.Point(466, 434)
        Me.ironBox45.Name = "ironBox45"
        Me.ironBox45.Size = New System.Drawing.Size(70, 20)
        Me.ironBox45.TabIndex = 238
        Me.barX45.Location = New System.Drawing.Point(540, 434)
        Me.barX45.Name = "barX45"
        Me.barX45.Size = New System.Drawing.Size(46, 20)
        Me.barX45.TabIndex = 239
        Me.barY45.Location = New System.Drawing.Point(590, 434)
        Me.barY45.Name = "barY45"
        Me.barY45.Size = New System.Drawing.Size(46, 20)
        Me.barY45.TabIndex = 240
        Me.ironBox46.Location = New System.Drawing.Point(680, 42)
        Me.ironBox46.Name = "ironBox46"
        Me.ironBox46.Size = New System.Drawing.Size(70, 20)
        Me.ironBox46.TabIndex = 241
        Me.barX46.Location = New System.Drawing.Point(754, 42)
        Me.barX46.Name = "barX46"
        Me.barX46.Size = New System.Drawing.Size(46, 20)
        Me.barX46.TabIndex = 242
        Me.barY46.Location = New System.Drawing.Point(804, 42)
        Me.barY46.Name = "barY46"
        Me.barY46.Size = New System.Drawing.Size(46, 20)
        Me.barY46.TabIndex = 243
        Me.ironBox47.Location = New System.Drawing.Point(680, 70)
        Me.ironBox47.Name = "ironBox47"
        Me.ironBox47.Size = New System.Drawing.Size(70, 20)
        Me.ironBox47.TabIndex = 244
        Me.barX47.Location = New System.Drawing.Point(754, 70)
        Me.barX47.Name = "barX47"
        Me.barX47.Size = New System.Drawing.Size(46, 20)
        Me.barX47.TabIndex = 245
        Me.barY47.Location = New System.Drawing.Point(804, 70)
        Me.barY47.Name = "barY47"
        Me.barY47.Size = New System.Drawing.Size(46, 20)
        Me.barY47.TabIndex = 246
        Me.ironBox48.Location = New System.Drawing.Point(680, 98)
        Me.ironBox48.Name = "ironBox48"
        Me.ironBox48.Size = New System.Drawing.Size(70, 20)
        Me.ironBox48.TabIndex = 247
        Me.barX48.Location = New System.Drawing.Point(754, 98)
        Me.barX48.Name = "barX48"
        Me.barX48.Size = New System.Drawing.Size(46, 20)
        Me.barX48.TabIndex = 248
        Me.barY48.Location = New System.Drawing.Point(804, 98)
        Me.barY48.Name = "barY48"
        Me.barY48.Size = New System.Drawing.Size(46, 20)
        Me.barY48.TabIndex = 249
        Me.ironBox49.Location = New System.Drawing.Point(680, 126)
        Me.ironBox49.Name = "ironBox49"
        Me.ironBox49.Size = New System.Drawing.Size(70, 20)
        Me.ironBox49.TabIndex = 250
        Me.barX49.Location = New System.Drawing.Point(754, 126)
        Me.barX49.Name = "barX49"
        Me.barX49.Size = New System.Drawing.Size(46, 20)
        Me.barX49.TabIndex = 251
        Me.barY49.Location = New System.Drawing.Point(804, 126)
        Me.barY49.Name = "barY49"
        Me.barY49.Size = New System.Drawing.Size(46, 20)
        Me.barY49.TabIndex = 252
        Me.ironBox50.Location = New System.Drawing.Point(680, 154)
        Me.ironBox50.Name = "ironBox50"
        Me.ironBox50.Size = New System.Drawing.Size(70, 20)
        Me.ironBox50.TabIndex = 253
        Me.barX50.Location = New System.Drawing.Point(754, 154)
        Me.barX50.Name = "barX50"
        Me.barX50.Size = New System.Drawing.Size(46, 20)
        Me.barX50.TabIndex = 254
        Me.barY50.Location = New System.Drawing.Point(804, 154)
        Me.barY50.Name = "barY50"
        Me.barY50.Size = New System.Drawing.Size(46, 20)
        Me.barY50.TabIndex = 255
        Me.ironBox51.Location = New System.Drawing.Point(680, 182)
        Me.ironBox51.Name = "ironBox51"
        Me.ironBox51.Size = New System.Drawing.Size(70, 20)
        Me.ironBox51.TabIndex = 256
        Me.barX51.Location = New System.Drawing.Point(754, 182)
        Me.barX51.Name = "barX51"
        Me.barX51.Size = New System.Drawing.Size(46, 20)
        Me.barX51.TabIndex = 257
        Me.barY51.Location = New System.Drawing.Point(804, 182)
        Me.barY51.Name = "barY51"
        Me.barY51.Size = New System.Drawing.Size(46, 20)
        Me.barY51.TabIndex = 258
        Me.ironBox52.Location = New System.Drawing.Point(680, 210)
        Me.ironBox52.Name = "ironBox52"
        Me.ironBox52.Size = New System.Drawing.Size(70, 20)
        Me.ironBox52.TabIndex = 259
        Me.barX52.Location = New System.Drawing.Point(754, 210)
        Me.barX52.Name = "barX52"
        Me.barX52.Size = New System.Drawing.Size(46, 20)
        Me.barX52.TabIndex = 260
        Me.barY52.Location = New System.Drawing.Point(804, 210)
        Me.barY52.Name = "barY52"
        Me.barY52.Size = New System.Drawing.Size(46, 20)
        Me.barY52.TabIndex = 261
        Me.ironBox53.Location = New System.Drawing.Point(680, 238)
        Me.ironBox53.Name = "ironBox53"
        Me.ironBox53.Size = New System.Drawing.Size(70, 20)
        Me.ironBox53.TabIndex = 262
        Me.barX53.Location = New System.Drawing.Point(754, 238)
        Me.barX53.Name = "barX53"
        Me.barX53.Size = New System.Drawing.Size(46, 20)
        Me.barX53.TabIndex = 263
        Me.barY53.Location = New System.Drawing.Point(804, 238)
        Me.barY53.Name = "barY53"
        Me.barY53.Size = New System.Drawing.Size(46, 20)
        Me.barY53.TabIndex = 264
        Me.ironBox54.Location = New System.Drawing.Point(680, 266)
        Me.ironBox54.Name = "ironBox54"
        Me.ironBox54.Size = New System.Drawing.Size(70, 20)
        Me.ironBox54.TabIndex = 265
        Me.barX54.Location = New System.Drawing.Point(754, 266)
        Me.barX54.Name = "barX54"
        Me.barX54.Size = New System.Drawing.Size(46, 20)
        Me.barX54.TabIndex = 266
        Me.barY54.Location = New System.Drawing.Point(804, 266)
        Me.barY54.Name = "barY54"
        Me.barY54.Size = New System.Drawing.Size(46, 20)
        Me.barY54.TabIndex = 267
        Me.ironBox55.Location = New System.Drawing.Point(680, 294)
        Me.ironBox55.Name = "ironBox55"
        Me.ironBox55.Size = New System.Drawing.Size(70, 20)
        Me.ironBox55.TabIndex = 268
        Me.barX55.Location = New System.Drawing.Point(754, 294)
        Me.barX55.Name = "barX55"
        Me.barX55.Size = New System.Drawing.Size(46, 20)
        Me.barX55.TabIndex = 269
        Me.barY55.Location = New System.Drawing.Point(804, 294)
        Me.barY55.Name = "barY55"
        Me.barY55.Size = New System.Drawing.Size(46, 20)
        Me.barY55.TabIndex = 270
        Me.ironBox56.Location = New System.Drawing.Point(680, 322)
        Me.ironBox56.Name = "ironBox56"
        Me.ironBox56.Size = New System.Drawing.Size(70, 20)
        Me.ironBox56.TabIndex = 271
        Me.barX56.Location = New System.Drawing.Point(754, 322)
        Me.barX56.Name = "barX56"
        Me.barX56.Size = New System.Drawing.Size(46, 20)
        Me.barX56.TabIndex = 272
        Me.barY56.Location = New System.Drawing.Point(804, 322)
        Me.barY56.Name = "barY56"
        Me.barY56.Size = New System.Drawing.Size(46, 20)
        Me.barY56.TabIndex = 273
        Me.ironBox57.Location = New System.Drawing.Point(680, 350)
        Me.ironBox57.Name = "ironBox57"
        Me.ironBox57.Size = New System.Drawing.Size(70, 20)
        Me.ironBox57.TabIndex = 274
        Me.barX57.Location = New System.Drawing.Point(754, 350)
        Me.barX57.Name = "barX57"
        Me.barX57.Size = New System.Drawing.Size(46, 20)
        Me.barX57.TabIndex = 275
        Me.barY57.Location = New System.Drawing.Point(804, 350)
        Me.barY57.Name = "barY57"
        Me.barY57.Size = New System.Drawing.Size(46, 20)
        Me.barY57.TabIndex = 276
        Me.ironBox58.Location = New System.Drawing.Point(680, 378)
        Me.ironBox58.Name = "ironBox58"
        Me.ironBox58.Size = New System.Drawing.Size(70, 20)
        Me.ironBox58.TabIndex = 277
        Me.barX58.Location = New System.Drawing.Point(754, 378)
        Me.barX58.Name = "barX58"
        Me.barX58.Size = New System.Drawing.Size(46, 20)
        Me.barX58.TabIndex = 278
        Me.barY58.Location = New System.Drawing.Point(804, 378)
        Me.barY58.Name = "barY58"
        Me.barY58.Size = New System.Drawing.Size(46, 20)
        Me.barY58.TabIndex = 279
        Me.ironBox59.Location = New System.Drawing.Point(680, 406)
        Me.ironBox59.Name = "ironBox59"
        Me.ironBox59.Size = New System.Drawing.Size(70, 20)
        Me.ironBox59.TabIndex = 280
        Me.barX59.Location = New System.Drawing.Point(754, 406)
        Me.barX59.Name = "barX59"
        Me.barX59.Size = New System.Drawing.Size(46, 20)
        Me.barX59.TabIndex = 281
        Me.barY59.Location = New System.Drawing.Point(804, 406)
        Me.barY59.Name = "barY59"
        Me.barY59.Size = New System.Drawing.Size(46, 20)
        Me.barY59.TabIndex = 282
        Me.ironBox60.Location = New System.Drawing.Point(680, 434)
        Me.ironBox60.Name = "ironBox60"
        Me.ironBox60.Size = New System.Drawing.Size(70, 20)
        Me.ironBox60.TabIndex = 283
        Me.barX60.Location = New System.Drawing.Point(754, 434)
        Me.barX60.Name = "barX60"
        Me.barX60.Size = New System.Drawing.Size(46, 20)
        Me.barX60.TabIndex = 284
        Me.barY60.Location = New System.Drawing.Point(804, 434)
        Me.barY60.Name = "barY60"
        Me.barY60.Size = New System.Drawing.Size(46, 20)
        Me.barY60.TabIndex = 285
        '
        'fraSollecitazioni
        '
        Me.fraSollecitazioni.Controls.Add(Me.sS1)
        Me.fraSollecitazioni.Controls.Add(Me.stressBox1)
        Me.fraSollecitazioni.Controls.Add(Me.sS2)
        Me.fraSollecitazioni.Controls.Add(Me.stressBox2)
        Me.fraSollecitazioni.Controls.Add(Me.sS3)
        Me.fraSollecitazioni.Controls.Add(Me.stressBox3)
        Me.fraSollecitazioni.Location = New System.Drawing.Point(6, 6)
        Me.fraSollecitazioni.Name = "fraSollecitazioni"
        Me.fraSollecitazioni.Size = New System.Drawing.Size(320, 120)
        Me.fraSollecitazioni.Text = "Sollecitazioni"
        Me.fraSollecitazioni.TabIndex = 286
        '
        'sS1
        '
        Me.sS1.Location = New System.Drawing.Point(10, 26)
        Me.sS1.Name = "sS1"
        Me.sS1.AutoSize = True
        Me.sS1.Text = "N (daN)"
        '
        'stressBox1
        '
        Me.stressBox1.Location = New System.Drawing.Point(150, 22)
        Me.stressBox1.Name = "stressBox1"
        Me.stressBox1.Size = New System.Drawing.Size(150, 20)
        Me.stressBox1.TabIndex = 287
        '
        'sS2
        '
        Me.sS2.Location = New System.Drawing.Point(10, 54)
        Me.sS2.Name = "sS2"
        Me.sS2.AutoSize = True
        Me.sS2.Text = "Mx (daN cm)"
        '
        'stressBox2
        '
        Me.stressBox2.Location = New System.Drawing.Point(150, 50)
        Me.stressBox2.Name = "stressBox2"
        Me.stressBox2.Size = New System.Drawing.Size(150, 20)
        Me.stressBox2.TabIndex = 288
        '
        'sS3
        '
        Me.sS3.Location = New System.Drawing.Point(10, 82)
        Me.sS3.Name = "sS3"
        Me.sS3.AutoSize = True
        Me.sS3.Text = "My (daN cm)"
        '
        'stressBox3
        '
        Me.stressBox3.Location = New System.Drawing.Point(150, 78)
        Me.stressBox3.Name = "stressBox3"
        Me.stressBox3.Size = New System.Drawing.Size(150, 20)
        Me.stressBox3.TabIndex = 289
        '
        'fraMateriali
        '
        Me.fraMateriali.Controls.Add(Me.sMateriali1)
        Me.fraMateriali.Controls.Add(Me.cbClasse)
        Me.fraMateriali.Controls.Add(Me.sMateriali2)
        Me.fraMateriali.Controls.Add(Me.cbAcciaio)
        Me.fraMateriali.Controls.Add(Me.Label8)
        Me.fraMateriali.Controls.Add(Me.modularRatioComboBox)
        Me.fraMateriali.Location = New System.Drawing.Point(6, 132)
        Me.fraMateriali.Name = "fraMateriali"
        Me.fraMateriali.Size = New System.Drawing.Size(320, 120)
        Me.fraMateriali.Text = "Materiali"
        Me.fraMateriali.TabIndex = 290
        '
        'sMateriali1
        '
        Me.sMateriali1.Location = New System.Drawing.Point(10, 26)
        Me.sMateriali1.Name = "sMateriali1"
        Me.sMateriali1.AutoSize = True
        Me.sMateriali1.Text = "Calcestruzzo Rck"
        '
        'cbClasse
        '
        Me.cbClasse.Location = New System.Drawing.Point(150, 22)
        Me.cbClasse.Name = "cbClasse"
        Me.cbClasse.Size = New System.Drawing.Size(150, 21)
        Me.cbClasse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbClasse.Items.AddRange(New Object() {"200", "250", "300", "350", "400"})
        Me.cbClasse.TabIndex = 291
        '
        'sMateriali2
        '
        Me.sMateriali2.Location = New System.Drawing.Point(10, 54)
        Me.sMateriali2.Name = "sMateriali2"
        Me.sMateriali2.AutoSize = True
        Me.sMateriali2.Text = "Acciaio"
        '
        'cbAcciaio
        '
        Me.cbAcciaio.Location = New System.Drawing.Point(150, 50)
        Me.cbAcciaio.Name = "cbAcciaio"
        Me.cbAcciaio.Size = New System.Drawing.Size(150, 21)
        Me.cbAcciaio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAcciaio.Items.AddRange(New Object() {"FeB 22k", "FeB 32k", "FeB 38k", "FeB 44k"})
        Me.cbAcciaio.TabIndex = 292
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Coefficiente n"
        '
        'modularRatioComboBox
        '
        Me.modularRatioComboBox.Location = New System.Drawing.Point(150, 78)
        Me.modularRatioComboBox.Name = "CountComboBox"
        Me.modularRatioComboBox.Size = New System.Drawing.Size(150, 21)
        Me.modularRatioComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modularRatioComboBox.Items.AddRange(New Object() {"15", "10"})
        Me.modularRatioComboBox.TabIndex = 293
        '
        'Lavagna
        '
        Me.Lavagna.Location = New System.Drawing.Point(6, 6)
        Me.Lavagna.Name = "Lavagna"
        Me.Lavagna.Size = New System.Drawing.Size(540, 486)
        Me.Lavagna.BackColor = System.Drawing.Color.Gainsboro
        Me.Lavagna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lavagna.TabStop = False
        '
        'fraRisultati
        '
        Me.fraRisultati.Controls.Add(Me.ResultLabel)
        Me.fraRisultati.Controls.Add(Me.resultBox1)
        Me.fraRisultati.Controls.Add(Me.HeaderLabel)
        Me.fraRisultati.Controls.Add(Me.resultBox6)
        Me.fraRisultati.Controls.Add(Me.SecondCaptionLabel)
        Me.fraRisultati.Controls.Add(Me.resultBox2)
        Me.fraRisultati.Controls.Add(Me.FirstCaptionLabel)
        Me.fraRisultati.Controls.Add(Me.resultBox3)
        Me.fraRisultati.Controls.Add(Me.Label12)
        Me.fraRisultati.Controls.Add(Me.resultBox4)
        Me.fraRisultati.Controls.Add(Me.Label13)
        Me.fraRisultati.Controls.Add(Me.resultBox5)
        Me.fraRisultati.Controls.Add(Me.Label1)
        Me.fraRisultati.Location = New System.Drawing.Point(552, 6)
        Me.fraRisultati.Name = "fraRisultati"
        Me.fraRisultati.Size = New System.Drawing.Size(322, 290)
        Me.fraRisultati.Text = "Risultati"
        Me.fraRisultati.TabIndex = 294
        '
        'ResultLabel
        '
        Me.ResultLabel.Location = New System.Drawing.Point(8, 26)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.AutoSize = True
        Me.ResultLabel.Text = "Sigma cls massima (daN/cm2)"
        '
        'resultBox1
        '
        Me.resultBox1.Location = New System.Drawing.Point(226, 22)
        Me.resultBox1.Name = "HeightBox"
        Me.resultBox1.Size = New System.Drawing.Size(86, 20)
        Me.resultBox1.ReadOnly = True
        Me.resultBox1.TabStop = False
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Location = New System.Drawing.Point(8, 54)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Text = "Sigma cls media N/A (daN/cm2)"
        '
        'resultBox6
        '
        Me.resultBox6.Location = New System.Drawing.Point(226, 50)
        Me.resultBox6.Name = "resultBox6"
        Me.resultBox6.Size = New System.Drawing.Size(86, 20)
        Me.resultBox6.ReadOnly = True
        Me.resultBox6.TabStop = False
        '
        'SecondCaptionLabel
        '
        Me.SecondCaptionLabel.Location = New System.Drawing.Point(8, 82)
        Me.SecondCaptionLabel.Name = "SecondCaptionLabel"
        Me.SecondCaptionLabel.AutoSize = True
        Me.SecondCaptionLabel.Text = "Sigma acciaio compresso (daN/cm2)"
        '
        'resultBox2
        '
        Me.resultBox2.Location = New System.Drawing.Point(226, 78)
        Me.resultBox2.Name = "resultBox2"
        Me.resultBox2.Size = New System.Drawing.Size(86, 20)
        Me.resultBox2.ReadOnly = True
        Me.resultBox2.TabStop = False
        '
        'FirstCaptionLabel
        '
        Me.FirstCaptionLabel.Location = New System.Drawing.Point(8, 110)
        Me.FirstCaptionLabel.Name = "FirstCaptionLabel"
        Me.FirstCaptionLabel.AutoSize = True
        Me.FirstCaptionLabel.Text = "Sigma acciaio teso (daN/cm2)"
        '
        'resultBox3
        '
        Me.resultBox3.Location = New System.Drawing.Point(226, 106)
        Me.resultBox3.Name = "resultBox3"
        Me.resultBox3.Size = New System.Drawing.Size(86, 20)
        Me.resultBox3.ReadOnly = True
        Me.resultBox3.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        Me.Label12.Text = "X centro di sollecitazione (cm)"
        '
        'resultBox4
        '
        Me.resultBox4.Location = New System.Drawing.Point(226, 134)
        Me.resultBox4.Name = "resultBox4"
        Me.resultBox4.Size = New System.Drawing.Size(86, 20)
        Me.resultBox4.ReadOnly = True
        Me.resultBox4.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Y centro di sollecitazione (cm)"
        '
        'resultBox5
        '
        Me.resultBox5.Location = New System.Drawing.Point(226, 162)
        Me.resultBox5.Name = "resultBox5"
        Me.resultBox5.Size = New System.Drawing.Size(86, 20)
        Me.resultBox5.ReadOnly = True
        Me.resultBox5.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 80)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'newCaseButton
        '
        Me.newCaseButton.Location = New System.Drawing.Point(6, 542)
        Me.newCaseButton.Name = "newCaseButton"
        Me.newCaseButton.Size = New System.Drawing.Size(100, 32)
        Me.newCaseButton.Text = "Nuovo caso"
        Me.newCaseButton.UseVisualStyleBackColor = True
        Me.newCaseButton.TabIndex = 295
        '
        'helpLabel
        '
        Me.helpLabel.Location = New System.Drawing.Point(112, 542)
        Me.helpLabel.Name = "helpLabel"
        Me.helpLabel.Size = New System.Drawing.Size(446, 32)
        '
        'cmdCalcola
        '
        Me.cmdCalcola.Location = New System.Drawing.Point(576, 542)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.Size = New System.Drawing.Size(100, 32)
        Me.cmdCalcola.Text = "Calcola"
        Me.cmdCalcola.UseVisualStyleBackColor = False
        Me.cmdCalcola.TabIndex = 296
        '
        'ActionButton
        '
        Me.ActionButton.Location = New System.Drawing.Point(682, 542)
        Me.ActionButton.Name = "ActionButton"
        Me.ActionButton.Size = New System.Drawing.Size(100, 32)
        Me.ActionButton.Text = "Relazione"
        Me.ActionButton.UseVisualStyleBackColor = False
        Me.ActionButton.TabIndex = 297
        '
        'cmdEsci
        '
        Me.cmdEsci.Location = New System.Drawing.Point(788, 542)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.Size = New System.Drawing.Size(100, 32)
        Me.cmdEsci.Text = "Esci"
        Me.cmdEsci.UseVisualStyleBackColor = True
        Me.cmdEsci.TabIndex = 298
        '
        'ELST_2_VerSezQ
        '
        Me.ClientSize = New System.Drawing.Size(900, 582)
        Me.Controls.Add(Me.TabsControl)
        Me.Controls.Add(Me.newCaseButton)
        Me.Controls.Add(Me.helpLabel)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Controls.Add(Me.ActionButton)
        Me.Controls.Add(Me.cmdEsci)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "ELST_2_VerSezQ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verifica sezione in C.A. tipo sandwich"
        Me.fraRisultati.ResumeLayout(False)
        Me.fraMateriali.ResumeLayout(False)
        Me.fraSollecitazioni.ResumeLayout(False)
        Me.fraArmature.ResumeLayout(False)
        Me.fraGeometria.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.fraTipoDiSezione.ResumeLayout(False)
        Me.frequentGeometryGroupBox.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResultsTab.ResumeLayout(False)
        Me.stressTabPage.ResumeLayout(False)
        Me.reinforcementTabPage.ResumeLayout(False)
        Me.InputTab.ResumeLayout(False)
        Me.TabsControl.ResumeLayout(False)
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
