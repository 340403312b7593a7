' Defines the top-level APEX Subarea Delineation menu. Its first item is the delineation menu from
' mnuDelinOption, shown as a submenu, and its second is the watershed reports command from
' ComWdReports.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI

<ComClass("1CEA1EA3-14DA-48DF-A06A-B62B868BF4F8", "10DB1675-F52B-48D1-A092-BF572AD52611", "EDC6DD9B-F675-4F7D-9523-BE9F0D4DAE55"), ProgId("APEX.mnuWD")> _
Public Class mnuWD
    Implements IMenuDef
    Implements IRootLevelMenu

    Public ReadOnly Property IMenuDef_Caption() As String Implements IMenuDef.Caption
        Get
            Return "APEX Subarea Delineation"
        End Get
    End Property

    Public ReadOnly Property IMenuDef_ItemCount() As Integer Implements IMenuDef.ItemCount
        Get
            Return 2
        End Get
    End Property

    Public ReadOnly Property IMenuDef_Name() As String Implements IMenuDef.Name
        Get
            ' Name reuses the private constant, while Caption repeats the same text as a literal,
            ' so changing one does not change the other.
            Return COMMAND_CAPTION
        End Get
    End Property

    ''' <summary>
    ''' ArcMap calls this for pos 0 and 1, and any other pos leaves itemDef unchanged.
    ''' </summary>
    Public Sub IMenuDef_GetItemInfo(ByVal pos As Integer, ByVal itemDef As IItemDef) Implements IMenuDef.GetItemInfo
        Select Case pos
            Case 0  ' delineate
                ' This ProgId names a menu class rather than a command, so ArcMap nests it as a
                ' submenu.
                itemDef.ID = "APEX.mnuDelinOptions"
                itemDef.Group = False

            Case 1  ' reports
                itemDef.ID = "APEX.comWdReports"
                itemDef.Group = False

        End Select
    End Sub

    ''' <summary>
    ''' Read only by Name inside this class.
    ''' </summary>
    Private Const COMMAND_CAPTION As String = "APEX Subarea Delineation"
End Class
