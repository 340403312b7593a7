' Defines the top-level APEX Project Setup menu, which lists seven commands by ProgId in the Case
' order of GetItemInfo. A separator starts the last group of two items.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework

<ComClass("BB7964E0-CB6E-40F2-9E1F-1E8C39A1F847", "AA1079D7-FCF6-4461-9254-74B0686ED5BE", "0DA541EC-69C6-4A0D-B3B4-3540F0B77AB2"), ProgId("APEX.mnuPM")> _
Public Class mnuPM
    Implements IMenuDef
    Implements IRootLevelMenu

    Public ReadOnly Property IMenuDef_Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "APEX Project Setup"
        End Get
    End Property

    ''' <summary>
    ''' This count must equal the Cases 0 to 6 in GetItemInfo.
    ''' </summary>
    Public ReadOnly Property IMenuDef_ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            Return 7
        End Get
    End Property

    Public ReadOnly Property IMenuDef_Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            ' The internal name has no spaces, unlike the caption shown on the menu bar.
            Return "APEXProjectSetup"

        End Get
    End Property

    ''' <summary>
    ''' ArcMap asks for positions 0 to 6 in turn, and the menu shows the items in that order.
    ''' </summary>
    Public Sub IMenuDef_GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo
        Select Case pos
            Case 0
                itemDef.ID = "APEX.comProjectNew"
                itemDef.Group = False
            Case 1
                itemDef.ID = "APEX.comMxdOpen"
                itemDef.Group = False
            Case 2
                itemDef.ID = "APEX.comSaveProj"
                itemDef.Group = False
            Case 3
                itemDef.ID = "APEX.comProjectCopy"
                itemDef.Group = False
            Case 4
                itemDef.ID = "APEX.comProjectDelete"
                itemDef.Group = False
            Case 5
                itemDef.ID = "APEX.cmdHelp"
                ' Group True draws a separator above this item, which sets it and the About item
                ' apart from the project commands above.
                itemDef.Group = True
            Case 6
                itemDef.ID = "APEX.comAbout"
                itemDef.Group = False
        End Select

    End Sub


End Class
