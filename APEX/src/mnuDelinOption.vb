Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
''' <summary>
''' Root menu with the two automatic delineation commands. mnuWD nests it as a submenu through
''' ProgId APEX.mnuDelinOptions.
''' </summary>
<ComClass("57dd831b-8857-44ec-9acb-e79858b974e7", "835bac23-d3cf-4732-b82b-d675ca83f800", "ba9ebc38-889d-4a0e-a4df-669d865d5ff1")> _
<ProgId("APEX.mnuDelinOptions")> _
Public Class mnuDelinOption

    Implements IMenuDef
    Implements IRootLevelMenu


    ''' <summary>
    ''' A public constructor with no parameters lets COM create the menu from its ProgId.
    ''' </summary>
    Public Sub New()

    End Sub

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "Automatic Subarea Delineation"
        End Get
    End Property

    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo

        ' Only positions 0 and 1 set an ID, matching ItemCount of 2.
        Select Case pos
            Case 0
                ' The item is named by the command's ProgId string, so renaming that command's
                ' ProgId means changing this text too.
                itemDef.ID = "APEX.comAutoDelin"
                ' Group = False puts no separator line above the item, so both commands sit
                ' together in one block.
                itemDef.Group = False
            Case 1
                itemDef.ID = "APEX.comIntSwatAutoDelin"
                itemDef.Group = False
        End Select

    End Sub

    ''' <summary>
    ''' This count must match the cases in GetItemInfo: adding a command means raising it and adding
    ''' a case, or a position is left without an ID.
    ''' </summary>
    Public ReadOnly Property ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            Return 2
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get

        End Get
    End Property


End Class
