' Defines the top-level "Subarea Analysis" menu. ArcMap reads ItemCount, then calls GetItemInfo
' once for each position to learn which command to place there. Each item is identified by the
' ProgId of a command class, and IRootLevelMenu marks the menu as available at the top level.
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
<ComClass("1798d605-b535-437b-8604-1024f70f3250", "5e005ec4-f318-44e5-83bd-bc0ca90cb7c5", "f6064464-a8f6-46c0-bbf0-2305e9c733b2")> _
<Guid("1798d605-b535-437b-8604-1024f70f3250")> _
<ProgId("APEX.mnuLuLc")> _
Public Class mnuApexLuLc
    Implements IMenuDef
    Implements IRootLevelMenu
    Public Sub New()

    End Sub
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "Subarea Analysis"
        End Get
    End Property
    ''' <summary>
    ''' A position outside 0 to 2 leaves itemDef unchanged. Group = False means no separator line is
    ''' drawn before the item.
    ''' </summary>
    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo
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
    Public ReadOnly Property ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            ' Must match the number of cases in GetItemInfo; adding an item means changing both.
            Return 3
        End Get
    End Property
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            Return "Subarea Analysis"
        End Get
    End Property
End Class
