' Defines the root-level "Run APEX Model" menu for ArcGIS. The host asks ItemCount for the number
' of entries, then calls GetItemInfo once for each position from 0 up to that count minus one.
' Each call fills the passed item definition with a command ProgId. Implementing IRootLevelMenu
' marks the menu as one that can sit at the top level.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
<ComClass("fbf63041-6b69-4af5-893b-487b60e9a1fd", "a9c1b1a9-77ef-4615-8c5a-6cd732b5ecb6", "45463935-f1e4-4a91-92de-b9e98b6f7b7a"), Runtime.InteropServices.ProgId("APEX_Inputs.mnuRunApex")> Public Class mnuRunApex
    Implements ESRI.ArcGIS.SystemUI.IMenuDef
    Implements ESRI.ArcGIS.Framework.IRootLevelMenu

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Caption = "Run APEX Model"
        End Get
    End Property

    Public ReadOnly Property ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            ' This must equal the number of Case branches in GetItemInfo: a count of 4 would ask
            ' for a position 3 that fills in nothing.
            ItemCount = 3
        End Get
    End Property

    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo

        ' Positions map to commands in order, so for example pos 2 yields
        ' APEX_Inputs.cmdSetDefaultApexSim. A position outside 0 to 2 leaves itemDef unchanged.
        Select Case pos
            Case 0

                itemDef.ID = "APEX_Inputs.cmdRunApex" 'command gets displayed in the menu's position zero
                ' False for every entry, so the menu has no separator lines.
                itemDef.Group = False
            Case 1

                itemDef.ID = "APEX_Inputs.cmdApexOutput"
                itemDef.Group = False
            Case 2
                itemDef.ID = "APEX_Inputs.cmdSetDefaultApexSim"
                itemDef.Group = False
        End Select
    End Sub

    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            Name = "Run APEX Model"
        End Get
    End Property


End Class
