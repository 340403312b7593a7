' Describes a top-level ArcMap menu captioned "APEX Input Files" that lists six commands by ProgID
' at positions 0 to 5. ItemCount returns 6 to match those cases, so adding or removing a command
' means changing both together.
Option Explicit On

Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework

<Microsoft.VisualBasic.ComClass("77558b65-fe0c-4d0d-9ef7-1210a05f2d3f", "7a3e29ae-fd82-4358-9bb9-afca3f3118e4", "c40eb4a7-6a18-4b29-a3ef-61ecd141a472")> _
<ProgId("APEX_Inputs.mnuWriteInputs")> _
Public Class mnuWriteInputs
    Implements ESRI.ArcGIS.SystemUI.IMenuDef
    Implements ESRI.ArcGIS.Framework.IRootLevelMenu


    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Caption
        Get
            Return "APEX Input Files"
        End Get
    End Property
    Public Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IMenuDef.GetItemInfo

        Select Case pos

            Case 0
                itemDef.ID = "APEX_Inputs.cmdEditDatabases"
                ' Group True makes positions 0 and 1 each begin a new group, while positions 2 to
                ' 5 stay in the group opened at position 1.
                itemDef.Group = True
            Case 1
                itemDef.ID = "APEX_Inputs.cmdWeatherInputs"
                itemDef.Group = True
            Case 2
                itemDef.ID = "APEX_Inputs.cmdPointSourceApex"
                itemDef.Group = False
            Case 3
                ' This entry sits after the weather item; the command's own Enabled greys it out
                ' until bDoneWeather is True.
                itemDef.ID = "APEX_Inputs.cmdWriteDefaults"
                itemDef.Group = False
            Case 4
                itemDef.ID = "APEX_Inputs.cmdEditApexInputs"
                itemDef.Group = False
            Case 5
                ' This entry comes last; that command is enabled only once bDoneModelSetup is
                ' True.
                itemDef.ID = "APEX_Inputs.cmdWriteFiles"
                itemDef.Group = False
        End Select
    End Sub

    Public ReadOnly Property ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IMenuDef.ItemCount
        Get
            'Specifies the number of Items in your Menu.
            Return 6
        End Get
    End Property

    ''' <summary>
    ''' Name differs from Caption here: Caption is the text shown on the menu, while Name identifies
    ''' the menu itself.
    ''' </summary>
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.IMenuDef.Name
        Get
            'Specifies the Menu Name.
            Return "Write APEX Input Files"
        End Get
    End Property
End Class
