' Declares the controls and private working fields of a Windows Forms dialog, as the
' designer-managed half of a partial class whose other half holds the behaviour. Each control is a
' Friend WithEvents field, so event handlers elsewhere in the class can bind with Handles clauses,
' and other code in the same assembly can reach the controls directly. Many controls come in
' parallel sets whose names differ only by a trailing _s, _c or _d, so a change to one member of a
' set usually needs the same change to its siblings. The private fields below the controls only
' carry state, and each starts at its type's default until assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ELST_5_Solai_Ferro
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so a handler anywhere in the partial class can attach through a Handles
    ''' clause naming this field; renaming it breaks those clauses.
    ''' </summary>
    Friend WithEvents USCIRE As System.Windows.Forms.Button
    Friend WithEvents Schede_SolaioInFerro As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These four BoxN fields end in _s, and fields with the same stems ending in _c and _d are
    ''' declared further down, so the three suffixes form matching sets.
    ''' </summary>
    Friend WithEvents TaglioMax_resistente_s As BoxN.BoxN
    Friend WithEvents MomentoMax_resistente_s As BoxN.BoxN
    Friend WithEvents MomentoMax_Sollecitante_s As BoxN.BoxN
    Friend WithEvents TaglioMax_sollecitante_s As BoxN.BoxN
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents DescrizioneSolaio As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The three Luce fields form one matching set across the _d, _c and _s suffixes.
    ''' </summary>
    Friend WithEvents Luce_d As BoxN.BoxN
    Friend WithEvents Luce_c As BoxN.BoxN
    Friend WithEvents Luce_s As BoxN.BoxN
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterasseProfilati As BoxN.BoxN
    ''' <summary>
    ''' Efficienza is declared only for the _d and _s suffixes, with no _c field, so code that loops
    ''' over all three suffixes cannot assume this one exists.
    ''' </summary>
    Friend WithEvents Efficienza_d As BoxN.BoxN
    Friend WithEvents Efficienza_s As BoxN.BoxN
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelResistenza As System.Windows.Forms.Label
    Friend WithEvents MomentoMax_resistente_c As BoxN.BoxN
    Friend WithEvents TaglioMax_resistente_c As BoxN.BoxN
    Friend WithEvents TaglioMax_sollecitante_c As BoxN.BoxN
    Friend WithEvents MomentoMax_Sollecitante_d As BoxN.BoxN
    Friend WithEvents MomentoMax_resistente_d As BoxN.BoxN
    Friend WithEvents TaglioMax_resistente_d As BoxN.BoxN
    Friend WithEvents TaglioMax_sollecitante_d As BoxN.BoxN
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This tab control sits inside a page of Schede_SolaioInFerro, and
    ''' TabControl_CarichiAmbientali is nested one level deeper, so page lookups must go through the
    ''' right container.
    ''' </summary>
    Friend WithEvents TabControl_Carichi As System.Windows.Forms.TabControl
    Friend WithEvents Azioni_strutturali As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents gb_pesoSovrastuttura As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CPS_G2 and G1 have no suffix, so they are single values shared by the whole form rather than
    ''' one per suffix set.
    ''' </summary>
    Friend WithEvents CPS_G2 As BoxN.BoxN
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents gb_carichiortogonali As System.Windows.Forms.GroupBox
    Friend WithEvents Button_G2_2_s As System.Windows.Forms.Button
    Friend WithEvents G2_2_s As BoxN.BoxN
    Friend WithEvents gb_carichilungoprofilato As System.Windows.Forms.GroupBox
    Friend WithEvents G2_1_s As BoxN.BoxN
    Friend WithEvents Button_G1_1_s As System.Windows.Forms.Button
    Friend WithEvents G2_4_s As BoxN.BoxN
    Friend WithEvents G2_3_s As BoxN.BoxN
    Friend WithEvents G1_2_s As BoxN.BoxN
    Friend WithEvents G1_1_s As BoxN.BoxN
    Friend WithEvents Button_G1_2_s As System.Windows.Forms.Button
    Friend WithEvents Button_G2_3_s As System.Windows.Forms.Button
    Friend WithEvents gb_pesoproprio As System.Windows.Forms.GroupBox
    Friend WithEvents G1 As BoxN.BoxN
    Friend WithEvents Azioni_Ambiente1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl_CarichiAmbientali As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Sisma As System.Windows.Forms.TabPage
    Friend WithEvents Accelerazione_Sismica_Verticale_s As BoxN.BoxN
    Friend WithEvents Pulsante_Sisma As System.Windows.Forms.Button
    Friend WithEvents TabPage_Neve As System.Windows.Forms.TabPage
    Friend WithEvents CaricoNeve As BoxN.BoxN
    Friend WithEvents Pulsante_NEVE As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Azioni_Ambiente2 As System.Windows.Forms.TabPage
    Friend WithEvents gb_permlungoprofilato As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The PSI0, PSI1 and PSI2 triples exist for Q_01, Q_02 and Q_04, but the declarations contain
    ''' none for Q_03.
    ''' </summary>
    Friend WithEvents PSI2_Q_01 As BoxN.BoxN
    Friend WithEvents PSI1_Q_01 As BoxN.BoxN
    Friend WithEvents PSI0_Q_01 As BoxN.BoxN
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents PSI2_Q_02 As BoxN.BoxN
    Friend WithEvents PSI1_Q_02 As BoxN.BoxN
    Friend WithEvents PSI0_Q_02 As BoxN.BoxN
    ''' <summary>
    ''' For the _s and _d suffixes Q_02 is split into an a field and a b field, while the _c suffix
    ''' uses the single field Q_02_c declared later, so code handling all three suffixes has to
    ''' treat the _c case on its own.
    ''' </summary>
    Friend WithEvents Q_02b_s As BoxN.BoxN
    Friend WithEvents Q_02a_s As BoxN.BoxN
    Friend WithEvents Button_Q_02_s As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PSI2_Q_04 As BoxN.BoxN
    Friend WithEvents PSI1_Q_04 As BoxN.BoxN
    Friend WithEvents PSI0_Q_04 As BoxN.BoxN
    Friend WithEvents Q_04_s As BoxN.BoxN
    Friend WithEvents Q_03_s As BoxN.BoxN
    Friend WithEvents Button_Q_03_s As System.Windows.Forms.Button
    ''' <summary>
    ''' These _d and _c fields repeat the G1 and G2 set declared above with the _s suffix. G2_2_c is
    ''' declared separately, further down.
    ''' </summary>
    Friend WithEvents G2_1_d As BoxN.BoxN
    Friend WithEvents G2_1_c As BoxN.BoxN
    Friend WithEvents Button_G2_2_d As System.Windows.Forms.Button
    Friend WithEvents G2_2_d As BoxN.BoxN
    Friend WithEvents Button_G1_1_d As System.Windows.Forms.Button
    Friend WithEvents G2_4_d As BoxN.BoxN
    Friend WithEvents G2_3_d As BoxN.BoxN
    Friend WithEvents G1_2_d As BoxN.BoxN
    Friend WithEvents G1_1_d As BoxN.BoxN
    Friend WithEvents Button_G1_2_d As System.Windows.Forms.Button
    Friend WithEvents Button_G2_3_d As System.Windows.Forms.Button
    Friend WithEvents Button_G1_1_c As System.Windows.Forms.Button
    Friend WithEvents G2_4_c As BoxN.BoxN
    Friend WithEvents G2_3_c As BoxN.BoxN
    Friend WithEvents G1_2_c As BoxN.BoxN
    Friend WithEvents G1_1_c As BoxN.BoxN
    Friend WithEvents Button_G1_2_c As System.Windows.Forms.Button
    Friend WithEvents Button_G2_3_c As System.Windows.Forms.Button
    Friend WithEvents Button_Q_01_c As System.Windows.Forms.Button
    Friend WithEvents Q_01_d As BoxN.BoxN
    Friend WithEvents Q_01_c As BoxN.BoxN
    Friend WithEvents Q_01_s As BoxN.BoxN
    Friend WithEvents Q_02b_d As BoxN.BoxN
    Friend WithEvents Q_02a_d As BoxN.BoxN
    Friend WithEvents Button_Q_02_d As System.Windows.Forms.Button
    Friend WithEvents Q_03_d As BoxN.BoxN
    Friend WithEvents Button_Q_03_d As System.Windows.Forms.Button
    Friend WithEvents Q_03_c As BoxN.BoxN
    Friend WithEvents Button_Q_03_c As System.Windows.Forms.Button
    Friend WithEvents Q_04_d As BoxN.BoxN
    Friend WithEvents Q_04_c As BoxN.BoxN
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents gb_deformabilità As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each suffix has four deflection fields, pairing a calcolata value with an ammessa value for
    ''' both the variable-load case and the total-load case.
    ''' </summary>
    Friend WithEvents FrecciaCarichiVariabili_calcolata_s As BoxN.BoxN
    Friend WithEvents FrecciaCarichiTotali_calcolata_s As BoxN.BoxN
    Friend WithEvents FrecciaCarichiTotali_ammessa_s As BoxN.BoxN
    Friend WithEvents FrecciaCarichiVariabili_ammessa_s As BoxN.BoxN
    Friend WithEvents FrecciaCarichiVariabili_calcolata_d As BoxN.BoxN
    Friend WithEvents FrecciaCarichiTotali_calcolata_d As BoxN.BoxN
    Friend WithEvents FrecciaCarichiTotali_ammessa_d As BoxN.BoxN
    Friend WithEvents FrecciaCarichiVariabili_ammessa_d As BoxN.BoxN
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FrecciaCarichiVariabili_calcolata_c As BoxN.BoxN
    Friend WithEvents FrecciaCarichiTotali_calcolata_c As BoxN.BoxN
    Friend WithEvents FrecciaCarichiTotali_ammessa_c As BoxN.BoxN
    Friend WithEvents FrecciaCarichiVariabili_ammessa_c As BoxN.BoxN
    Friend WithEvents LabelDeformabilità As System.Windows.Forms.Label
    ''' <summary>
    ''' GB_SbalzoD and GB_SbalzoS are group boxes named for the D and S suffixes. Controls placed
    ''' inside them are shown or hidden with the box.
    ''' </summary>
    Friend WithEvents GB_SbalzoD As System.Windows.Forms.GroupBox
    Friend WithEvents Accelerazione_Sismica_Verticale_d As BoxN.BoxN
    Friend WithEvents GB_SbalzoS As System.Windows.Forms.GroupBox
    Friend WithEvents G2_2_c As BoxN.BoxN
    Friend WithEvents Q_02_c As BoxN.BoxN
    ''' <summary>
    ''' Scelta.Scelta is a control type from another assembly. Its behaviour is not defined in this
    ''' class.
    ''' </summary>
    Friend WithEvents Scelta3 As Scelta.Scelta
    Friend WithEvents Scelta2 As Scelta.Scelta
    Friend WithEvents Scelta1 As Scelta.Scelta
    Friend WithEvents Button_G2_1_c As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' VB identifiers are case-insensitive, so this name cannot coexist with a differently cased
    ''' MomentoMax_sollecitante_c. It differs from MomentoMax_Sollecitante_s and _d only by its
    ''' suffix.
    ''' </summary>
    Friend WithEvents MomentoMax_sollecitante_c As BoxN.BoxN

    ''' <summary>
    ''' A String field, so it holds Nothing rather than an empty string until the first assignment.
    ''' </summary>
    Private _reportText As String
    ''' <summary>
    ''' This field and every other Double declared below start at 0.0, so reading one before it is
    ''' assigned yields zero rather than an error.
    ''' </summary>
    Private _calcValue01 As Double
    Private SecondaryG1 As Double
    Private TertiaryG1 As Double
    Private PrimaryG1 As Double
    Private SecondaryValue As Double
    Private PrimaryValue As Double
    Private TertiaryValue As Double
    Private _calcValue08 As Double
    Private TertiaryExtra As Double
    Private PrimaryExtra As Double
    Private QuaternaryValue As Double
    Private QuinaryValue As Double
    Private _calcValue13 As Double
    Private _calcValue14 As Double
    Private QuaternaryExtra As Double
    Private QuinaryExtra As Double
    Private _calcValue17 As Double
    Private _calcValue18 As Double
    Private _calcValue19 As Double
    Private _calcValue20 As Double
    Private _calcScalar As Double
    ''' <summary>
    ''' An Integer field, so it starts at 0 until assigned.
    ''' </summary>
    Private SelectedCategory As Integer
    ''' <summary>
    ''' Also an Integer starting at 0.
    ''' </summary>
    Private _calcCount2 As Integer
    ''' <summary>
    ''' An array field that stays Nothing until it is assigned or sized with ReDim, so indexing it
    ''' or reading its Length before then throws a NullReferenceException.
    ''' </summary>
    Private QuaternaryExtras() As Double
    ''' <summary>
    ''' CantileverSides is an Integer starting at 0. Nothing in these declarations ties its value to
    ''' the length of any array above.
    ''' </summary>
    Private CantileverSides As Integer
End Class
