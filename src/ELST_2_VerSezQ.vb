Imports GARBETIA.Geometria

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend WithEvents, so any code in the same assembly can reach it.
    ''' Assigning a new instance to one of these fields moves its Handles-bound event handlers from
    ''' the old control to the new one.
    ''' </summary>
    Friend WithEvents cmdStampa As System.Windows.Forms.Button
    ''' <summary>
    ''' SequenzaProcedura is the only TabControl field, while tbGEOMETRIA, tbVERIFICA,
    ''' tbSOLLECITAZIONI and tbARMATURE are separate TabPage fields. Like every control field here,
    ''' each holds Nothing until an instance is assigned, so reading a property on one before then
    ''' throws NullReferenceException.
    ''' </summary>
    Friend WithEvents SequenzaProcedura As System.Windows.Forms.TabControl
    ''' <summary>
    ''' tbGEOMETRIA is declared just before the vertex boxes, but field order decides nothing about
    ''' layout. In Windows Forms a control appears on a page only when it is added to that page's
    ''' Controls collection, so the position of a declaration does not show which page a control
    ''' belongs to.
    ''' </summary>
    Friend WithEvents tbGEOMETRIA As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Vertex boxes come in pairs, XVn and YVn, for n from 1 to 40. They are declared out of
    ''' numeric order, and the order of field declarations has no effect at run time.
    ''' </summary>
    Friend WithEvents XV1 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' tbVERIFICA sits between XV1 and R1, in the middle of the vertex fields. This is one more
    ''' case where the declaration list does not group controls by page.
    ''' </summary>
    Friend WithEvents tbVERIFICA As System.Windows.Forms.TabPage
    ''' <summary>
    ''' R1 opens a group of six BoxNumerico fields, R1 to R6. The group is split: R1 is declared
    ''' here and R2 to R6 much further down. The split has no run-time effect, but a search for
    ''' every member of the group must cover both places.
    ''' </summary>
    Friend WithEvents R1 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The first vertex run lists indexes 10 down to 2, each Y box before its X box, and ends with
    ''' YV1. With XV1 declared above, it gives complete XV and YV pairs for indexes 1 to 10.
    ''' </summary>
    Friend WithEvents YV10 As BoxNumerico.BoxNumerico
    Friend WithEvents XV10 As BoxNumerico.BoxNumerico
    Friend WithEvents YV9 As BoxNumerico.BoxNumerico
    Friend WithEvents XV9 As BoxNumerico.BoxNumerico
    Friend WithEvents YV8 As BoxNumerico.BoxNumerico
    Friend WithEvents XV8 As BoxNumerico.BoxNumerico
    Friend WithEvents YV7 As BoxNumerico.BoxNumerico
    Friend WithEvents XV7 As BoxNumerico.BoxNumerico
    Friend WithEvents YV6 As BoxNumerico.BoxNumerico
    Friend WithEvents XV6 As BoxNumerico.BoxNumerico
    Friend WithEvents YV5 As BoxNumerico.BoxNumerico
    Friend WithEvents XV5 As BoxNumerico.BoxNumerico
    Friend WithEvents YV4 As BoxNumerico.BoxNumerico
    Friend WithEvents XV4 As BoxNumerico.BoxNumerico
    Friend WithEvents YV3 As BoxNumerico.BoxNumerico
    Friend WithEvents XV3 As BoxNumerico.BoxNumerico
    Friend WithEvents YV2 As BoxNumerico.BoxNumerico
    Friend WithEvents XV2 As BoxNumerico.BoxNumerico
    Friend WithEvents YV1 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' The second vertex run goes from 40 down to 11, again Y before X. Together with the first run
    ''' it gives exactly one XV and one YV field for each index from 1 to 40, so a loop from 1 to
    ''' MaxVertexCount finds a pair at every step.
    ''' </summary>
    Friend WithEvents YV40 As BoxNumerico.BoxNumerico
    Friend WithEvents XV40 As BoxNumerico.BoxNumerico
    Friend WithEvents YV39 As BoxNumerico.BoxNumerico
    Friend WithEvents XV39 As BoxNumerico.BoxNumerico
    Friend WithEvents YV38 As BoxNumerico.BoxNumerico
    Friend WithEvents XV38 As BoxNumerico.BoxNumerico
    Friend WithEvents YV37 As BoxNumerico.BoxNumerico
    Friend WithEvents XV37 As BoxNumerico.BoxNumerico
    Friend WithEvents YV36 As BoxNumerico.BoxNumerico
    Friend WithEvents XV36 As BoxNumerico.BoxNumerico
    Friend WithEvents YV35 As BoxNumerico.BoxNumerico
    Friend WithEvents XV35 As BoxNumerico.BoxNumerico
    Friend WithEvents YV34 As BoxNumerico.BoxNumerico
    Friend WithEvents XV34 As BoxNumerico.BoxNumerico
    Friend WithEvents YV33 As BoxNumerico.BoxNumerico
    Friend WithEvents XV33 As BoxNumerico.BoxNumerico
    Friend WithEvents YV32 As BoxNumerico.BoxNumerico
    Friend WithEvents XV32 As BoxNumerico.BoxNumerico
    Friend WithEvents YV31 As BoxNumerico.BoxNumerico
    Friend WithEvents XV31 As BoxNumerico.BoxNumerico
    Friend WithEvents YV30 As BoxNumerico.BoxNumerico
    Friend WithEvents XV30 As BoxNumerico.BoxNumerico
    Friend WithEvents YV29 As BoxNumerico.BoxNumerico
    Friend WithEvents XV29 As BoxNumerico.BoxNumerico
    Friend WithEvents YV28 As BoxNumerico.BoxNumerico
    Friend WithEvents XV28 As BoxNumerico.BoxNumerico
    Friend WithEvents YV27 As BoxNumerico.BoxNumerico
    Friend WithEvents XV27 As BoxNumerico.BoxNumerico
    Friend WithEvents YV26 As BoxNumerico.BoxNumerico
    Friend WithEvents XV26 As BoxNumerico.BoxNumerico
    Friend WithEvents YV25 As BoxNumerico.BoxNumerico
    Friend WithEvents XV25 As BoxNumerico.BoxNumerico
    Friend WithEvents YV24 As BoxNumerico.BoxNumerico
    Friend WithEvents XV24 As BoxNumerico.BoxNumerico
    Friend WithEvents YV23 As BoxNumerico.BoxNumerico
    Friend WithEvents XV23 As BoxNumerico.BoxNumerico
    Friend WithEvents YV22 As BoxNumerico.BoxNumerico
    Friend WithEvents XV22 As BoxNumerico.BoxNumerico
    Friend WithEvents YV21 As BoxNumerico.BoxNumerico
    Friend WithEvents XV21 As BoxNumerico.BoxNumerico
    Friend WithEvents YV20 As BoxNumerico.BoxNumerico
    Friend WithEvents XV20 As BoxNumerico.BoxNumerico
    Friend WithEvents YV19 As BoxNumerico.BoxNumerico
    Friend WithEvents XV19 As BoxNumerico.BoxNumerico
    Friend WithEvents YV18 As BoxNumerico.BoxNumerico
    Friend WithEvents XV18 As BoxNumerico.BoxNumerico
    Friend WithEvents YV17 As BoxNumerico.BoxNumerico
    Friend WithEvents XV17 As BoxNumerico.BoxNumerico
    Friend WithEvents YV16 As BoxNumerico.BoxNumerico
    Friend WithEvents XV16 As BoxNumerico.BoxNumerico
    Friend WithEvents YV15 As BoxNumerico.BoxNumerico
    Friend WithEvents XV15 As BoxNumerico.BoxNumerico
    Friend WithEvents YV14 As BoxNumerico.BoxNumerico
    Friend WithEvents XV14 As BoxNumerico.BoxNumerico
    Friend WithEvents YV13 As BoxNumerico.BoxNumerico
    Friend WithEvents XV13 As BoxNumerico.BoxNumerico
    Friend WithEvents YV12 As BoxNumerico.BoxNumerico
    Friend WithEvents XV12 As BoxNumerico.BoxNumerico
    Friend WithEvents YV11 As BoxNumerico.BoxNumerico
    Friend WithEvents XV11 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' tbSOLLECITAZIONI is typed as a plain TabPage, like the other three page fields. Code
    ''' reaching it through this field sees only the standard TabPage members.
    ''' </summary>
    Friend WithEvents tbSOLLECITAZIONI As System.Windows.Forms.TabPage
    ''' <summary>
    ''' PictureBox1 is the only PictureBox field, so any picture the form shows through a PictureBox
    ''' goes through this one control.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AvvertenzaSollecitazioni is a Label rather than an input box. The user cannot edit its Text,
    ''' so any change to what it shows has to come from code.
    ''' </summary>
    Friend WithEvents AvvertenzaSollecitazioni As System.Windows.Forms.Label
    ''' <summary>
    ''' S1, S2 and S3 are three BoxNumerico fields declared in the order S2, S1, S3. That order has
    ''' no effect at run time.
    ''' </summary>
    Friend WithEvents S2 As BoxNumerico.BoxNumerico
    Friend WithEvents S1 As BoxNumerico.BoxNumerico
    Friend WithEvents S3 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' nBarre and nVertici are BoxNumerico controls, while _barCount and _vertexCount below are
    ''' plain Integer fields. Nothing in these declarations keeps the box values and the fields in
    ''' step, so each has to be set separately wherever it changes.
    ''' </summary>
    Friend WithEvents nBarre As BoxNumerico.BoxNumerico
    Friend WithEvents nVertici As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' tbARMATURE is declared immediately before the sixty bar triples. As with the other pages,
    ''' this placement says nothing about which controls the page actually contains.
    ''' </summary>
    Friend WithEvents tbARMATURE As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Bar controls come in threes that share an index: AXn and AYn of type BoxNumerico, and AAn of
    ''' type ferribox, for n from 1 to 60. They are declared in irregular descending blocks, which
    ''' has no effect at run time.
    ''' </summary>
    Friend WithEvents AA60 As FerriBox.ferribox
    ''' <summary>
    ''' The top AA block has nine fields, AA60 down to AA52, and AA60 is declared above it. AA51
    ''' appears only after the AX and AY boxes for index 51, which begins the offset pattern that
    ''' the later blocks repeat.
    ''' </summary>
    Friend WithEvents AA59 As FerriBox.ferribox
    Friend WithEvents AA58 As FerriBox.ferribox
    Friend WithEvents AA57 As FerriBox.ferribox
    Friend WithEvents AA56 As FerriBox.ferribox
    Friend WithEvents AA55 As FerriBox.ferribox
    Friend WithEvents AA54 As FerriBox.ferribox
    Friend WithEvents AA53 As FerriBox.ferribox
    Friend WithEvents AA52 As FerriBox.ferribox
    ''' <summary>
    ''' Within each AX/AY block the Y box of an index comes before its X box, the same Y-before-X
    ''' order used for the vertex pairs.
    ''' </summary>
    Friend WithEvents AY60 As BoxNumerico.BoxNumerico
    Friend WithEvents AX60 As BoxNumerico.BoxNumerico
    Friend WithEvents AY59 As BoxNumerico.BoxNumerico
    Friend WithEvents AX59 As BoxNumerico.BoxNumerico
    Friend WithEvents AY58 As BoxNumerico.BoxNumerico
    Friend WithEvents AX58 As BoxNumerico.BoxNumerico
    Friend WithEvents AY57 As BoxNumerico.BoxNumerico
    Friend WithEvents AX57 As BoxNumerico.BoxNumerico
    Friend WithEvents AY56 As BoxNumerico.BoxNumerico
    Friend WithEvents AX56 As BoxNumerico.BoxNumerico
    Friend WithEvents AY55 As BoxNumerico.BoxNumerico
    Friend WithEvents AX55 As BoxNumerico.BoxNumerico
    Friend WithEvents AY54 As BoxNumerico.BoxNumerico
    Friend WithEvents AX54 As BoxNumerico.BoxNumerico
    Friend WithEvents AY53 As BoxNumerico.BoxNumerico
    Friend WithEvents AX53 As BoxNumerico.BoxNumerico
    Friend WithEvents AY52 As BoxNumerico.BoxNumerico
    Friend WithEvents AX52 As BoxNumerico.BoxNumerico
    Friend WithEvents AY51 As BoxNumerico.BoxNumerico
    Friend WithEvents AX51 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' From here on, each AA block runs one index ahead of the AX/AY block that follows it. For
    ''' example, AA51 to AA42 come before AX50 to AX41, so the AA field for an index usually sits in
    ''' the block above its AX and AY fields.
    ''' </summary>
    Friend WithEvents AA51 As FerriBox.ferribox
    Friend WithEvents AA50 As FerriBox.ferribox
    Friend WithEvents AA49 As FerriBox.ferribox
    Friend WithEvents AA48 As FerriBox.ferribox
    Friend WithEvents AA47 As FerriBox.ferribox
    Friend WithEvents AA46 As FerriBox.ferribox
    Friend WithEvents AA45 As FerriBox.ferribox
    Friend WithEvents AA44 As FerriBox.ferribox
    Friend WithEvents AA43 As FerriBox.ferribox
    Friend WithEvents AA42 As FerriBox.ferribox
    Friend WithEvents AY50 As BoxNumerico.BoxNumerico
    Friend WithEvents AX50 As BoxNumerico.BoxNumerico
    Friend WithEvents AY49 As BoxNumerico.BoxNumerico
    Friend WithEvents AX49 As BoxNumerico.BoxNumerico
    Friend WithEvents AY48 As BoxNumerico.BoxNumerico
    Friend WithEvents AX48 As BoxNumerico.BoxNumerico
    Friend WithEvents AY47 As BoxNumerico.BoxNumerico
    Friend WithEvents AX47 As BoxNumerico.BoxNumerico
    Friend WithEvents AY46 As BoxNumerico.BoxNumerico
    Friend WithEvents AX46 As BoxNumerico.BoxNumerico
    Friend WithEvents AY45 As BoxNumerico.BoxNumerico
    Friend WithEvents AX45 As BoxNumerico.BoxNumerico
    Friend WithEvents AY44 As BoxNumerico.BoxNumerico
    Friend WithEvents AX44 As BoxNumerico.BoxNumerico
    Friend WithEvents AY43 As BoxNumerico.BoxNumerico
    Friend WithEvents AX43 As BoxNumerico.BoxNumerico
    Friend WithEvents AY42 As BoxNumerico.BoxNumerico
    Friend WithEvents AX42 As BoxNumerico.BoxNumerico
    Friend WithEvents AY41 As BoxNumerico.BoxNumerico
    Friend WithEvents AX41 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' Counting every block gives 60 AA, 60 AX and 60 AY fields, with exactly one of each for
    ''' indexes 1 to 60. A loop from 1 to MaxBarCount therefore finds a full triple at every step.
    ''' </summary>
    Friend WithEvents AA41 As FerriBox.ferribox
    Friend WithEvents AA40 As FerriBox.ferribox
    Friend WithEvents AA39 As FerriBox.ferribox
    Friend WithEvents AA38 As FerriBox.ferribox
    Friend WithEvents AA37 As FerriBox.ferribox
    Friend WithEvents AA36 As FerriBox.ferribox
    Friend WithEvents AA35 As FerriBox.ferribox
    Friend WithEvents AA34 As FerriBox.ferribox
    Friend WithEvents AA33 As FerriBox.ferribox
    Friend WithEvents AA32 As FerriBox.ferribox
    Friend WithEvents AY40 As BoxNumerico.BoxNumerico
    Friend WithEvents AX40 As BoxNumerico.BoxNumerico
    Friend WithEvents AY39 As BoxNumerico.BoxNumerico
    Friend WithEvents AX39 As BoxNumerico.BoxNumerico
    Friend WithEvents AY38 As BoxNumerico.BoxNumerico
    Friend WithEvents AX38 As BoxNumerico.BoxNumerico
    Friend WithEvents AY37 As BoxNumerico.BoxNumerico
    Friend WithEvents AX37 As BoxNumerico.BoxNumerico
    Friend WithEvents AY36 As BoxNumerico.BoxNumerico
    Friend WithEvents AX36 As BoxNumerico.BoxNumerico
    Friend WithEvents AY35 As BoxNumerico.BoxNumerico
    Friend WithEvents AX35 As BoxNumerico.BoxNumerico
    Friend WithEvents AY34 As BoxNumerico.BoxNumerico
    Friend WithEvents AX34 As BoxNumerico.BoxNumerico
    Friend WithEvents AY33 As BoxNumerico.BoxNumerico
    Friend WithEvents AX33 As BoxNumerico.BoxNumerico
    Friend WithEvents AY32 As BoxNumerico.BoxNumerico
    Friend WithEvents AX32 As BoxNumerico.BoxNumerico
    Friend WithEvents AY31 As BoxNumerico.BoxNumerico
    Friend WithEvents AX31 As BoxNumerico.BoxNumerico
    Friend WithEvents AA31 As FerriBox.ferribox
    ''' <summary>
    ''' Label5 lies between AA31 and AA30. It is the one non-bar field inside the bar declarations
    ''' and belongs to no triple.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AA30 As FerriBox.ferribox
    Friend WithEvents AA29 As FerriBox.ferribox
    Friend WithEvents AA28 As FerriBox.ferribox
    Friend WithEvents AA27 As FerriBox.ferribox
    Friend WithEvents AA26 As FerriBox.ferribox
    Friend WithEvents AA25 As FerriBox.ferribox
    Friend WithEvents AA24 As FerriBox.ferribox
    Friend WithEvents AA23 As FerriBox.ferribox
    Friend WithEvents AA22 As FerriBox.ferribox
    Friend WithEvents AY30 As BoxNumerico.BoxNumerico
    Friend WithEvents AX30 As BoxNumerico.BoxNumerico
    Friend WithEvents AY29 As BoxNumerico.BoxNumerico
    Friend WithEvents AX29 As BoxNumerico.BoxNumerico
    Friend WithEvents AY28 As BoxNumerico.BoxNumerico
    Friend WithEvents AX28 As BoxNumerico.BoxNumerico
    Friend WithEvents AY27 As BoxNumerico.BoxNumerico
    Friend WithEvents AX27 As BoxNumerico.BoxNumerico
    Friend WithEvents AY26 As BoxNumerico.BoxNumerico
    Friend WithEvents AX26 As BoxNumerico.BoxNumerico
    Friend WithEvents AY25 As BoxNumerico.BoxNumerico
    Friend WithEvents AX25 As BoxNumerico.BoxNumerico
    Friend WithEvents AY24 As BoxNumerico.BoxNumerico
    Friend WithEvents AX24 As BoxNumerico.BoxNumerico
    Friend WithEvents AY23 As BoxNumerico.BoxNumerico
    Friend WithEvents AX23 As BoxNumerico.BoxNumerico
    Friend WithEvents AY22 As BoxNumerico.BoxNumerico
    Friend WithEvents AX22 As BoxNumerico.BoxNumerico
    Friend WithEvents AY21 As BoxNumerico.BoxNumerico
    Friend WithEvents AX21 As BoxNumerico.BoxNumerico
    Friend WithEvents AA21 As FerriBox.ferribox
    Friend WithEvents AA20 As FerriBox.ferribox
    Friend WithEvents AA19 As FerriBox.ferribox
    Friend WithEvents AA18 As FerriBox.ferribox
    Friend WithEvents AA17 As FerriBox.ferribox
    Friend WithEvents AA16 As FerriBox.ferribox
    Friend WithEvents AA15 As FerriBox.ferribox
    Friend WithEvents AA14 As FerriBox.ferribox
    Friend WithEvents AA13 As FerriBox.ferribox
    Friend WithEvents AA12 As FerriBox.ferribox
    Friend WithEvents AY20 As BoxNumerico.BoxNumerico
    Friend WithEvents AX20 As BoxNumerico.BoxNumerico
    Friend WithEvents AY19 As BoxNumerico.BoxNumerico
    Friend WithEvents AX19 As BoxNumerico.BoxNumerico
    Friend WithEvents AY18 As BoxNumerico.BoxNumerico
    Friend WithEvents AX18 As BoxNumerico.BoxNumerico
    Friend WithEvents AY17 As BoxNumerico.BoxNumerico
    Friend WithEvents AX17 As BoxNumerico.BoxNumerico
    Friend WithEvents AY16 As BoxNumerico.BoxNumerico
    Friend WithEvents AX16 As BoxNumerico.BoxNumerico
    Friend WithEvents AY15 As BoxNumerico.BoxNumerico
    Friend WithEvents AX15 As BoxNumerico.BoxNumerico
    Friend WithEvents AY14 As BoxNumerico.BoxNumerico
    Friend WithEvents AX14 As BoxNumerico.BoxNumerico
    Friend WithEvents AY13 As BoxNumerico.BoxNumerico
    Friend WithEvents AX13 As BoxNumerico.BoxNumerico
    Friend WithEvents AY12 As BoxNumerico.BoxNumerico
    Friend WithEvents AX12 As BoxNumerico.BoxNumerico
    Friend WithEvents AY11 As BoxNumerico.BoxNumerico
    Friend WithEvents AX11 As BoxNumerico.BoxNumerico
    Friend WithEvents AA11 As FerriBox.ferribox
    Friend WithEvents AA10 As FerriBox.ferribox
    Friend WithEvents AA9 As FerriBox.ferribox
    Friend WithEvents AA8 As FerriBox.ferribox
    Friend WithEvents AA7 As FerriBox.ferribox
    Friend WithEvents AA6 As FerriBox.ferribox
    Friend WithEvents AA5 As FerriBox.ferribox
    Friend WithEvents AA4 As FerriBox.ferribox
    Friend WithEvents AA3 As FerriBox.ferribox
    Friend WithEvents AA2 As FerriBox.ferribox
    Friend WithEvents AY10 As BoxNumerico.BoxNumerico
    Friend WithEvents AX10 As BoxNumerico.BoxNumerico
    Friend WithEvents AY9 As BoxNumerico.BoxNumerico
    Friend WithEvents AX9 As BoxNumerico.BoxNumerico
    Friend WithEvents AY8 As BoxNumerico.BoxNumerico
    Friend WithEvents AX8 As BoxNumerico.BoxNumerico
    Friend WithEvents AY7 As BoxNumerico.BoxNumerico
    Friend WithEvents AX7 As BoxNumerico.BoxNumerico
    Friend WithEvents AY6 As BoxNumerico.BoxNumerico
    Friend WithEvents AX6 As BoxNumerico.BoxNumerico
    Friend WithEvents AY5 As BoxNumerico.BoxNumerico
    Friend WithEvents AX5 As BoxNumerico.BoxNumerico
    Friend WithEvents AY4 As BoxNumerico.BoxNumerico
    Friend WithEvents AX4 As BoxNumerico.BoxNumerico
    Friend WithEvents AY3 As BoxNumerico.BoxNumerico
    Friend WithEvents AX3 As BoxNumerico.BoxNumerico
    Friend WithEvents AY2 As BoxNumerico.BoxNumerico
    Friend WithEvents AX2 As BoxNumerico.BoxNumerico
    Friend WithEvents AY1 As BoxNumerico.BoxNumerico
    Friend WithEvents AX1 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' AA1 closes the bar declarations and comes after AX1, so index 1 is the one triple whose AA
    ''' field follows its AX and AY boxes.
    ''' </summary>
    Friend WithEvents AA1 As FerriBox.ferribox
    ''' <summary>
    ''' R2 to R6 continue the group that R1 started earlier, declared in the order R3, R2, R5, R4,
    ''' R6.
    ''' </summary>
    Friend WithEvents R3 As BoxNumerico.BoxNumerico
    Friend WithEvents R2 As BoxNumerico.BoxNumerico
    Friend WithEvents R5 As BoxNumerico.BoxNumerico
    Friend WithEvents R4 As BoxNumerico.BoxNumerico
    Friend WithEvents R6 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' boxCopriferro is a BoxNumerico that stands apart from the R, G and S groups. Its declaration
    ''' links it to none of the Double fields further down.
    ''' </summary>
    Friend WithEvents boxCopriferro As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' bNuovoCaso, cmdStampa and CalcoloCoordinate are the form's three Button fields. Because they
    ''' are WithEvents fields, their Click handlers can be attached with Handles clauses.
    ''' </summary>
    Friend WithEvents bNuovoCaso As System.Windows.Forms.Button
    ''' <summary>
    ''' Opzione1 to Opzione4 are four opzione controls declared in the order 1, 4, 3, 2. That order
    ''' has no effect at run time.
    ''' </summary>
    Friend WithEvents Opzione1 As Opzione.opzione
    Friend WithEvents Opzione4 As Opzione.opzione
    Friend WithEvents Opzione3 As Opzione.opzione
    Friend WithEvents Opzione2 As Opzione.opzione
    ''' <summary>
    ''' G1 to G6 are six BoxNumerico fields declared in descending order, starting with G6.
    ''' </summary>
    Friend WithEvents G6 As BoxNumerico.BoxNumerico
    Friend WithEvents G5 As BoxNumerico.BoxNumerico
    Friend WithEvents G4 As BoxNumerico.BoxNumerico
    Friend WithEvents G3 As BoxNumerico.BoxNumerico
    Friend WithEvents G2 As BoxNumerico.BoxNumerico
    Friend WithEvents G1 As BoxNumerico.BoxNumerico
    ''' <summary>
    ''' fraGeometriaSezioniFrequenti is the only GroupBox field. Any control added to it takes its
    ''' Location relative to the GroupBox rather than to the form, so moving the GroupBox moves
    ''' those controls with it.
    ''' </summary>
    Friend WithEvents fraGeometriaSezioniFrequenti As System.Windows.Forms.GroupBox
    Friend WithEvents CalcoloCoordinate As System.Windows.Forms.Button
    ''' <summary>
    ''' Label94 to Label100 come first, then Label91 and Label92. Counting Label5 and
    ''' AvvertenzaSollecitazioni, the form has eleven Label fields in all.
    ''' </summary>
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' BoxTesto1 to BoxTesto36 are 36 fields of one type, declared in three runs. The first run
    ''' holds 1 to 9, in the order 1, 2, then 9 down to 3. The second holds 24 down to 10, and the
    ''' third holds 36 down to 25.
    ''' </summary>
    Friend WithEvents BoxTesto1 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto2 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto9 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto8 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto7 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto6 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto5 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto4 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto3 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto24 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto23 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto22 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto21 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto20 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto19 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto18 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto17 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto16 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto15 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto14 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto13 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto12 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto11 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto10 As BoxTesto.BoxTesto.BoxTesto
    ''' <summary>
    ''' The third BoxTesto run goes from 36 down to 25 and ends the control fields. Together with
    ''' the first two runs it gives exactly one field for each number from 1 to 36.
    ''' </summary>
    Friend WithEvents BoxTesto36 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto35 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto34 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto33 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto32 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto31 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto30 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto29 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto28 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto27 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto26 As BoxTesto.BoxTesto.BoxTesto
    Friend WithEvents BoxTesto25 As BoxTesto.BoxTesto.BoxTesto

