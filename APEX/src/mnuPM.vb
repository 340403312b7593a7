' Defines the top-level "APEX Project Setup" menu. ArcMap reads IMenuDef_ItemCount and then calls
' IMenuDef_GetItemInfo for each position, in order, to fill each slot with a command's ProgId.
' IRootLevelMenu makes the menu available at the top level.
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
<Guid("BB7964E0-CB6E-40F2-9E1F-1E8C39A1F847")> _
<ComClass("BB7964E0-CB6E-40F2-9E1F-1E8C39A1F847", "AA1079D7-FCF6-4461-9254-74B0686ED5BE", "0DA541EC-69C6-4A0D-B3B4-3540F0B77AB2")> _
<ProgId("APEX.mnuPM")> _
Public Class mnuPM
    Implements IMenuDef
    Implements IRootLevelMenu

    Public Sub New()

    End Sub

#Region "IMenuDef Implementations"
    Public ReadOnly Property IMenuDef_Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "APEX Project Setup"
        End Get
    End Property

    Public ReadOnly Property IMenuDef_ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            ' Must equal the six cases, positions 0 to 5, handled in IMenuDef_GetItemInfo.
            Return 6
        End Get
    End Property

    Public ReadOnly Property IMenuDef_Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            Return "APEXProjectSetup"
        End Get
    End Property

    ''' <summary>
    ''' Items appear in case order: new, open, save, copy, delete and about. Position 2 is the
    ''' comSaveProj command. Group = False means no separator is drawn before any item, and a
    ''' position beyond 5 leaves itemDef unchanged.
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
                itemDef.ID = "APEX.comAbout"
                itemDef.Group = False
        End Select
    End Sub
#End Region

End Class
