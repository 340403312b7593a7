' Registers a COM toolbar for the ArcMap command bar category and describes its contents to the
' host. Registration also adds a subkey, named after the class key's last segment, under the
' current user's ArcCatalog PremierToolbars settings, and unregistration removes it. The host
' reads ItemCount, then calls GetItemInfo once for each position to fill in the toolbar.
Imports System.Runtime.InteropServices

<ComClass("966E1817-D0F6-437F-996E-21E5BDD7A59E", "3717EAC4-59CE-48CE-99DE-7B8E5CCF2E78", "CC78A9A5-F6B0-4F75-8412-DABB40B0F320"), _
ProgId("APEX.Toolbar")> _
Public Class ToolBar
    Implements ESRI.ArcGIS.SystemUI.IToolBarDef
    Const Caption As String = "ArcAPEX"

#Region "Component Category Registration"
    <ComRegisterFunction()> Public Shared Sub Reg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommandBars.Register(regKey)
        ' The id is the text after the last backslash, so a key of A\B\C yields C.
        Dim id As String = regKey.Substring(regKey.LastIndexOf("\") + 1)
        Dim kToolbarsLoc As String = "Software\ESRI\ArcCatalog\Settings\PremierToolbars\"
        Dim subKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(kToolbarsLoc, True)
        ' OpenSubKey returns Nothing when the location is absent, so it is created first and the
        ' toolbar subkey can still be added.
        If subKey Is Nothing Then subKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(kToolbarsLoc)
        If Not subKey Is Nothing Then
            'Create subkey
            Using created As Microsoft.Win32.RegistryKey = subKey.CreateSubKey(id)
            End Using
            'Close subkey
            subKey.Close()
        End If
    End Sub

    <ComUnregisterFunction()> Public Shared Sub Unreg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommandBars.Unregister(regKey)
        Dim id As String = regKey.Substring(regKey.LastIndexOf("\") + 1)
        Dim kToolbarsLoc As String = "Software\ESRI\ArcCatalog\Settings\PremierToolbars\"
        ' If the location was never created, there is nothing to delete and the method only
        ' unregisters the category.
        Dim subKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(kToolbarsLoc, True)
        ' DeleteSubKey does not throw if the id subkey is missing, such as on a second unregister.
        If Not subKey Is Nothing Then
            'Delete the specific toolbar subkey
            subKey.DeleteSubKey(id, False)
            'Close subkey
            subKey.Close()
        End If
    End Sub
#End Region

#Region "IToolBarDef Implementations"

    Public ReadOnly Property IToolBarDef_Caption() As String Implements ESRI.ArcGIS.SystemUI.IToolBarDef.Caption
        Get
            Return Caption
        End Get
    End Property

    Public ReadOnly Property IToolBarDef_ItemCount() As Integer Implements ESRI.ArcGIS.SystemUI.IToolBarDef.ItemCount
        Get
            ' Must equal the number of Case branches in GetItemInfo, which covers positions 0 to
            ' 4; a larger count would leave extra item definitions unset.
            Return 5
        End Get
    End Property

    Public ReadOnly Property IToolBarDef_Name() As String Implements ESRI.ArcGIS.SystemUI.IToolBarDef.Name
        Get
            Return "ToolBar"
        End Get
    End Property

    Public Sub IToolBarDef_GetItemInfo(ByVal pos As Integer, ByVal itemDef As ESRI.ArcGIS.SystemUI.IItemDef) Implements ESRI.ArcGIS.SystemUI.IToolBarDef.GetItemInfo
        ' Each position maps to a command ProgID, and every item has Group set to False.
        Select Case pos
            Case 0 : itemDef.ID = "APEX.mnuPM" : itemDef.Group = False
            Case 1 : itemDef.ID = "APEX.mnuWD" : itemDef.Group = False
            Case 2 : itemDef.ID = "APEX.mnuLuLc" : itemDef.Group = False
            Case 3 : itemDef.ID = "APEX_Inputs.mnuWriteInputs" : itemDef.Group = False
            Case 4 : itemDef.ID = "APEX_Inputs.mnuRunApex" : itemDef.Group = False
        End Select
    End Sub

#End Region

End Class
