' Declares part of this form's fields: BoxNumerico fields in X/Y pairs for indices 13 through 28
' plus _barX29, and ferribox fields for indices 12 through 21. Because the class is Partial, the
' compiler merges these with the class's other declarations into one Form. WithEvents lets methods
' bind to these fields' events through Handles clauses, and assigning a new instance to a field
' moves those handlers to it.
Imports System.Management
Imports VB = Microsoft.VisualBasic

Partial Public Class ELST_2_VerSezQ
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' A WithEvents field holding Nothing raises no events; handlers attach only once an instance
    ''' is stored in it.
    ''' </summary>
    Friend WithEvents _barX29 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY28 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX28 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY27 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX27 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY26 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX26 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY25 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX25 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY24 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX24 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY23 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX23 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY22 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX22 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY21 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX21 As BoxNumerico.BoxNumerico

    ''' <summary>
    ''' The ferribox fields run from 21 down to 12, a different index range from the BoxNumerico
    ''' fields around them.
    ''' </summary>
    Friend WithEvents _ironBox21 As FerriBox.ferribox

    Friend WithEvents _ironBox20 As FerriBox.ferribox

    Friend WithEvents _ironBox19 As FerriBox.ferribox

    Friend WithEvents _ironBox18 As FerriBox.ferribox

    Friend WithEvents _ironBox17 As FerriBox.ferribox

    Friend WithEvents _ironBox16 As FerriBox.ferribox

    Friend WithEvents _ironBox15 As FerriBox.ferribox

    Friend WithEvents _ironBox14 As FerriBox.ferribox

    Friend WithEvents _ironBox13 As FerriBox.ferribox

    Friend WithEvents _ironBox12 As FerriBox.ferribox

    ''' <summary>
    ''' Indices 13 through 20 keep the same pattern as above, with each Y field declared before the
    ''' X field of the same index.
    ''' </summary>
    Friend WithEvents _barY20 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX20 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY19 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX19 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY18 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX18 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY17 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX17 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY16 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX16 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY15 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX15 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY14 As BoxNumerico.BoxNumerico

    Friend WithEvents _barX14 As BoxNumerico.BoxNumerico

    Friend WithEvents _barY13 As BoxNumerico.BoxNumerico

    ''' <summary>
    ''' Renaming a field here also means updating every Handles clause that names it, since those
    ''' handlers bind to the field by name.
    ''' </summary>
    Friend WithEvents _barX13 As BoxNumerico.BoxNumerico

End Class
