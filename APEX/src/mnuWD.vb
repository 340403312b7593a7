' Defines the top-level "APEX Subarea Delineation" menu with two entries, identified by ProgId.
' ArcMap reads IMenuDef_ItemCount, then calls IMenuDef_GetItemInfo for positions 0 and 1. Position
' 1 is the ComWdReports command.
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
<Guid("1CEA1EA3-14DA-48DF-A06A-B62B868BF4F8")> _
<ProgId("APEX.mnuWD")> _
<ComClass("1CEA1EA3-14DA-48DF-A06A-B62B868BF4F8", "10DB1675-F52B-48D1-A092-BF572AD52611", "EDC6DD9B-F675-4F7D-9523-BE9F0D4DAE55")> _
Public Class mnuWD
    Implements IMenuDef
    Implements IRootLevelMenu

    Public Sub New()

    End Sub

#Region "IMenuDef Implementations"

    Public ReadOnly Property IMenuDef_Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "APEX Subarea Delineation"
        End Get
    End Property

    Public ReadOnly Property IMenuDef_ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            ' Must match the two cases in IMenuDef_GetItemInfo.
            Return 2
        End Get
    End Property

    Public Sub IMenuDef_GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo
        ' Position 0 takes the APEX.mnuDelinOptions item and position 1 the reports command. Group
        ' = False means no separator is drawn, and any other position leaves itemDef unchanged.
        Select Case pos
            Case 0
                itemDef.ID = "APEX.mnuDelinOptions"
                itemDef.Group = False
            Case 1
                itemDef.ID = "APEX.comWdReports"
                itemDef.Group = False
        End Select
    End Sub
    Public ReadOnly Property IMenuDef_Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            Return COMMAND_CAPTION
        End Get
    End Property

#End Region

End Class
