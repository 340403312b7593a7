' Defines a one-item menu holding the automatic delineation command. mnuWD also lists it by its
' ProgId APEX.mnuDelinOptions, and it appears there as a submenu.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework

<ComClass("57dd831b-8857-44ec-9acb-e79858b974e7", "835bac23-d3cf-4732-b82b-d675ca83f800", "ba9ebc38-889d-4a0e-a4df-669d865d5ff1"), ProgId("APEX.mnuDelinOptions"), Guid("57dd831b-8857-44ec-9acb-e79858b974e7")> _
Public Class mnuDelinOption
    Implements IMenuDef, IRootLevelMenu


    Public ReadOnly Property Caption() As String Implements IMenuDef.Caption
        Get
            Return "Automatic Subarea Delineation"
        End Get
    End Property

    ''' <summary>
    ''' Only pos 0 is filled, which matches ItemCount returning 1.
    ''' </summary>
    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As IItemDef) Implements IMenuDef.GetItemInfo
        Select Case pos
            Case 0
                itemDef.ID = "APEX.comAutoDelin"
                itemDef.Group = False
        End Select
    End Sub

    Public ReadOnly Property ItemCount() As Integer Implements IMenuDef.ItemCount
        Get
            Return 1
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements IMenuDef.Name
        Get

        End Get
    End Property
End Class
