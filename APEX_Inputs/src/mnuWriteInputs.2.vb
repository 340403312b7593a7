' Defines the root-level "APEX Input Files" menu in ArcGIS. ItemCount tells the host there are six
' entries, and GetItemInfo maps each position to a command ProgId and to whether a separator goes
' above it. Two entries point to cmdWriteDefaults and cmdWriteFiles, whose Enabled properties rely
' on shared flags, so those entries can appear disabled.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI


<ComClass("77558b65-fe0c-4d0d-9ef7-1210a05f2d3f", "7a3e29ae-fd82-4358-9bb9-afca3f3118e4", "c40eb4a7-6a18-4b29-a3ef-61ecd141a472"), Runtime.InteropServices.ProgId("APEX_Inputs.mnuWriteInputs")> Public Class mnuWriteInputs
    Implements ESRI.ArcGIS.SystemUI.IMenuDef
    Implements ESRI.ArcGIS.Framework.IRootLevelMenu

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Caption = "APEX Input Files"
        End Get
    End Property

    Public ReadOnly Property ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            ' This must match the six Case branches below; changing one without the other leaves
            ' entries missing or unset.
            ItemCount = 6
        End Get
    End Property

    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo

        ' For example, pos 3 sets the ID to APEX_Inputs.cmdWriteDefaults with no separator, and
        ' pos 5, the last valid position, sets APEX_Inputs.cmdWriteFiles.
        Select Case pos
            Case 0

                itemDef.ID = "APEX_Inputs.cmdEditDatabases"  'command gets displayed in the menu's position zero
                itemDef.Group = True 'put a separator line above this command
            Case 1

                itemDef.ID = "APEX_Inputs.cmdWeatherInputs"
                ' Group is True again, so a second separator sits between the first two entries
                ' and the rest.
                itemDef.Group = True
            Case 2
                itemDef.ID = "APEX_Inputs.cmdPointSourceApex"
                itemDef.Group = False
            Case 3

                itemDef.ID = "APEX_Inputs.cmdWriteDefaults"
                itemDef.Group = False
            Case 4
                itemDef.ID = "APEX_Inputs.cmdEditApexInputs"
                itemDef.Group = False
            Case 5
                itemDef.ID = "APEX_Inputs.cmdWriteFiles"
                itemDef.Group = False

        End Select
    End Sub

    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            ' Name differs from Caption, which supplies the text the menu displays.
            Name = "Write APEX Input Files"
        End Get
    End Property


End Class