#Region "Costanti"
    ''' <summary>
    ''' Both limits are Byte constants, so a value outside 0 to 255 will not compile. The form
    ''' declares 40 vertex coordinate pairs (XV1 to XV40, YV1 to YV40) and 60 bar rows (AX, AY, AA
    ''' from 1 to 60), the same two numbers as these limits.
    ''' </summary>
    Private Const MaxVertexCount As Byte = 40
    ''' <summary>
    ''' Used as the upper bound of a For loop starting at 1, MaxBarCount gives 60 passes, one for
    ''' each AX, AY and AA index. MaxVertexCount gives 40 passes the same way.
    ''' </summary>
    Private Const MaxBarCount As Byte = 60
#End Region

    ''' <summary>
    ''' Both counts start at 0 until assigned. Code that sizes arrays or bounds loops with them must
    ''' allow for the empty case.
    ''' </summary>
    Private _vertexCount As Integer
    ''' <summary>
    ''' _barCount is an Integer and MaxBarCount is a Byte. In a comparison such as _barCount &gt;
    ''' MaxBarCount the Byte widens to Integer, so 61 &gt; 60 is True and a negative count compares
    ''' correctly. The Integer type itself does not hold the count within the constant.
    ''' </summary>
    Private _barCount As Integer


    ''' <summary>
    ''' _centroidX and _centroidY start at 0.0. Before assignment they read as the point (0, 0),
    ''' which cannot be told apart from a real value at the origin.
    ''' </summary>
    Private _centroidX As Double
    Private _centroidY As Double
    ''' <summary>
    ''' _clipVertexCount is an Integer separate from _vertexCount. Both start at 0, and nothing in
    ''' their declarations forces them to agree.
    ''' </summary>
    Private _clipVertexCount As Integer
    ''' <summary>
    ''' _boundaryPolygon is a geoPolygon reference and stays Nothing until an instance is assigned.
    ''' Accessing a member before then throws NullReferenceException.
    ''' </summary>
    Private _boundaryPolygon As geoPolygon
    ''' <summary>
    ''' _coverDepth and _modularRatio start at 0.0. Dividing a Double by zero gives Infinity or NaN
    ''' rather than throwing, so a quotient that uses either of them as divisor before it is set
    ''' carries on silently with that value.
    ''' </summary>
    Private _coverDepth As Double
    Private _modularRatio As Double
    ''' <summary>
    ''' _strainValues is declared without bounds, so it is Nothing until ReDim or an assignment
    ''' gives it storage. Reading its Length or any element before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private _strainValues() As Double
    ''' <summary>
    ''' _planeA, _planeB, _planeC and _planeA0 are four independent Doubles, each starting at 0.0.
    ''' Any product that takes one of them as a factor is 0 until that field is set.
    ''' </summary>
    Private _planeA As Double
    Private _planeB As Double
    Private _planeC As Double
    Private _planeA0 As Double
    ''' <summary>
    ''' The four stress fields start at 0.0. A stress read before assignment therefore shows as 0,
    ''' which looks the same as a stress that really is 0.
    ''' </summary>
    Private _concreteStress As Double
    Private _compressedBarStress As Double
    Private _tensileBarStress As Double
    Private _meanStress As Double
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private _drawMode As Integer


End Class
