Namespace Global.Bootstrap

    ''' <summary>
    ''' The start step that a window takes before its controls are created: visual styles on, as
    ''' My.Application (EnableVisualStyles) and ELST_0_Main_Load do at the program's start.
    ''' </summary>
    Friend Module StartupHelper

        Public Sub Initialize()
            Application.EnableVisualStyles()
        End Sub

    End Module

End Namespace
