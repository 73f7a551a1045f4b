Option Strict Off
Option Explicit On

Namespace AccServerManagerVX.DSet_EventTableAdapters

    '''<summary>
    '''Reads the track list (table ACCTracks) into DSet_Event.ACCTracks; Form_Server only fills it.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.ComponentModel.ToolboxItem(True)>
    Public Class ACCTracksTA
        Inherits OleDbTableAdapter(Of DSet_Event.ACCTracksDataTable)

        Public Sub New()
            MyBase.New("SELECT ID, Pack, Saisson, Track, Trackname FROM ACCTracks")
        End Sub
    End Class

    '''<summary>
    '''Holds the table adapters of DSet_Event; the form sets only its properties.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property ACCTracksTA As ACCTracksTA
    End Class
End Namespace
