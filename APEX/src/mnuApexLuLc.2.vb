' Defines the top-level Subarea Analysis menu, which lists three commands by ProgId.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI

<ComClass("1798d605-b535-437b-8604-1024f70f3250", "5e005ec4-f318-44e5-83bd-bc0ca90cb7c5", "f6064464-a8f6-46c0-bbf0-2305e9c733b2"), ProgId("APEX.mnuLuLc")> Public Class mnuApexLuLc
    Implements IRootLevelMenu
    Implements IMenuDef

    Public ReadOnly Property IMenuDef_Caption() As String Implements IMenuDef.Caption
        Get
            Return "Subarea Analysis"
        End Get
    End Property

    ''' <summary>
    ''' ArcMap calls this for each pos from 0 to ItemCount minus 1, and the item order follows the
    ''' Case order. A pos outside 0 to 2 leaves itemDef unchanged, and Group False means no
    ''' separator line is drawn above an item.
    ''' </summary>
    Public Sub IMenuDef_GetItemInfo(ByVal pos As Integer, ByVal itemDef As IItemDef) Implements IMenuDef.GetItemInfo
        Select Case pos
            Case 0
                itemDef.ID = "APEX.comApexLUSoils"
                itemDef.Group = False
            Case 1
                itemDef.ID = "APEX.comApexSA"
                itemDef.Group = False
            Case 2
                itemDef.ID = "APEX.cmdSaReports1"
                itemDef.Group = False
        End Select


    End Sub

    ''' <summary>
    ''' This count must match the Cases above, because a higher count without a new Case yields an
    ''' item with no ID.
    ''' </summary>
    Public ReadOnly Property IMenuDef_ItemCount() As Integer Implements IMenuDef.ItemCount
        Get
            Return 3
        End Get
    End Property

    Public ReadOnly Property IMenuDef_Name() As String Implements IMenuDef.Name
        Get
            Return "Subarea Analysis"
        End Get
    End Property
End Class
