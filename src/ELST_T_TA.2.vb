Option Strict Off
Option Explicit On

Partial Public Class ELST_T_TA
    Inherits System.Windows.Forms.Form

    ''************************************************************************************
    '' Inizializza il form
    ''************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub BuildControls()
        ' Every control is created before any property is set, so each Controls.Add below can
        ' reference any field regardless of the order the blocks appear in. The method is marked
        ' DebuggerStepThrough, so the debugger steps over it.
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.cmdCalcola = New System.Windows.Forms.Button()
        Me.fraZona = New System.Windows.Forms.GroupBox()
        ' Three custom control types appear in this method. Opzione.opzione is used for the six
        ' options, BoxNumerico.BoxNumerico for all twenty-seven numeric boxes, and
        ' FerriBox.ferribox for the eight bar boxes. Each one is configured here only by assigning
        ' properties, and no AddHandler call appears in this method.
        Me.NoZoneOption = New Opzione.opzione()
        Me.YesZoneOption = New Opzione.opzione()
        Me.fraRisultati = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        ' The result boxes are created from InputBox10 down to InputBox4. Creating a control only
        ' allocates it. Where it appears, which group owns it and when Tab reaches it are decided
        ' by the Location, Controls.Add and TabIndex assignments further down, not by this
        ' sequence.
        Me.InputBox10 = New BoxNumerico.BoxNumerico()
        Me.InputBox9 = New BoxNumerico.BoxNumerico()
        Me.InputBox8 = New BoxNumerico.BoxNumerico()
        Me.InputBox7 = New BoxNumerico.BoxNumerico()
        Me.InputBox6 = New BoxNumerico.BoxNumerico()
        Me.InputBox5 = New BoxNumerico.BoxNumerico()
        Me.InputBox4 = New BoxNumerico.BoxNumerico()
        Me.ResultLabel7 = New System.Windows.Forms.Label()
        Me.ResultLabel6 = New System.Windows.Forms.Label()
        Me.ResultLabel3 = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.ResultLabel2 = New System.Windows.Forms.Label()
        Me.ResultLabel4 = New System.Windows.Forms.Label()
        Me.ResultLabel5 = New System.Windows.Forms.Label()
        Me.fraGeometria = New System.Windows.Forms.GroupBox()
        ' FirstNumeric is the bottom geometry box, keyed txtdra at y=132, not the first one.
        ' GeometryBox1 at the top is the box Tab reaches first inside fraGeometria, so the field
        ' name says nothing about position or order.
        Me.FirstNumeric = New BoxNumerico.BoxNumerico()
        Me.GeometryBox5 = New BoxNumerico.BoxNumerico()
        Me.GeometryBox4 = New BoxNumerico.BoxNumerico()
        Me.GeometryBox3 = New BoxNumerico.BoxNumerico()
        Me.GeometryBox2 = New BoxNumerico.BoxNumerico()
        Me.GeometryBox1 = New BoxNumerico.BoxNumerico()
        Me.FieldLabel6 = New System.Windows.Forms.Label()
        Me.FieldLabel5 = New System.Windows.Forms.Label()
        Me.FieldLabel4 = New System.Windows.Forms.Label()
        Me.FieldLabel3 = New System.Windows.Forms.Label()
        Me.FieldLabel2 = New System.Windows.Forms.Label()
        Me.FieldLabel1 = New System.Windows.Forms.Label()
        Me.fraTipoDiSezione = New System.Windows.Forms.GroupBox()
        Me.OptionD = New Opzione.opzione()
        Me.OptionC = New Opzione.opzione()
        Me.OptionB = New Opzione.opzione()
        Me.OptionA = New Opzione.opzione()
        ' NotaS is created here, between fraTipoDiSezione's options and fraArmature, yet it is
        ' added to fraSollecitazioni much further down. Parentage comes only from the Controls.Add
        ' calls, so the creation position has no effect on where the label ends up.
        Me.NotaS = New System.Windows.Forms.Label()
        Me.fraArmature = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        ' The armature grid mixes two control types. AD1–AD8 are BoxNumerico.BoxNumerico, and
        ' Ferribox1–Ferribox8 are FerriBox.ferribox. The two are given different property sets
        ' below, so code that loops over fraArmature's children must check the type before reading
        ' type-specific properties such as Valore or Testo.
        Me.AD8 = New BoxNumerico.BoxNumerico()
        Me.AD7 = New BoxNumerico.BoxNumerico()
        Me.AD6 = New BoxNumerico.BoxNumerico()
        Me.AD5 = New BoxNumerico.BoxNumerico()
        Me.AD4 = New BoxNumerico.BoxNumerico()
        Me.AD3 = New BoxNumerico.BoxNumerico()
        Me.AD2 = New BoxNumerico.BoxNumerico()
        Me.AD1 = New BoxNumerico.BoxNumerico()
        Me.Ferribox8 = New FerriBox.ferribox()
        Me.Ferribox7 = New FerriBox.ferribox()
        Me.Ferribox6 = New FerriBox.ferribox()
        Me.Ferribox5 = New FerriBox.ferribox()
        Me.Ferribox4 = New FerriBox.ferribox()
        Me.Ferribox3 = New FerriBox.ferribox()
        Me.Ferribox2 = New FerriBox.ferribox()
        Me.Ferribox1 = New FerriBox.ferribox()
        ' The ± labels are created in the order 05, 06, 07, 08 and then 04 down to 01, and they
        ' are added to fraArmature in the same order. That order only sets z-order, and no two ±
        ' labels overlap, so it has no visible effect.
        Me.lblArmature05 = New System.Windows.Forms.Label()
        Me.lblArmature06 = New System.Windows.Forms.Label()
        Me.lblArmature07 = New System.Windows.Forms.Label()
        Me.lblArmature08 = New System.Windows.Forms.Label()
        Me.lblArmature04 = New System.Windows.Forms.Label()
        Me.lblArmature03 = New System.Windows.Forms.Label()
        Me.lblArmature02 = New System.Windows.Forms.Label()
        Me.lblArmature01 = New System.Windows.Forms.Label()
        Me.fraSollecitazioni = New System.Windows.Forms.GroupBox()
        Me.InputBox3 = New BoxNumerico.BoxNumerico()
        Me.InputBox2 = New BoxNumerico.BoxNumerico()
        Me.InputBox1 = New BoxNumerico.BoxNumerico()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.fraMateriali = New System.Windows.Forms.GroupBox()
        ' lblMateriali2_2 and lblMateriali1 keep their field names as their Name keys. The
        ' captions in the results, geometry and loads groups instead carry keys such as sR1, sG1
        ' and sS1 that differ from their field names.
        Me.lblMateriali2_2 = New System.Windows.Forms.Label()
        Me.lblMateriali1 = New System.Windows.Forms.Label()
        Me.cboTipoDiFerro = New System.Windows.Forms.ComboBox()
        Me.cboTipoDiCls = New System.Windows.Forms.ComboBox()
        ' Lavagna is the only PictureBox in this method, and it is also the only control that gets
        ' an ISupportInitialize BeginInit/EndInit pair around its setup.
        Me.Lavagna = New System.Windows.Forms.PictureBox()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        ' GroupBox1 is the one group without a fra prefix, and its Name key is also GroupBox1. It
        ' holds three read-only result boxes and six labels, all created just below it.
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.InputBox13 = New BoxNumerico.BoxNumerico()
        Me.InputBox12 = New BoxNumerico.BoxNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        ' Apart from NotaS, the fields of every group are created in the same order in which they
        ' are later added to that group's Controls collection. Keeping the two sequences aligned
        ' makes it easier to see which control belongs to which group when adding one.
        Me.InputBox11 = New BoxNumerico.BoxNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        ' Each container that receives children is suspended before its first property assignment.
        ' The Location, Size and Dock values set below then queue up instead of triggering a
        ' layout pass per assignment. Every SuspendLayout here is matched by a ResumeLayout at the
        ' end, and dropping one would leave that container's layout suspended.
        Me.fraZona.SuspendLayout()
        Me.fraRisultati.SuspendLayout()
        Me.fraGeometria.SuspendLayout()
        Me.fraTipoDiSezione.SuspendLayout()
        Me.fraArmature.SuspendLayout()
        Me.fraSollecitazioni.SuspendLayout()
        Me.fraMateriali.SuspendLayout()
        ' PictureBox implements ISupportInitialize. This BeginInit is paired with the EndInit near
        ' the end of the method, which must stay after all of Lavagna's properties are set.
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).BeginInit()
        ' GroupBox1 is suspended after the six fra groups and after Lavagna's BeginInit. Its
        ' matching ResumeLayout and PerformLayout come at the very end, after Lavagna's EndInit,
        ' so both pairs stay open across all the property blocks in between.
        Me.GroupBox1.SuspendLayout()
        ' The form suspends its own layout last, after every child container, and resumes last.
        ' The twelve form-level Controls.Add calls, the ClientSize assignment and the border
        ' change below therefore queue their layout work until that final resume, instead of each
        ' one laying out the form.
        Me.SuspendLayout()
        '
        'cmdEsci
        '
        Me.cmdEsci.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        ' The image is read through the strongly typed My.Resources.Resources class. Renaming or
        ' removing the WAYOUT resource therefore breaks compilation at this line rather than
        ' failing only when the form is opened.
        Me.cmdEsci.Image = My.Resources.Resources.WAYOUT
        ' Both buttons sit at y=280 with a height of 48, so their bottom edge is at 328, exactly
        ' where fraRisultati begins. cmdCalcola spans x 520–584 and cmdEsci spans x 624–680.
        ' Moving either button down would overlap the results group.
        Me.cmdEsci.Location = New System.Drawing.Point(624, 280)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        ' At 56x48, cmdEsci is 8 px narrower than cmdCalcola's 64x48. With the buttons placed at
        ' x=520 and x=624, cmdCalcola ends at 584, which leaves a 40-px gap between the two.
        Me.cmdEsci.Size = New System.Drawing.Size(56, 48)
        Me.cmdEsci.TabIndex = 77
        ' TextAlign BottomCenter only positions a caption. No Text is assigned to either button in
        ' this method, so as built here each button shows only its image.
        Me.cmdEsci.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' UseVisualStyleBackColor set to False lets the light green BackColor (R192 G255 B192)
        ' show. With visual styles on and this set to True, the themed button face would cover it.
        Me.cmdEsci.UseVisualStyleBackColor = False
        '
        'cmdCalcola
        '
        Me.cmdCalcola.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Image = My.Resources.Resources.CALC
        Me.cmdCalcola.Location = New System.Drawing.Point(520, 280)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(64, 48)
        ' At form level 76 is the lowest TabIndex, so Tab reaches Calcola before any input group.
        ' cmdEsci and fraGeometria both carry 77, and for equal values the order falls back to
        ' their position in the form's Controls collection.
        Me.cmdCalcola.TabIndex = 76
        Me.cmdCalcola.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' This is also False so the light yellow BackColor (R255 G255 B192) is painted instead of
        ' the themed face.
        Me.cmdCalcola.UseVisualStyleBackColor = False
        '
        'fraZona
        '
        Me.fraZona.BackColor = System.Drawing.Color.Transparent
        Me.fraZona.Controls.Add(Me.NoZoneOption)
        Me.fraZona.Controls.Add(Me.YesZoneOption)
        ' The caption font is set to bold Arial 9 even though that equals the form's font. Both
        ' options inside override it with their own regular Arial 9.75, so the bold setting
        ' affects only the "Ancoraggio" caption.
        Me.fraZona.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraZona.ForeColor = System.Drawing.Color.Blue
        ' fraZona at (280,128), 120x48, and fraMateriali at (408,128), 304x48, share one row.
        ' fraMateriali's right edge at 712 matches fraTipoDiSezione and GroupBox1, leaving 14 px
        ' to the edge of the 726-px client area against an 8-px left margin.
        Me.fraZona.Location = New System.Drawing.Point(280, 128)
        Me.fraZona.Name = "fraZona"
        Me.fraZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZona.Size = New System.Drawing.Size(120, 48)
        ' At form level, TabIndex 83 places fraZona after cmdCalcola (76) and the
        ' cmdEsci/fraGeometria pair (77), and before fraRisultati (84). Once Tab enters the group,
        ' it moves through its children by their own TabIndex values, 3 and then 4.
        Me.fraZona.TabIndex = 83
        ' TabStop False keeps the group box itself out of the focus cycle, so Tab passes straight
        ' into its two options.
        Me.fraZona.TabStop = False
        Me.fraZona.Text = "Ancoraggio"
        '
        'NoZoneOption
        '
        Me.NoZoneOption.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.NoZoneOption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoZoneOption.ForeColor = System.Drawing.Color.Blue
        ' YesZoneOption spans x 8–48, so this option begins exactly at its right edge. The pair
        ' fills x 8–88 of the 120-px group, from y=16 to y=40 inside its 48-px height.
        Me.NoZoneOption.Location = New System.Drawing.Point(48, 16)
        ' A lookup by key in a Controls collection matches the Name string, not the field name.
        ' This field answers to "Opt1" and YesZoneOption answers to "Opt0", and renaming a field
        ' leaves its key unchanged.
        Me.NoZoneOption.Name = "Opt1"
        Me.NoZoneOption.Size = New System.Drawing.Size(40, 24)
        ' YesZoneOption sits on the left at x=8 with TabIndex 3, and this option sits on the right
        ' at x=48 with TabIndex 4. Tab therefore moves through the pair left to right.
        Me.NoZoneOption.TabIndex = 4
        Me.NoZoneOption.Text = "&L"
        '
        'YesZoneOption
        '
        Me.YesZoneOption.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.YesZoneOption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YesZoneOption.ForeColor = System.Drawing.Color.Blue
        Me.YesZoneOption.Location = New System.Drawing.Point(8, 16)
        Me.YesZoneOption.Name = "Opt0"
        Me.YesZoneOption.Size = New System.Drawing.Size(40, 24)
        Me.YesZoneOption.TabIndex = 3
        Me.YesZoneOption.Text = "&T"
        '
        'fraRisultati
        '
        Me.fraRisultati.BackColor = System.Drawing.Color.Transparent
        Me.fraRisultati.Controls.Add(Me.Label2)
        Me.fraRisultati.Controls.Add(Me.InputBox10)
        Me.fraRisultati.Controls.Add(Me.InputBox9)
        Me.fraRisultati.Controls.Add(Me.InputBox8)
        Me.fraRisultati.Controls.Add(Me.InputBox7)
        Me.fraRisultati.Controls.Add(Me.InputBox6)
        Me.fraRisultati.Controls.Add(Me.InputBox5)
        Me.fraRisultati.Controls.Add(Me.InputBox4)
        Me.fraRisultati.Controls.Add(Me.ResultLabel7)
        Me.fraRisultati.Controls.Add(Me.ResultLabel6)
        Me.fraRisultati.Controls.Add(Me.ResultLabel3)
        Me.fraRisultati.Controls.Add(Me.ResultLabel)
        Me.fraRisultati.Controls.Add(Me.ResultLabel2)
        Me.fraRisultati.Controls.Add(Me.ResultLabel4)
        Me.fraRisultati.Controls.Add(Me.ResultLabel5)
        ' This is the only group with an 11.25-point caption and the only one that sets Crimson
        ' explicitly. Its children all set their own smaller fonts, so the larger size reaches
        ' only the "Risultati" caption.
        Me.fraRisultati.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRisultati.ForeColor = System.Drawing.Color.Crimson
        ' At y=328 the group starts exactly where the buttons and fraArmature end, both at 328.
        ' With a height of 136 it ends at 464, which is 8 px above Lavagna at 472.
        Me.fraRisultati.Location = New System.Drawing.Point(8, 328)
        Me.fraRisultati.Name = "fraRisultati"
        Me.fraRisultati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRisultati.Size = New System.Drawing.Size(704, 136)
        Me.fraRisultati.TabIndex = 84
        Me.fraRisultati.TabStop = False
        Me.fraRisultati.Text = "Risultati"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.PaleGreen
        ' Docking to the bottom of fraRisultati means layout overwrites this Location and the
        ' width. The group is 704x136, so the label becomes 698 wide at x=3 and y=117, ending at
        ' 133, inside the group's 3-px inset. Only the height of 16 from the Size below takes
        ' effect.
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(698, 16)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "Fessure da installazione"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputBox10
        '
        Me.InputBox10.BackColor = System.Drawing.Color.Gold
        ' The result boxes all follow one pattern: Gold background, ReadOnly, two decimals with an
        ' initial Text of "0.00", and a range of 0 to 10,000,000. The editable inputs elsewhere
        ' are LightSkyBlue and not ReadOnly. Keep that colour tied to editability when adding a
        ' field.
        Me.InputBox10.ColoreFocus = System.Drawing.Color.Ivory
        ' Every one of the twenty-seven BoxNumerico controls in this method sets ConsentiZero to
        ' True, MantieniColore to False and SempreDecimali to False, and every one gets Valore =
        ' 0. A new box should carry the same four assignments to behave like its neighbours.
        Me.InputBox10.ConsentiZero = True
        Me.InputBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox10.ForeColor = System.Drawing.Color.Black
        Me.InputBox10.Location = New System.Drawing.Point(608, 86)
        Me.InputBox10.MantieniColore = False
        Me.InputBox10.Multiline = True
        ' Field number and key differ. InputBox4 through InputBox10 are keyed txtBsw, txtBsl,
        ' txtAsw, txtAsl, txtPfu, txtPru and txtError, so code that finds a result box by key must
        ' use those strings.
        Me.InputBox10.Name = "txtError"
        Me.InputBox10.NumeroCifreDecimali = 2
        Me.InputBox10.ReadOnly = True
        Me.InputBox10.SempreDecimali = False
        Me.InputBox10.Size = New System.Drawing.Size(80, 22)
        Me.InputBox10.TabIndex = 98
        ' In every BoxNumerico block the assignments run in alphabetical order of property name.
        ' Text is therefore set before Valore, and Valore before ValoreMassimo and ValoreMinimo.
        ' Any dependency between these properties has to work in that sequence, because the range
        ' arrives last.
        Me.InputBox10.Text = "0.00"
        Me.InputBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox10.Valore = 0
        ' Decimal(Integer()) reads the array as the low, middle and high 32-bit words followed by
        ' a flags word. With flags 0 the scale is 0 and the sign positive, so this maximum is
        ' exactly 10,000,000.
        Me.InputBox10.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        ' 0R is a Double literal, while the maximum above is built as a Decimal. Option Strict Off
        ' at the top of the file means any narrowing conversion to the property's type happens
        ' silently at run time instead of being rejected at compile time.
        Me.InputBox10.ValoreMinimo = 0R
        '
        'InputBox9
        '
        Me.InputBox9.BackColor = System.Drawing.Color.Gold
        Me.InputBox9.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox9.ConsentiZero = True
        Me.InputBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox9.ForeColor = System.Drawing.Color.Black
        Me.InputBox9.Location = New System.Drawing.Point(608, 64)
        Me.InputBox9.MantieniColore = False
        Me.InputBox9.Multiline = True
        ' Pairs by row: txtBsw sits with "Bsw superiore" and txtBsl with "Bsl superiore". txtAsw
        ' sits with "Asw superiore". On the right, txtAsl and txtPfu sit with the two "axial load"
        ' captions, and txtPru and txtError with the two "shear load" captions.
        Me.InputBox9.Name = "txtPru"
        Me.InputBox9.NumeroCifreDecimali = 2
        Me.InputBox9.ReadOnly = True
        Me.InputBox9.SempreDecimali = False
        Me.InputBox9.Size = New System.Drawing.Size(80, 22)
        ' Result boxes run TabIndex 92–98 from InputBox4 to InputBox10. Tab covers the left column
        ' from top to bottom (92–94) and then the right column from top to bottom (95–98).
        Me.InputBox9.TabIndex = 97
        Me.InputBox9.Text = "0.00"
        Me.InputBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox9.Valore = 0
        Me.InputBox9.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox9.ValoreMinimo = 0R
        '
        'InputBox8
        '
        Me.InputBox8.BackColor = System.Drawing.Color.Gold
        Me.InputBox8.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox8.ConsentiZero = True
        Me.InputBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox8.ForeColor = System.Drawing.Color.Black
        Me.InputBox8.Location = New System.Drawing.Point(608, 42)
        Me.InputBox8.MantieniColore = False
        Me.InputBox8.Multiline = True
        Me.InputBox8.Name = "txtPfu"
        Me.InputBox8.NumeroCifreDecimali = 2
        Me.InputBox8.ReadOnly = True
        Me.InputBox8.SempreDecimali = False
        Me.InputBox8.Size = New System.Drawing.Size(80, 22)
        Me.InputBox8.TabIndex = 96
        Me.InputBox8.Text = "0.00"
        Me.InputBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox8.Valore = 0
        Me.InputBox8.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox8.ValoreMinimo = 0R
        '
        'InputBox7
        '
        Me.InputBox7.BackColor = System.Drawing.Color.Gold
        Me.InputBox7.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox7.ConsentiZero = True
        Me.InputBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox7.ForeColor = System.Drawing.Color.Black
        Me.InputBox7.Location = New System.Drawing.Point(608, 20)
        ' The right-hand result rows sit at y = 20, 42, 64 and 86, a pitch of 22 equal to the box
        ' height, so the boxes touch edge to edge. The labels start at x=352 and are 234 wide,
        ' ending at 586, and the boxes start at x=608 and end at 688, inside the 704-px group.
        Me.InputBox7.MantieniColore = False
        Me.InputBox7.Multiline = True
        Me.InputBox7.Name = "txtAsl"
        Me.InputBox7.NumeroCifreDecimali = 2
        Me.InputBox7.ReadOnly = True
        Me.InputBox7.SempreDecimali = False
        Me.InputBox7.Size = New System.Drawing.Size(80, 22)
        Me.InputBox7.TabIndex = 95
        Me.InputBox7.Text = "0.00"
        Me.InputBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox7.Valore = 0
        Me.InputBox7.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox7.ValoreMinimo = 0R
        '
        'InputBox6
        '
        Me.InputBox6.BackColor = System.Drawing.Color.Gold
        Me.InputBox6.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox6.ConsentiZero = True
        Me.InputBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox6.ForeColor = System.Drawing.Color.Black
        Me.InputBox6.Location = New System.Drawing.Point(256, 86)
        Me.InputBox6.MantieniColore = False
        Me.InputBox6.Multiline = True
        Me.InputBox6.Name = "txtAsw"
        Me.InputBox6.NumeroCifreDecimali = 2
        Me.InputBox6.ReadOnly = True
        Me.InputBox6.SempreDecimali = False
        Me.InputBox6.Size = New System.Drawing.Size(80, 22)
        Me.InputBox6.TabIndex = 94
        Me.InputBox6.Text = "0.00"
        Me.InputBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox6.Valore = 0
        Me.InputBox6.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox6.ValoreMinimo = 0R
        '
        'InputBox5
        '
        Me.InputBox5.BackColor = System.Drawing.Color.Gold
        Me.InputBox5.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox5.ConsentiZero = True
        Me.InputBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox5.ForeColor = System.Drawing.Color.Black
        ' InputBox5 is at y=64, so the left column has no row at y=42. Its three boxes sit at 20,
        ' 64 and 86, while the right column fills all four rows.
        Me.InputBox5.Location = New System.Drawing.Point(256, 64)
        Me.InputBox5.MantieniColore = False
        Me.InputBox5.Multiline = True
        Me.InputBox5.Name = "txtBsl"
        Me.InputBox5.NumeroCifreDecimali = 2
        Me.InputBox5.ReadOnly = True
        Me.InputBox5.SempreDecimali = False
        Me.InputBox5.Size = New System.Drawing.Size(80, 22)
        Me.InputBox5.TabIndex = 93
        Me.InputBox5.Text = "0.00"
        Me.InputBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox5.Valore = 0
        Me.InputBox5.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox5.ValoreMinimo = 0R
        '
        'InputBox4
        '
        Me.InputBox4.BackColor = System.Drawing.Color.Gold
        Me.InputBox4.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox4.ConsentiZero = True
        Me.InputBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox4.ForeColor = System.Drawing.Color.Black
        ' In the left result column the labels start at x=8 and are 240 wide, ending at 248. The
        ' boxes start at x=256, leaving an 8-px gap.
        Me.InputBox4.Location = New System.Drawing.Point(256, 20)
        Me.InputBox4.MantieniColore = False
        Me.InputBox4.Multiline = True
        Me.InputBox4.Name = "txtBsw"
        Me.InputBox4.NumeroCifreDecimali = 2
        Me.InputBox4.ReadOnly = True
        Me.InputBox4.SempreDecimali = False
        Me.InputBox4.Size = New System.Drawing.Size(80, 22)
        ' TabIndex values only order siblings within one parent. The 92 and 93 used here therefore
        ' do not clash with the same numbers inside fraSollecitazioni and GroupBox1.
        Me.InputBox4.TabIndex = 92
        Me.InputBox4.Text = "0.00"
        Me.InputBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox4.Valore = 0
        Me.InputBox4.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox4.ValoreMinimo = 0R
        '
        'ResultLabel7
        '
        Me.ResultLabel7.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel7.Cursor = System.Windows.Forms.Cursors.Default
        ' Every caption label in the results, geometry and loads groups uses regular Arial 8.25
        ' and MiddleRight alignment. Each caption's text therefore ends against the gap just
        ' before its box, whatever its length.
        Me.ResultLabel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel7.Location = New System.Drawing.Point(8, 86)
        ' The result labels are keyed sR1 to sR7. ResultLabel is sR1, ResultLabel2 is sR2, and so
        ' on through ResultLabel7 as sR7.
        Me.ResultLabel7.Name = "sR7"
        Me.ResultLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel7.Size = New System.Drawing.Size(240, 22)
        ' None of the caption labels contains an &, so their TabIndex values (54 to 76 in this
        ' group) take no part in mnemonic focus either. Reordering them changes nothing for the
        ' keyboard.
        Me.ResultLabel7.TabIndex = 76
        ' The ² in [cm²] is a non-ASCII character, as are the ø in the bar boxes' Testo and the ±
        ' in the armature labels. The file's text encoding must be preserved on save, or these
        ' captions change.
        Me.ResultLabel7.Text = "Asw superiore [cm²]"
        Me.ResultLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel6
        '
        Me.ResultLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel6.Location = New System.Drawing.Point(8, 64)
        Me.ResultLabel6.Name = "sR6"
        Me.ResultLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel6.Size = New System.Drawing.Size(240, 22)
        Me.ResultLabel6.TabIndex = 65
        Me.ResultLabel6.Text = "Bsl superiore [cm²]"
        Me.ResultLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel3
        '
        Me.ResultLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel3.Location = New System.Drawing.Point(352, 42)
        Me.ResultLabel3.Name = "sR3"
        Me.ResultLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel3.Size = New System.Drawing.Size(234, 22)
        Me.ResultLabel3.TabIndex = 58
        Me.ResultLabel3.Text = "axial load [KN]"
        Me.ResultLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel
        '
        Me.ResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel.Location = New System.Drawing.Point(8, 20)
        Me.ResultLabel.Name = "sR1"
        Me.ResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel.Size = New System.Drawing.Size(240, 22)
        Me.ResultLabel.TabIndex = 54
        Me.ResultLabel.Text = "Bsw superiore [cm²]"
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel2
        '
        Me.ResultLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel2.Location = New System.Drawing.Point(352, 20)
        Me.ResultLabel2.Name = "sR2"
        Me.ResultLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel2.Size = New System.Drawing.Size(234, 22)
        Me.ResultLabel2.TabIndex = 56
        Me.ResultLabel2.Text = "axial load [KN]"
        Me.ResultLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel4
        '
        Me.ResultLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel4.Location = New System.Drawing.Point(352, 64)
        Me.ResultLabel4.Name = "sR4"
        Me.ResultLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel4.Size = New System.Drawing.Size(234, 22)
        Me.ResultLabel4.TabIndex = 60
        Me.ResultLabel4.Text = "shear load [KN]"
        Me.ResultLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResultLabel5
        '
        Me.ResultLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ResultLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel5.Location = New System.Drawing.Point(352, 86)
        Me.ResultLabel5.Name = "sR5"
        Me.ResultLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel5.Size = New System.Drawing.Size(234, 22)
        Me.ResultLabel5.TabIndex = 62
        Me.ResultLabel5.Text = "shear load [KN]"
        Me.ResultLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraGeometria
        '
        Me.fraGeometria.BackColor = System.Drawing.Color.Transparent
        Me.fraGeometria.Controls.Add(Me.FirstNumeric)
        Me.fraGeometria.Controls.Add(Me.GeometryBox5)
        Me.fraGeometria.Controls.Add(Me.GeometryBox4)
        Me.fraGeometria.Controls.Add(Me.GeometryBox3)
        Me.fraGeometria.Controls.Add(Me.GeometryBox2)
        Me.fraGeometria.Controls.Add(Me.GeometryBox1)
        Me.fraGeometria.Controls.Add(Me.FieldLabel6)
        Me.fraGeometria.Controls.Add(Me.FieldLabel5)
        Me.fraGeometria.Controls.Add(Me.FieldLabel4)
        Me.fraGeometria.Controls.Add(Me.FieldLabel3)
        Me.fraGeometria.Controls.Add(Me.FieldLabel2)
        Me.fraGeometria.Controls.Add(Me.FieldLabel1)
        Me.fraGeometria.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGeometria.ForeColor = System.Drawing.Color.Blue
        Me.fraGeometria.Location = New System.Drawing.Point(8, 8)
        Me.fraGeometria.Name = "fraGeometria"
        Me.fraGeometria.RightToLeft = System.Windows.Forms.RightToLeft.No
        ' At 264x165 from (8,8), the group ends at x=272 and y=173. That leaves 8 px before
        ' fraSollecitazioni and fraZona at x=280, and 3 px above fraArmature at y=176.
        Me.fraGeometria.Size = New System.Drawing.Size(264, 165)
        Me.fraGeometria.TabIndex = 77
        Me.fraGeometria.TabStop = False
        ' Each of these group boxes sets its own Blue bold caption. GroupBox1 sets neither Font
        ' nor ForeColor and so shows the form's Crimson instead.
        Me.fraGeometria.Text = "Pile and Capo"
        '
        'FirstNumeric
        '
        Me.FirstNumeric.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FirstNumeric.ColoreFocus = System.Drawing.Color.Ivory
        Me.FirstNumeric.ConsentiZero = True
        Me.FirstNumeric.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNumeric.ForeColor = System.Drawing.Color.Black
        ' The geometry rows sit at y = 22, 44, 66, 88, 110 and 132, so the last box ends at 154,
        ' inside the group's 165-px height. The labels start at x=4 and are 156 wide, ending at
        ' 160, and the boxes start at x=168 and end at 240.
        Me.FirstNumeric.Location = New System.Drawing.Point(168, 132)
        Me.FirstNumeric.MantieniColore = False
        Me.FirstNumeric.Multiline = True
        Me.FirstNumeric.Name = "txtdra"
        Me.FirstNumeric.NumeroCifreDecimali = 1
        Me.FirstNumeric.SempreDecimali = False
        Me.FirstNumeric.Size = New System.Drawing.Size(72, 22)
        ' TabIndex 13 to 18 runs from txtBw at the top to txtdra at the bottom, so Tab walks the
        ' geometry column in visual order. The labels hold the even values 2–12, but labels take
        ' no focus.
        Me.FirstNumeric.TabIndex = 18
        Me.FirstNumeric.Text = "0.0"
        Me.FirstNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstNumeric.Valore = 0
        ' The geometry boxes accept 0 to 1000 with one decimal. Their initial Text carries one
        ' decimal to match NumeroCifreDecimali, just as the result boxes carry two and the load
        ' boxes none.
        Me.FirstNumeric.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.FirstNumeric.ValoreMinimo = 0R
        '
        'GeometryBox5
        '
        Me.GeometryBox5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox5.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox5.ConsentiZero = True
        Me.GeometryBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox5.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox5.Location = New System.Drawing.Point(168, 110)
        Me.GeometryBox5.MantieniColore = False
        Me.GeometryBox5.Multiline = True
        Me.GeometryBox5.Name = "txtdla"
        Me.GeometryBox5.NumeroCifreDecimali = 1
        Me.GeometryBox5.SempreDecimali = False
        Me.GeometryBox5.Size = New System.Drawing.Size(72, 22)
        Me.GeometryBox5.TabIndex = 17
        Me.GeometryBox5.Text = "0.0"
        Me.GeometryBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox5.Valore = 0
        Me.GeometryBox5.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.GeometryBox5.ValoreMinimo = 0R
        '
        'GeometryBox4
        '
        Me.GeometryBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox4.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox4.ConsentiZero = True
        Me.GeometryBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox4.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox4.Location = New System.Drawing.Point(168, 88)
        Me.GeometryBox4.MantieniColore = False
        Me.GeometryBox4.Multiline = True
        Me.GeometryBox4.Name = "txtdrw"
        Me.GeometryBox4.NumeroCifreDecimali = 1
        Me.GeometryBox4.SempreDecimali = False
        Me.GeometryBox4.Size = New System.Drawing.Size(72, 22)
        Me.GeometryBox4.TabIndex = 16
        Me.GeometryBox4.Text = "0.0"
        Me.GeometryBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox4.Valore = 0
        Me.GeometryBox4.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.GeometryBox4.ValoreMinimo = 0R
        '
        'GeometryBox3
        '
        Me.GeometryBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox3.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox3.ConsentiZero = True
        Me.GeometryBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox3.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox3.Location = New System.Drawing.Point(168, 66)
        Me.GeometryBox3.MantieniColore = False
        Me.GeometryBox3.Multiline = True
        Me.GeometryBox3.Name = "txtdlw"
        Me.GeometryBox3.NumeroCifreDecimali = 1
        Me.GeometryBox3.SempreDecimali = False
        Me.GeometryBox3.Size = New System.Drawing.Size(72, 22)
        Me.GeometryBox3.TabIndex = 15
        Me.GeometryBox3.Text = "0.0"
        Me.GeometryBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox3.Valore = 0
        Me.GeometryBox3.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.GeometryBox3.ValoreMinimo = 0R
        '
        'GeometryBox2
        '
        Me.GeometryBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox2.ConsentiZero = True
        Me.GeometryBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox2.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox2.Location = New System.Drawing.Point(168, 44)
        Me.GeometryBox2.MantieniColore = False
        Me.GeometryBox2.Multiline = True
        Me.GeometryBox2.Name = "txtH"
        Me.GeometryBox2.NumeroCifreDecimali = 1
        Me.GeometryBox2.SempreDecimali = False
        Me.GeometryBox2.Size = New System.Drawing.Size(72, 22)
        Me.GeometryBox2.TabIndex = 14
        ' Only txtH and txtBw start with a non-zero Text, 100.0 and 90.0. The other four geometry
        ' boxes start at 0.0.
        Me.GeometryBox2.Text = "100.0"
        Me.GeometryBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox2.Valore = 0
        Me.GeometryBox2.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.GeometryBox2.ValoreMinimo = 0R
        '
        'GeometryBox1
        '
        Me.GeometryBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeometryBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.GeometryBox1.ConsentiZero = True
        Me.GeometryBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeometryBox1.ForeColor = System.Drawing.Color.Black
        Me.GeometryBox1.Location = New System.Drawing.Point(168, 22)
        Me.GeometryBox1.MantieniColore = False
        Me.GeometryBox1.Multiline = True
        Me.GeometryBox1.Name = "txtBw"
        Me.GeometryBox1.NumeroCifreDecimali = 1
        Me.GeometryBox1.SempreDecimali = False
        Me.GeometryBox1.Size = New System.Drawing.Size(72, 22)
        Me.GeometryBox1.TabIndex = 13
        Me.GeometryBox1.Text = "90.0"
        Me.GeometryBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GeometryBox1.Valore = 0
        Me.GeometryBox1.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.GeometryBox1.ValoreMinimo = 0R
        '
        'FieldLabel6
        '
        Me.FieldLabel6.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel6.Location = New System.Drawing.Point(4, 132)
        Me.FieldLabel6.Name = "sG6"
        Me.FieldLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel6.Size = New System.Drawing.Size(156, 22)
        Me.FieldLabel6.TabIndex = 12
        Me.FieldLabel6.Text = "dar [cm]"
        Me.FieldLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FieldLabel5
        '
        Me.FieldLabel5.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel5.Location = New System.Drawing.Point(4, 110)
        Me.FieldLabel5.Name = "sG5"
        Me.FieldLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel5.Size = New System.Drawing.Size(156, 22)
        Me.FieldLabel5.TabIndex = 10
        Me.FieldLabel5.Text = "dal [cm]"
        Me.FieldLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FieldLabel4
        '
        Me.FieldLabel4.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel4.Location = New System.Drawing.Point(4, 88)
        Me.FieldLabel4.Name = "sG4"
        Me.FieldLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel4.Size = New System.Drawing.Size(156, 22)
        Me.FieldLabel4.TabIndex = 8
        Me.FieldLabel4.Text = "dtr [cm]"
        Me.FieldLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FieldLabel3
        '
        Me.FieldLabel3.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel3.Location = New System.Drawing.Point(4, 66)
        Me.FieldLabel3.Name = "sG3"
        Me.FieldLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel3.Size = New System.Drawing.Size(156, 22)
        Me.FieldLabel3.TabIndex = 6
        Me.FieldLabel3.Text = "dtl [cm]"
        Me.FieldLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FieldLabel2
        '
        Me.FieldLabel2.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel2.Location = New System.Drawing.Point(4, 44)
        Me.FieldLabel2.Name = "sG2"
        Me.FieldLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel2.Size = New System.Drawing.Size(156, 22)
        Me.FieldLabel2.TabIndex = 4
        Me.FieldLabel2.Text = "H [cm]"
        Me.FieldLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FieldLabel1
        '
        Me.FieldLabel1.BackColor = System.Drawing.Color.Transparent
        Me.FieldLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.FieldLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FieldLabel1.Location = New System.Drawing.Point(4, 22)
        Me.FieldLabel1.Name = "sG1"
        Me.FieldLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FieldLabel1.Size = New System.Drawing.Size(156, 22)
        Me.FieldLabel1.TabIndex = 2
        Me.FieldLabel1.Text = "Beam width [cm]"
        Me.FieldLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraTipoDiSezione
        '
        Me.fraTipoDiSezione.BackColor = System.Drawing.Color.Transparent
        ' From top to bottom the options are OptionD (y=22, "2", key opt3), OptionA (y=42, "0",
        ' key opt0), OptionB (y=62, "1", key opt1) and OptionC (y=82, "4", key opt2). Tab order
        ' follows TabIndex 75, 76, 77, 79, so the option at the top is reached last.
        Me.fraTipoDiSezione.Controls.Add(Me.OptionD)
        Me.fraTipoDiSezione.Controls.Add(Me.OptionC)
        Me.fraTipoDiSezione.Controls.Add(Me.OptionB)
        Me.fraTipoDiSezione.Controls.Add(Me.OptionA)
        ' Like the other input groups, this one sets bold Arial 9 and Blue for its caption. Its
        ' four options override the font with regular text of their own.
        Me.fraTipoDiSezione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipoDiSezione.ForeColor = System.Drawing.Color.Blue
        ' At x=536 with width 176 the group ends at 712, the right edge shared by the other
        ' right-hand groups. At 112 px high it ends at y=120, level with fraSollecitazioni.
        Me.fraTipoDiSezione.Location = New System.Drawing.Point(536, 8)
        Me.fraTipoDiSezione.Name = "fraTipoDiSezione"
        Me.fraTipoDiSezione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTipoDiSezione.Size = New System.Drawing.Size(176, 112)
        Me.fraTipoDiSezione.TabIndex = 89
        Me.fraTipoDiSezione.TabStop = False
        Me.fraTipoDiSezione.Text = "Tipologia"
        '
        'OptionD
        '
        Me.OptionD.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.OptionD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionD.ForeColor = System.Drawing.Color.Blue
        Me.OptionD.Location = New System.Drawing.Point(8, 22)
        ' The Name keys in this group are RadioButton5 for OptionD, rtnG_SoloDef for OptionC,
        ' rtnG_SoloTensioni for OptionB and rtnG_Comune for OptionA. A lookup by key in
        ' fraTipoDiSezione.Controls must use these strings.
        Me.OptionD.Name = "RadioButton5"
        ' All four options are 110x20 at x=8, with a 20-px pitch from y=22 to y=82. The last ends
        ' at 102, inside the 112-px group, and 110 px of width leaves 58 px unused to the group's
        ' right edge.
        Me.OptionD.Size = New System.Drawing.Size(110, 20)
        Me.OptionD.TabIndex = 79
        ' Top to bottom, the captions are the single digits 2, 0, 1 and 4. They are plain Text
        ' values, and nothing in this method links a digit to an index or a number.
        Me.OptionD.Text = "2"
        '
        'OptionC
        '
        Me.OptionC.ColoreEvidenza = System.Drawing.Color.Maroon
        ' OptionC alone uses a 9-point font. The other five Opzione.opzione controls use 9.75, so
        ' its caption is drawn slightly smaller.
        Me.OptionC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionC.ForeColor = System.Drawing.Color.Blue
        Me.OptionC.Location = New System.Drawing.Point(8, 82)
        Me.OptionC.Name = "rtnG_SoloDef"
        Me.OptionC.Size = New System.Drawing.Size(110, 20)
        Me.OptionC.TabIndex = 77
        Me.OptionC.Text = "4"
        '
        'OptionB
        '
        Me.OptionB.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.OptionB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionB.ForeColor = System.Drawing.Color.Blue
        Me.OptionB.Location = New System.Drawing.Point(8, 62)
        Me.OptionB.Name = "rtnG_SoloTensioni"
        Me.OptionB.Size = New System.Drawing.Size(110, 20)
        Me.OptionB.TabIndex = 76
        Me.OptionB.Text = "1"
        '
        'OptionA
        '
        Me.OptionA.ColoreEvidenza = System.Drawing.Color.Maroon
        Me.OptionA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionA.ForeColor = System.Drawing.Color.Blue
        Me.OptionA.Location = New System.Drawing.Point(8, 42)
        Me.OptionA.Name = "rtnG_Comune"
        Me.OptionA.Size = New System.Drawing.Size(110, 20)
        Me.OptionA.TabIndex = 75
        Me.OptionA.Text = "0"
        '
        'NotaS
        '
        Me.NotaS.BackColor = System.Drawing.Color.PaleGreen
        Me.NotaS.Cursor = System.Windows.Forms.Cursors.Default
        ' NotaS is the only docked child of fraSollecitazioni, so its width follows the group: 247
        ' − 2×3 = 241 at x=3. Its 14-px height is kept, which puts its bottom at y=109, 3 px above
        ' the group's 112.
        Me.NotaS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NotaS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' ForeColor is ambient, so without this assignment NotaS would take Blue from
        ' fraSollecitazioni. Crimson here sets the note apart from the Blue caption above it.
        Me.NotaS.ForeColor = System.Drawing.Color.Crimson
        Me.NotaS.Location = New System.Drawing.Point(3, 95)
        Me.NotaS.Name = "NotaS"
        Me.NotaS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NotaS.Size = New System.Drawing.Size(241, 14)
        Me.NotaS.TabIndex = 90
        Me.NotaS.Text = "tension positive if pull / shear positive anticlockwise"
        ' TopCenter alignment starts the text at the top of the 14-px height. A taller font would
        ' be clipped at the bottom rather than re-centred.
        Me.NotaS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraArmature
        '
        Me.fraArmature.BackColor = System.Drawing.Color.Transparent
        ' Reinforcement grid columns, left to right: "±" labels at x 16–32, bar boxes at 40–160,
        ' AD boxes at 160–250, "±" labels at 250–266, bar boxes at 272–392 and AD boxes at
        ' 392–482, inside a 487-px group. Each AD box starts exactly where its bar box ends, so
        ' widening a bar box makes it overlap the AD box next to it.
        Me.fraArmature.Controls.Add(Me.Label8)
        Me.fraArmature.Controls.Add(Me.Label7)
        Me.fraArmature.Controls.Add(Me.Label6)
        Me.fraArmature.Controls.Add(Me.Label5)
        Me.fraArmature.Controls.Add(Me.AD8)
        Me.fraArmature.Controls.Add(Me.AD7)
        Me.fraArmature.Controls.Add(Me.AD6)
        Me.fraArmature.Controls.Add(Me.AD5)
        Me.fraArmature.Controls.Add(Me.AD4)
        Me.fraArmature.Controls.Add(Me.AD3)
        Me.fraArmature.Controls.Add(Me.AD2)
        Me.fraArmature.Controls.Add(Me.AD1)
        Me.fraArmature.Controls.Add(Me.Ferribox8)
        Me.fraArmature.Controls.Add(Me.Ferribox7)
        Me.fraArmature.Controls.Add(Me.Ferribox6)
        Me.fraArmature.Controls.Add(Me.Ferribox5)
        Me.fraArmature.Controls.Add(Me.Ferribox4)
        Me.fraArmature.Controls.Add(Me.Ferribox3)
        Me.fraArmature.Controls.Add(Me.Ferribox2)
        Me.fraArmature.Controls.Add(Me.Ferribox1)
        Me.fraArmature.Controls.Add(Me.lblArmature05)
        Me.fraArmature.Controls.Add(Me.lblArmature06)
        Me.fraArmature.Controls.Add(Me.lblArmature07)
        Me.fraArmature.Controls.Add(Me.lblArmature08)
        Me.fraArmature.Controls.Add(Me.lblArmature04)
        Me.fraArmature.Controls.Add(Me.lblArmature03)
        Me.fraArmature.Controls.Add(Me.lblArmature02)
        Me.fraArmature.Controls.Add(Me.lblArmature01)
        Me.fraArmature.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArmature.ForeColor = System.Drawing.Color.Blue
        ' At (8,176) with size 487x152, the group ends at x=495 and y=328. Its bottom edge is the
        ' same line where fraRisultati begins.
        Me.fraArmature.Location = New System.Drawing.Point(8, 176)
        Me.fraArmature.Name = "fraArmature"
        Me.fraArmature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArmature.Size = New System.Drawing.Size(487, 152)
        ' At form level, TabIndex 87 comes after fraMateriali (86) and before fraTipoDiSezione
        ' (89). Tab reaches the reinforcement grid after the material combos.
        Me.fraArmature.TabIndex = 87
        Me.fraArmature.TabStop = False
        Me.fraArmature.Text = "Armature"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        ' Each header shares x and width with the column beneath it. Label7 and Label8 match the
        ' 120-px bar boxes at x=40 and x=272, and Label5 and Label6 match the 90-px AD boxes at
        ' x=160 and x=392.
        Me.Label8.Location = New System.Drawing.Point(272, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        ' The edge headers are 12 px high at y=32 and end at 44, 4 px above the first bar row at
        ' 48. The Stirrup and Tie headers are 25 px high from y=24.
        Me.Label8.Size = New System.Drawing.Size(120, 12)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Upper edge"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(40, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(120, 12)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Lower edge"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(392, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(90, 25)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "Tie"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(160, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(90, 25)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Stirrup"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AD8
        '
        Me.AD8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD8.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD8.ConsentiZero = True
        Me.AD8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD8.ForeColor = System.Drawing.Color.Black
        Me.AD8.Location = New System.Drawing.Point(392, 114)
        Me.AD8.MantieniColore = False
        Me.AD8.Multiline = True
        Me.AD8.Name = "Afr000"
        Me.AD8.NumeroCifreDecimali = 1
        Me.AD8.SempreDecimali = False
        Me.AD8.Size = New System.Drawing.Size(90, 22)
        ' The AD boxes carry TabIndex 55 to 62, all above the bar boxes' 47 to 54. Tab therefore
        ' goes down the left bar column, then the right bar column, and only afterwards through
        ' AD1–AD4 and then AD5–AD8, each from top to bottom.
        Me.AD8.TabIndex = 62
        Me.AD8.Text = "0.0"
        Me.AD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD8.Valore = 0
        ' The AD boxes share the geometry boxes' settings: one decimal, Text 0.0 and a range from
        ' 0 to 1000. Only their 90-px width differs from the geometry boxes' 72.
        Me.AD8.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD8.ValoreMinimo = 0R
        '
        'AD7
        '
        Me.AD7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD7.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD7.ConsentiZero = True
        Me.AD7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD7.ForeColor = System.Drawing.Color.Black
        Me.AD7.Location = New System.Drawing.Point(392, 92)
        Me.AD7.MantieniColore = False
        Me.AD7.Multiline = True
        Me.AD7.Name = "Afr180"
        Me.AD7.NumeroCifreDecimali = 1
        Me.AD7.SempreDecimali = False
        Me.AD7.Size = New System.Drawing.Size(90, 22)
        Me.AD7.TabIndex = 61
        Me.AD7.Text = "0.0"
        Me.AD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD7.Valore = 0
        Me.AD7.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD7.ValoreMinimo = 0R
        '
        'AD6
        '
        Me.AD6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD6.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD6.ConsentiZero = True
        Me.AD6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD6.ForeColor = System.Drawing.Color.Black
        Me.AD6.Location = New System.Drawing.Point(392, 70)
        Me.AD6.MantieniColore = False
        Me.AD6.Multiline = True
        Me.AD6.Name = "Afr090"
        Me.AD6.NumeroCifreDecimali = 1
        Me.AD6.SempreDecimali = False
        Me.AD6.Size = New System.Drawing.Size(90, 22)
        Me.AD6.TabIndex = 60
        Me.AD6.Text = "0.0"
        Me.AD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD6.Valore = 0
        Me.AD6.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD6.ValoreMinimo = 0R
        '
        'AD5
        '
        Me.AD5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD5.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD5.ConsentiZero = True
        Me.AD5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD5.ForeColor = System.Drawing.Color.Black
        Me.AD5.Location = New System.Drawing.Point(392, 48)
        Me.AD5.MantieniColore = False
        Me.AD5.Multiline = True
        Me.AD5.Name = "Afr270"
        Me.AD5.NumeroCifreDecimali = 1
        Me.AD5.SempreDecimali = False
        Me.AD5.Size = New System.Drawing.Size(90, 22)
        Me.AD5.TabIndex = 59
        Me.AD5.Text = "0.0"
        Me.AD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD5.Valore = 0
        Me.AD5.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD5.ValoreMinimo = 0R
        '
        'AD4
        '
        Me.AD4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD4.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD4.ConsentiZero = True
        Me.AD4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD4.ForeColor = System.Drawing.Color.Black
        Me.AD4.Location = New System.Drawing.Point(160, 114)
        Me.AD4.MantieniColore = False
        Me.AD4.Multiline = True
        Me.AD4.Name = "Aw270"
        Me.AD4.NumeroCifreDecimali = 1
        Me.AD4.SempreDecimali = False
        Me.AD4.Size = New System.Drawing.Size(90, 22)
        Me.AD4.TabIndex = 58
        Me.AD4.Text = "0.0"
        Me.AD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD4.Valore = 0
        Me.AD4.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD4.ValoreMinimo = 0R
        '
        'AD3
        '
        Me.AD3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD3.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD3.ConsentiZero = True
        Me.AD3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD3.ForeColor = System.Drawing.Color.Black
        Me.AD3.Location = New System.Drawing.Point(160, 92)
        Me.AD3.MantieniColore = False
        Me.AD3.Multiline = True
        Me.AD3.Name = "Aw000"
        Me.AD3.NumeroCifreDecimali = 1
        Me.AD3.SempreDecimali = False
        Me.AD3.Size = New System.Drawing.Size(90, 22)
        Me.AD3.TabIndex = 57
        Me.AD3.Text = "0.0"
        Me.AD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD3.Valore = 0
        Me.AD3.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD3.ValoreMinimo = 0R
        '
        'AD2
        '
        Me.AD2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD2.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD2.ConsentiZero = True
        Me.AD2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD2.ForeColor = System.Drawing.Color.Black
        Me.AD2.Location = New System.Drawing.Point(160, 70)
        Me.AD2.MantieniColore = False
        Me.AD2.Multiline = True
        Me.AD2.Name = "Aw180"
        Me.AD2.NumeroCifreDecimali = 1
        Me.AD2.SempreDecimali = False
        Me.AD2.Size = New System.Drawing.Size(90, 22)
        Me.AD2.TabIndex = 56
        Me.AD2.Text = "0.0"
        Me.AD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD2.Valore = 0
        Me.AD2.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD2.ValoreMinimo = 0R
        '
        'AD1
        '
        Me.AD1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AD1.ColoreFocus = System.Drawing.Color.Ivory
        Me.AD1.ConsentiZero = True
        Me.AD1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD1.ForeColor = System.Drawing.Color.Black
        Me.AD1.Location = New System.Drawing.Point(160, 48)
        Me.AD1.MantieniColore = False
        Me.AD1.Multiline = True
        ' The AD fields are numbered by row, AD1–AD4 down the left column and AD5–AD8 down the
        ' right, but their keys follow a different order. The left column reads Aw090, Aw180,
        ' Aw000, Aw270 from top to bottom, and the right reads Afr270, Afr090, Afr180, Afr000.
        ' Code that addresses a row by key must use these strings, not the field number.
        Me.AD1.Name = "Aw090"
        Me.AD1.NumeroCifreDecimali = 1
        Me.AD1.SempreDecimali = False
        Me.AD1.Size = New System.Drawing.Size(90, 22)
        Me.AD1.TabIndex = 55
        Me.AD1.Text = "0.0"
        Me.AD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AD1.Valore = 0
        Me.AD1.ValoreMassimo = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.AD1.ValoreMinimo = 0R
        '
        'Ferribox8
        '
        Me.Ferribox8.BackColor = System.Drawing.Color.DarkSeaGreen
        ' The ferribox controls use DarkSeaGreen with ColoreFocus Aquamarine, while the
        ' BoxNumerico inputs use LightSkyBlue with Ivory. Colour alone therefore separates the bar
        ' boxes from the numeric inputs on screen.
        Me.Ferribox8.ColoreFocus = System.Drawing.Color.Aquamarine
        ' Diametri and Testo carry the same values in all eight bar boxes, so changing the default
        ' means editing each of the eight blocks.
        Me.Ferribox8.Diametri = "360"
        Me.Ferribox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox8.Location = New System.Drawing.Point(272, 114)
        Me.Ferribox8.MantieniColore = False
        Me.Ferribox8.Multiline = True
        ' The bar-box keys run ArmS4, ArmS5, ArmP0, ArmP1 down the left column
        ' (Ferribox1–Ferribox4) and ArmP2 to ArmP5 down the right (Ferribox5–Ferribox8). The S
        ' or P in a key therefore does not tell which column the box sits in.
        Me.Ferribox8.Name = "ArmP5"
        Me.Ferribox8.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox8.TabIndex = 54
        Me.Ferribox8.Testo = "1ø18"
        Me.Ferribox8.Text = ""
        Me.Ferribox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox7
        '
        Me.Ferribox7.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox7.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox7.Diametri = "360"
        Me.Ferribox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox7.Location = New System.Drawing.Point(272, 92)
        Me.Ferribox7.MantieniColore = False
        Me.Ferribox7.Multiline = True
        Me.Ferribox7.Name = "ArmP4"
        Me.Ferribox7.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox7.TabIndex = 53
        Me.Ferribox7.Testo = "1ø18"
        Me.Ferribox7.Text = ""
        Me.Ferribox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox6
        '
        Me.Ferribox6.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox6.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox6.Diametri = "360"
        Me.Ferribox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox6.Location = New System.Drawing.Point(272, 70)
        Me.Ferribox6.MantieniColore = False
        Me.Ferribox6.Multiline = True
        Me.Ferribox6.Name = "ArmP3"
        Me.Ferribox6.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox6.TabIndex = 52
        Me.Ferribox6.Testo = "1ø18"
        Me.Ferribox6.Text = ""
        Me.Ferribox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox5
        '
        Me.Ferribox5.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox5.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox5.Diametri = "360"
        Me.Ferribox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox5.Location = New System.Drawing.Point(272, 48)
        Me.Ferribox5.MantieniColore = False
        Me.Ferribox5.Multiline = True
        Me.Ferribox5.Name = "ArmP2"
        Me.Ferribox5.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox5.TabIndex = 51
        Me.Ferribox5.Testo = "1ø18"
        Me.Ferribox5.Text = ""
        Me.Ferribox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox4
        '
        Me.Ferribox4.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox4.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox4.Diametri = "360"
        Me.Ferribox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox4.Location = New System.Drawing.Point(40, 114)
        Me.Ferribox4.MantieniColore = False
        Me.Ferribox4.Multiline = True
        Me.Ferribox4.Name = "ArmP1"
        Me.Ferribox4.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox4.TabIndex = 50
        Me.Ferribox4.Testo = "1ø18"
        Me.Ferribox4.Text = ""
        Me.Ferribox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox3
        '
        Me.Ferribox3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox3.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox3.Diametri = "360"
        Me.Ferribox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox3.Location = New System.Drawing.Point(40, 92)
        Me.Ferribox3.MantieniColore = False
        Me.Ferribox3.Multiline = True
        Me.Ferribox3.Name = "ArmP0"
        Me.Ferribox3.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox3.TabIndex = 49
        Me.Ferribox3.Testo = "1ø18"
        Me.Ferribox3.Text = ""
        Me.Ferribox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox2
        '
        Me.Ferribox2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox2.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox2.Diametri = "360"
        Me.Ferribox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox2.Location = New System.Drawing.Point(40, 70)
        Me.Ferribox2.MantieniColore = False
        Me.Ferribox2.Multiline = True
        Me.Ferribox2.Name = "ArmS5"
        Me.Ferribox2.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox2.TabIndex = 48
        Me.Ferribox2.Testo = "1ø18"
        Me.Ferribox2.Text = ""
        Me.Ferribox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ferribox1
        '
        Me.Ferribox1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Ferribox1.ColoreFocus = System.Drawing.Color.Aquamarine
        Me.Ferribox1.Diametri = "360"
        Me.Ferribox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ferribox1.Location = New System.Drawing.Point(40, 48)
        Me.Ferribox1.MantieniColore = False
        Me.Ferribox1.Multiline = True
        Me.Ferribox1.Name = "ArmS4"
        Me.Ferribox1.Size = New System.Drawing.Size(120, 22)
        Me.Ferribox1.TabIndex = 47
        Me.Ferribox1.Testo = "1ø18"
        Me.Ferribox1.Text = ""
        Me.Ferribox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblArmature05
        '
        Me.lblArmature05.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature05.Cursor = System.Windows.Forms.Cursors.Default
        ' All eight ± labels use bold Arial 9.75 in Maroon and are 16x22. That is larger and
        ' darker than the 8.25-point column headers, so the sign stands out beside each box.
        Me.lblArmature05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature05.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature05.Location = New System.Drawing.Point(250, 48)
        Me.lblArmature05.Name = "lblArmature05"
        Me.lblArmature05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature05.Size = New System.Drawing.Size(16, 22)
        ' The ± labels hold TabIndex 25 to 46 in steps of 3, below every box in the group. They
        ' contain no &, so they take no part in Tab or mnemonic focus.
        Me.lblArmature05.TabIndex = 37
        ' The rows sit at y = 48, 70, 92 and 114, a pitch of 22 equal to the box height. Each "±"
        ' label therefore lines up with its bar box, and the last row ends at 136, inside the
        ' 152-px group.
        Me.lblArmature05.Text = "±"
        ' MiddleRight pushes the sign to the label's right edge and next to its bar box. In the
        ' right column the box starts 6 px after the label's end (266 to 272), and in the left
        ' column 8 px after it (32 to 40).
        Me.lblArmature05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature06
        '
        Me.lblArmature06.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature06.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature06.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature06.Location = New System.Drawing.Point(250, 70)
        Me.lblArmature06.Name = "lblArmature06"
        Me.lblArmature06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature06.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature06.TabIndex = 40
        Me.lblArmature06.Text = "±"
        Me.lblArmature06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature07
        '
        Me.lblArmature07.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature07.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature07.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature07.Location = New System.Drawing.Point(250, 92)
        Me.lblArmature07.Name = "lblArmature07"
        Me.lblArmature07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature07.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature07.TabIndex = 43
        Me.lblArmature07.Text = "±"
        Me.lblArmature07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature08
        '
        Me.lblArmature08.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature08.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature08.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature08.Location = New System.Drawing.Point(250, 114)
        Me.lblArmature08.Name = "lblArmature08"
        Me.lblArmature08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature08.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature08.TabIndex = 46
        Me.lblArmature08.Text = "±"
        Me.lblArmature08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature04
        '
        Me.lblArmature04.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature04.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature04.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature04.Location = New System.Drawing.Point(16, 114)
        Me.lblArmature04.Name = "lblArmature04"
        Me.lblArmature04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature04.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature04.TabIndex = 34
        Me.lblArmature04.Text = "±"
        Me.lblArmature04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature03
        '
        Me.lblArmature03.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature03.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature03.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature03.Location = New System.Drawing.Point(16, 92)
        Me.lblArmature03.Name = "lblArmature03"
        Me.lblArmature03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature03.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature03.TabIndex = 31
        Me.lblArmature03.Text = "±"
        Me.lblArmature03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature02
        '
        Me.lblArmature02.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature02.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature02.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature02.Location = New System.Drawing.Point(16, 70)
        Me.lblArmature02.Name = "lblArmature02"
        Me.lblArmature02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature02.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature02.TabIndex = 28
        Me.lblArmature02.Text = "±"
        Me.lblArmature02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArmature01
        '
        Me.lblArmature01.BackColor = System.Drawing.Color.Transparent
        Me.lblArmature01.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArmature01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmature01.ForeColor = System.Drawing.Color.Maroon
        Me.lblArmature01.Location = New System.Drawing.Point(16, 48)
        Me.lblArmature01.Name = "lblArmature01"
        Me.lblArmature01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArmature01.Size = New System.Drawing.Size(16, 22)
        Me.lblArmature01.TabIndex = 25
        Me.lblArmature01.Text = "±"
        Me.lblArmature01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraSollecitazioni
        '
        Me.fraSollecitazioni.BackColor = System.Drawing.Color.Transparent
        ' fraSollecitazioni has seven children: three load boxes, three captions and NotaS. NotaS
        ' is added last, so it sits at the bottom of the group's z-order. Being the only docked
        ' child, it is the only one whose position layout changes.
        Me.fraSollecitazioni.Controls.Add(Me.InputBox3)
        Me.fraSollecitazioni.Controls.Add(Me.InputBox2)
        Me.fraSollecitazioni.Controls.Add(Me.InputBox1)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel3)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel2)
        Me.fraSollecitazioni.Controls.Add(Me.StatusLabel1)
        Me.fraSollecitazioni.Controls.Add(Me.NotaS)
        Me.fraSollecitazioni.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSollecitazioni.ForeColor = System.Drawing.Color.Blue
        ' At (280,8) with size 247x112, the group ends at x=527 and y=120, 9 px before
        ' fraTipoDiSezione at 536. fraZona below it starts at y=128.
        Me.fraSollecitazioni.Location = New System.Drawing.Point(280, 8)
        Me.fraSollecitazioni.Name = "fraSollecitazioni"
        Me.fraSollecitazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSollecitazioni.Size = New System.Drawing.Size(247, 112)
        Me.fraSollecitazioni.TabIndex = 85
        Me.fraSollecitazioni.TabStop = False
        Me.fraSollecitazioni.Text = "Service Loads"
        '
        'InputBox3
        '
        Me.InputBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox3.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox3.ConsentiZero = True
        Me.InputBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox3.ForeColor = System.Drawing.Color.Black
        ' The load boxes sit at x=160, 4 px after the 140-px captions that run from x=16 to 156.
        ' Their rows at y=22, 44 and 66 end at 88, 7 px above NotaS at 95.
        Me.InputBox3.Location = New System.Drawing.Point(160, 66)
        Me.InputBox3.MantieniColore = False
        Me.InputBox3.Multiline = True
        ' Pairs by row: txtMy sits with "bending moment [KNm]", txtNz with "axial load [KN]" and
        ' txtTz with "shear load [KN]". Their caption keys are sS1, sS2 and sS3.
        Me.InputBox3.Name = "txtTz"
        ' The load boxes have zero decimals, so their initial Text is "0" with no fraction.
        Me.InputBox3.NumeroCifreDecimali = 0
        Me.InputBox3.SempreDecimali = False
        Me.InputBox3.Size = New System.Drawing.Size(80, 22)
        ' The load boxes carry TabIndex 91, 92 and 93 from top to bottom, so Tab walks them in
        ' visual order. NotaS, at 90, is a label and never takes focus.
        Me.InputBox3.TabIndex = 93
        Me.InputBox3.Text = "0"
        Me.InputBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox3.Valore = 0
        ' With flags 0 this maximum is 1,000,000, and the minimum is 0. The shear box therefore
        ' takes whole numbers from 0 to 1,000,000.
        Me.InputBox3.ValoreMassimo = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.InputBox3.ValoreMinimo = 0R
        '
        'InputBox2
        '
        Me.InputBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox2.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox2.ConsentiZero = True
        Me.InputBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox2.ForeColor = System.Drawing.Color.Black
        Me.InputBox2.Location = New System.Drawing.Point(160, 44)
        Me.InputBox2.MantieniColore = False
        Me.InputBox2.Multiline = True
        Me.InputBox2.Name = "txtNz"
        Me.InputBox2.NumeroCifreDecimali = 0
        Me.InputBox2.SempreDecimali = False
        Me.InputBox2.Size = New System.Drawing.Size(80, 22)
        Me.InputBox2.TabIndex = 92
        Me.InputBox2.Text = "0"
        Me.InputBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox2.Valore = 0
        Me.InputBox2.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        ' The Decimal flags word -2147483648 sets only the sign bit, bit 31, with a scale of 0.
        ' This minimum is therefore −10,000,000, so the axial-load box accepts −10,000,000 to
        ' 10,000,000 and can take either sign, as the NotaS caption describes.
        Me.InputBox2.ValoreMinimo = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        '
        'InputBox1
        '
        Me.InputBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InputBox1.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox1.ConsentiZero = True
        Me.InputBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox1.ForeColor = System.Drawing.Color.Black
        Me.InputBox1.Location = New System.Drawing.Point(160, 22)
        Me.InputBox1.MantieniColore = False
        Me.InputBox1.Multiline = True
        Me.InputBox1.Name = "txtMy"
        Me.InputBox1.NumeroCifreDecimali = 0
        Me.InputBox1.SempreDecimali = False
        Me.InputBox1.Size = New System.Drawing.Size(80, 22)
        Me.InputBox1.TabIndex = 91
        Me.InputBox1.Text = "0"
        Me.InputBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox1.Valore = 0
        ' 100,000,000 is below 2^32 (4,294,967,296), so the whole value fits in the low word and
        ' the middle and high words stay 0. This is the largest maximum in the method, so the same
        ' holds for every range here.
        Me.InputBox1.ValoreMassimo = New Decimal(New Integer() {100000000, 0, 0, 0})
        ' The same encoding applies here with 100,000,000. The bending-moment box accepts
        ' −100,000,000 to 100,000,000 in whole numbers.
        Me.InputBox1.ValoreMinimo = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        ' The shear and axial captions share y with their boxes. StatusLabel1 alone is at y=20
        ' while txtMy is at 22, so the first caption sits 2 px higher than its box.
        Me.StatusLabel3.Location = New System.Drawing.Point(16, 66)
        Me.StatusLabel3.Name = "sS3"
        Me.StatusLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel3.Size = New System.Drawing.Size(140, 22)
        ' The caption TabIndex values here, 15, 17 and 67, are neither consecutive nor near the
        ' boxes' 91–93. As labels without &, they have no effect on keyboard order.
        Me.StatusLabel3.TabIndex = 67
        Me.StatusLabel3.Text = "shear load [KN]"
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel2.Location = New System.Drawing.Point(16, 44)
        Me.StatusLabel2.Name = "sS2"
        Me.StatusLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel2.Size = New System.Drawing.Size(140, 22)
        Me.StatusLabel2.TabIndex = 17
        Me.StatusLabel2.Text = "axial load [KN]"
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusLabel1
        '
        Me.StatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.StatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel1.Location = New System.Drawing.Point(16, 20)
        Me.StatusLabel1.Name = "sS1"
        Me.StatusLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel1.Size = New System.Drawing.Size(140, 22)
        Me.StatusLabel1.TabIndex = 15
        Me.StatusLabel1.Text = "bending moment [KNm]"
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraMateriali
        '
        Me.fraMateriali.BackColor = System.Drawing.Color.Transparent
        Me.fraMateriali.Controls.Add(Me.lblMateriali2_2)
        Me.fraMateriali.Controls.Add(Me.lblMateriali1)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiFerro)
        Me.fraMateriali.Controls.Add(Me.cboTipoDiCls)
        Me.fraMateriali.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMateriali.ForeColor = System.Drawing.Color.Blue
        Me.fraMateriali.Location = New System.Drawing.Point(408, 128)
        Me.fraMateriali.Name = "fraMateriali"
        Me.fraMateriali.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMateriali.Size = New System.Drawing.Size(304, 48)
        Me.fraMateriali.TabIndex = 86
        Me.fraMateriali.TabStop = False
        Me.fraMateriali.Text = "Calculation criteria"
        '
        'lblMateriali2_2
        '
        Me.lblMateriali2_2.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriali2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMateriali2_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMateriali2_2.ForeColor = System.Drawing.SystemColors.ControlText
        ' Left to right the row runs as follows: the concrete caption at x 8–68, cboTipoDiCls at
        ' 72–136, the steel caption at 144–224 and cboTipoDiFerro at 232–296. That leaves 8 px to
        ' the 304-px group's edge.
        Me.lblMateriali2_2.Location = New System.Drawing.Point(144, 16)
        Me.lblMateriali2_2.Name = "lblMateriali2_2"
        Me.lblMateriali2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMateriali2_2.Size = New System.Drawing.Size(80, 21)
        Me.lblMateriali2_2.TabIndex = 85
        Me.lblMateriali2_2.Text = "Type Steel"
        Me.lblMateriali2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMateriali1
        '
        Me.lblMateriali1.BackColor = System.Drawing.Color.Transparent
        Me.lblMateriali1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMateriali1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMateriali1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMateriali1.Location = New System.Drawing.Point(8, 16)
        Me.lblMateriali1.Name = "lblMateriali1"
        Me.lblMateriali1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMateriali1.Size = New System.Drawing.Size(60, 21)
        Me.lblMateriali1.TabIndex = 84
        Me.lblMateriali1.Text = "Type Concr."
        Me.lblMateriali1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTipoDiFerro
        '
        Me.cboTipoDiFerro.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cboTipoDiFerro.Cursor = System.Windows.Forms.Cursors.Default
        ' DropDownList restricts the value to the four listed items. No Text or SelectedIndex is
        ' set here, so SelectedIndex stays at −1 until something selects an item. The indices are
        ' 0 BST-500s, 1 Fe-430, 2 Fe-360 and 3 SteelE.
        Me.cboTipoDiFerro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoDiFerro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiFerro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTipoDiFerro.Items.AddRange(New Object() {"BST-500s", "Fe-430", "Fe-360", "SteelE"})
        Me.cboTipoDiFerro.Location = New System.Drawing.Point(232, 16)
        Me.cboTipoDiFerro.Name = "cboTipoDiFerro"
        Me.cboTipoDiFerro.RightToLeft = System.Windows.Forms.RightToLeft.No
        ' A ComboBox in DropDown or DropDownList style sizes its own height from its font. The
        ' height of 21 in Size is therefore not what fixes the control's height, while the width
        ' of 64 is.
        Me.cboTipoDiFerro.Size = New System.Drawing.Size(64, 21)
        ' cboTipoDiCls has TabIndex 81 and this combo 82, so Tab visits the concrete list on the
        ' left before the steel list on the right.
        Me.cboTipoDiFerro.TabIndex = 82
        '
        'cboTipoDiCls
        '
        Me.cboTipoDiCls.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cboTipoDiCls.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTipoDiCls.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipoDiCls.ForeColor = System.Drawing.SystemColors.WindowText
        ' The list order is C25, C28, C35, C32, so index 2 is C35 and index 3 is C32. Anything
        ' that maps SelectedIndex to a grade must follow this order, not the numeric order of the
        ' labels.
        Me.cboTipoDiCls.Items.AddRange(New Object() {"C25", "C28", "C35", "C32"})
        Me.cboTipoDiCls.Location = New System.Drawing.Point(72, 16)
        Me.cboTipoDiCls.Name = "cboTipoDiCls"
        Me.cboTipoDiCls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTipoDiCls.Size = New System.Drawing.Size(64, 21)
        Me.cboTipoDiCls.TabIndex = 81
        ' This combo keeps the default DropDown style, so the user can type free text. Text may
        ' therefore hold a string that matches none of the four items.
        Me.cboTipoDiCls.Text = "C25"
        '
        'Lavagna
        '
        Me.Lavagna.BackColor = System.Drawing.Color.Gainsboro
        ' Lavagna spans x 8–708 and y 472–712, and the docked SubtitleLabel starts at y=724,
        ' leaving a 12-px gap between them. The Fixed3D border takes part of the 700x240 Size, so
        ' the drawable client area is somewhat smaller than that.
        Me.Lavagna.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lavagna.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lavagna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lavagna.Location = New System.Drawing.Point(8, 472)
        Me.Lavagna.Name = "Lavagna"
        Me.Lavagna.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lavagna.Size = New System.Drawing.Size(700, 240)
        ' Lavagna has TabStop False and TabIndex 124, and a PictureBox is not selectable in any
        ' case. The keyboard cycle therefore never stops on it.
        Me.Lavagna.TabIndex = 124
        Me.Lavagna.TabStop = False
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.BackColor = System.Drawing.Color.Moccasin
        ' This label is docked to the form's bottom. With a 726x756 client area and a 32-px height
        ' it lands at y=724 across the full 726-px width, and layout recomputes the Location and
        ' width given here.
        Me.SubtitleLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SubtitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.SubtitleLabel.Location = New System.Drawing.Point(0, 724)
        ' Lookups by key must use "sBB". The field name SubtitleLabel never appears as a key.
        Me.SubtitleLabel.Name = "sBB"
        Me.SubtitleLabel.Size = New System.Drawing.Size(726, 32)
        ' Docking ignores TabIndex, and a label does not take focus. The value 125 only places
        ' this label between Lavagna (124) and GroupBox1 (126) among form-level siblings.
        Me.SubtitleLabel.TabIndex = 125
        Me.SubtitleLabel.Text = "Bounding Box"
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.InputBox13)
        Me.GroupBox1.Controls.Add(Me.InputBox12)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.FooterLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.HeaderLabel)
        Me.GroupBox1.Controls.Add(Me.InputBox11)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TitleLabel)
        ' GroupBox1 at (504,176) is 96 px high and ends at y=272, 8 px above the buttons at 280.
        ' It starts at x=504, 9 px right of fraArmature's edge at 495.
        Me.GroupBox1.Location = New System.Drawing.Point(504, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 96)
        ' TabIndex 126 is the highest at form level, so Tab reaches GroupBox1 last, after every
        ' other group and both buttons.
        Me.GroupBox1.TabIndex = 126
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Staff geometrical"
        '
        'InputBox13
        '
        Me.InputBox13.BackColor = System.Drawing.Color.Gold
        Me.InputBox13.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox13.ConsentiZero = True
        Me.InputBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox13.ForeColor = System.Drawing.Color.Black
        ' The three boxes sit at y=16, 38 and 60, a 22-px pitch equal to their height. The last
        ' ends at 82, inside the group's 96 px, and at x 120–200 they end 8 px short of the 208-px
        ' width.
        Me.InputBox13.Location = New System.Drawing.Point(120, 60)
        Me.InputBox13.MantieniColore = False
        Me.InputBox13.Multiline = True
        ' InputBox11, InputBox12 and InputBox13 are keyed BoxNumerico10, BoxNumerico11 and
        ' BoxNumerico12. Each key is one lower than the field number, so a search by key must use
        ' these strings.
        Me.InputBox13.Name = "BoxNumerico12"
        Me.InputBox13.NumeroCifreDecimali = 2
        Me.InputBox13.ReadOnly = True
        Me.InputBox13.SempreDecimali = False
        Me.InputBox13.Size = New System.Drawing.Size(80, 22)
        ' The three boxes carry TabIndex 93, 98 and 99 from top to bottom. The gaps do not matter,
        ' because only the relative order among siblings counts.
        Me.InputBox13.TabIndex = 99
        Me.InputBox13.Text = "0.00"
        Me.InputBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox13.Valore = 0
        ' These boxes follow the result-box pattern: Gold, ReadOnly, two decimals, Text 0.00 and a
        ' range from 0 to 10,000,000.
        Me.InputBox13.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox13.ValoreMinimo = 0R
        '
        'InputBox12
        '
        Me.InputBox12.BackColor = System.Drawing.Color.Gold
        Me.InputBox12.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox12.ConsentiZero = True
        Me.InputBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox12.ForeColor = System.Drawing.Color.Black
        Me.InputBox12.Location = New System.Drawing.Point(120, 38)
        Me.InputBox12.MantieniColore = False
        Me.InputBox12.Multiline = True
        Me.InputBox12.Name = "BoxNumerico11"
        Me.InputBox12.NumeroCifreDecimali = 2
        Me.InputBox12.ReadOnly = True
        Me.InputBox12.SempreDecimali = False
        Me.InputBox12.Size = New System.Drawing.Size(80, 22)
        Me.InputBox12.TabIndex = 98
        Me.InputBox12.Text = "0.00"
        Me.InputBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox12.Valore = 0
        Me.InputBox12.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox12.ValoreMinimo = 0R
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        ' Each small label sits 12 px right of and 8 px below the bold label above it. Label3 is
        ' at (20,24) under TitleLabel at (8,16), Label1 at (20,46) under HeaderLabel at (8,38),
        ' and Label4 at (20,68) under FooterLabel at (8,60). Their rectangles share some pixels,
        ' and z-order decides which one draws on top.
        Me.Label4.Location = New System.Drawing.Point(20, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "ls-lu ="
        '
        'FooterLabel
        '
        Me.FooterLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.Black
        Me.FooterLabel.Location = New System.Drawing.Point(8, 60)
        ' Key and caption cross over here. The label keyed "ld" shows "ls =", HeaderLabel is keyed
        ' "ls" and shows "ld =", and TitleLabel is keyed "l" and shows "lw =". Code that reaches
        ' these labels by key gets the one whose Name matches, whatever its caption says.
        Me.FooterLabel.Name = "ld"
        Me.FooterLabel.Size = New System.Drawing.Size(48, 16)
        Me.FooterLabel.TabIndex = 96
        Me.FooterLabel.Text = "ls ="
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 46)
        Me.Label1.Name = "Label1"
        ' Label1 is 100 px wide, so it runs from x=20 to 120, exactly where the boxes begin.
        ' Label3 and Label4 are only 48 wide and end at 68.
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "d+c1 ="
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Black
        Me.HeaderLabel.Location = New System.Drawing.Point(8, 38)
        Me.HeaderLabel.Name = "ls"
        Me.HeaderLabel.Size = New System.Drawing.Size(48, 16)
        Me.HeaderLabel.TabIndex = 94
        Me.HeaderLabel.Text = "ld ="
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputBox11
        '
        Me.InputBox11.BackColor = System.Drawing.Color.Gold
        Me.InputBox11.ColoreFocus = System.Drawing.Color.Ivory
        Me.InputBox11.ConsentiZero = True
        Me.InputBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox11.ForeColor = System.Drawing.Color.Black
        ' The top box at y=16 shares its row with TitleLabel. The other two boxes line up with
        ' HeaderLabel at 38 and FooterLabel at 60.
        Me.InputBox11.Location = New System.Drawing.Point(120, 16)
        Me.InputBox11.MantieniColore = False
        Me.InputBox11.Multiline = True
        Me.InputBox11.Name = "BoxNumerico10"
        Me.InputBox11.NumeroCifreDecimali = 2
        Me.InputBox11.ReadOnly = True
        Me.InputBox11.SempreDecimali = False
        Me.InputBox11.Size = New System.Drawing.Size(80, 22)
        Me.InputBox11.TabIndex = 93
        Me.InputBox11.Text = "0.00"
        Me.InputBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputBox11.Valore = 0
        Me.InputBox11.ValoreMassimo = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.InputBox11.ValoreMinimo = 0R
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        ' Label3 has TabIndex 3 and TitleLabel 0. Neither contains an &, so these values do not
        ' route any mnemonic to the boxes.
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "d ="
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(8, 16)
        Me.TitleLabel.Name = "l"
        Me.TitleLabel.Size = New System.Drawing.Size(48, 16)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "lw ="
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ELST_T_TA
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        ' ClientSize excludes the title bar and the Fixed3D border, so the outer window is larger
        ' than 726x756. SubtitleLabel's bottom edge at 724 + 32 = 756 lands exactly on the client
        ' area's lower edge.
        Me.ClientSize = New System.Drawing.Size(726, 756)
        ' With ControlBox False the title bar has no system menu and no close button, leaving
        ' cmdEsci as the in-window way out.
        Me.ControlBox = False
        ' SubtitleLabel is the only docked control at form level, so its position does not depend
        ' on the order of these Add calls. The order does set z-order, with the first control
        ' added on top.
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.Lavagna)
        Me.Controls.Add(Me.fraTipoDiSezione)
        Me.Controls.Add(Me.fraArmature)
        Me.Controls.Add(Me.fraSollecitazioni)
        Me.Controls.Add(Me.fraMateriali)
        Me.Controls.Add(Me.fraRisultati)
        Me.Controls.Add(Me.fraZona)
        ' The two buttons are added after the groups, so they sit lower in z-order than the groups
        ' added before them. No button shares pixels with a group, so this order has no visible
        ' effect.
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdCalcola)
        ' fraGeometria, added last, is at the bottom of the form's z-order. It overlaps no other
        ' form-level control, since it ends at x=272 and y=173.
        Me.Controls.Add(Me.fraGeometria)
        ' The form's bold Arial 9 font and Crimson ForeColor are ambient properties. Children that
        ' set neither Font nor ForeColor take them, which is why GroupBox1's caption is drawn in
        ' Crimson while the other groups set Blue.
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Crimson
        ' A Fixed3D border makes the form non-resizable, and no control sets Anchor. The absolute
        ' coordinates above are therefore the final layout.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ELST_T_TA"
        ' CenterScreen places the form in the middle of the current screen the first time it is
        ' shown. The border style is fixed, so the size used for centring is the one set above.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARBETIA-Travi-Test-di-strappo"
        ' ResumeLayout(False) re-enables layout without running the pending pass. Where
        ' PerformLayout follows, that pass runs immediately. The groups without it (fraZona,
        ' fraTipoDiSezione, fraMateriali) are laid out with the next layout of the form.
        Me.fraZona.ResumeLayout(False)
        Me.fraRisultati.ResumeLayout(False)
        ' Calling PerformLayout right after ResumeLayout(False) lays out fraRisultati at once. Its
        ' bottom-docked Label2 is therefore placed before the form itself resumes.
        Me.fraRisultati.PerformLayout()
        Me.fraGeometria.ResumeLayout(False)
        Me.fraGeometria.PerformLayout()
        Me.fraTipoDiSezione.ResumeLayout(False)
        Me.fraArmature.ResumeLayout(False)
        Me.fraArmature.PerformLayout()
        Me.fraSollecitazioni.ResumeLayout(False)
        ' The same immediate pass here applies NotaS's bottom docking inside fraSollecitazioni
        ' before the form resumes.
        Me.fraSollecitazioni.PerformLayout()
        ' fraMateriali has no docked child, and it is resumed without PerformLayout. Its pending
        ' layout runs with the form's next layout pass.
        Me.fraMateriali.ResumeLayout(False)
        ' This EndInit closes the BeginInit pair for Lavagna and must stay after all of its
        ' property assignments.
        CType(Me.Lavagna, System.ComponentModel.ISupportInitialize).EndInit()
        ' GroupBox1 is resumed after Lavagna's EndInit and is then laid out at once by the
        ' PerformLayout that follows. It is the last container to resume before the form.
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        ' The form is resumed last, after every child container, and without an immediate layout
        ' pass. Its pending layout runs on the next layout event, at the latest when the form is
        ' first shown.
        Me.ResumeLayout(False)

    End Sub
End Class
