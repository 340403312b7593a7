' Describes a top-level ArcMap menu captioned "Run APEX Model" that lists three commands,
' identified by ProgID in the order set by GetItemInfo. ItemCount tells the framework how many
' positions to request, so it must stay equal to the number of Case branches.
Option Explicit On


Imports System.Runtime.InteropServices

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework

<Microsoft.VisualBasic.ComClass("fbf63041-6b69-4af5-893b-487b60e9a1fd", "a9c1b1a9-77ef-4615-8c5a-6cd732b5ecb6", "45463935-f1e4-4a91-92de-b9e98b6f7b7a")> _
<ProgId("APEX_Inputs.mnuRunApex")> _
Public Class mnuRunApex
    Implements ESRI.ArcGIS.SystemUI.IMenuDef
    Implements ESRI.ArcGIS.Framework.IRootLevelMenu


    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "Run APEX Model"
        End Get
    End Property
    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo

        ' Any pos outside 0 to 2 leaves itemDef untouched. Group is False for every item, so none
        ' of them starts a new group.
        Select Case pos

            Case 0
                itemDef.ID = "APEX_Inputs.cmdRunApex"
                itemDef.Group = False
            Case 1
                itemDef.ID = "APEX_Inputs.cmdApexOutput"
                itemDef.Group = False
            Case 2
                itemDef.ID = "APEX_Inputs.cmdSetDefaultApexSim"
                itemDef.Group = False

        End Select
    End Sub

    Public ReadOnly Property ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            'Specifies the number of Items in your Menu.
            Return 3
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            'Specifies the Menu Name.
            Return "Run APEX Model"
        End Get
    End Property

End Class
