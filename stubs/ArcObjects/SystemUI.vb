' Stand-in for the host's object library (ArcObjects), namespace SystemUI: only what the add-in calls.
' It is not the host's library: the interfaces the add-in's commands, tools, menus and toolbar implement, which the
' host stand-in (stubs/ArcMap) calls.
Namespace Global.ESRI.ArcGIS.SystemUI
    Public Interface ICommand
        ReadOnly Property Bitmap() As Integer
        ReadOnly Property Caption() As String
        ReadOnly Property Category() As String
        ReadOnly Property Checked() As Boolean
        ReadOnly Property Enabled() As Boolean
        ReadOnly Property HelpContextID() As Integer
        ReadOnly Property HelpFile() As String
        ReadOnly Property Message() As String
        ReadOnly Property Name() As String
        Sub OnClick()
        Sub OnCreate(ByVal hook As Object)
        ReadOnly Property Tooltip() As String
    End Interface
    Public Interface IItemDef
        Property Group() As Boolean
        Property ID() As String
    End Interface
    Public Interface IMenuDef
        ReadOnly Property Caption() As String
        Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As Global.ESRI.ArcGIS.SystemUI.IItemDef)
        ReadOnly Property ItemCount() As Integer
        ReadOnly Property Name() As String
    End Interface
    Public Interface ITool
        ReadOnly Property Cursor() As Integer
        Function Deactivate() As Boolean
        Function OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean
        Sub OnDblClick()
        Sub OnKeyDown(ByVal KeyCode As Integer, ByVal Shift As Integer)
        Sub OnKeyUp(ByVal KeyCode As Integer, ByVal Shift As Integer)
        Sub OnMouseDown(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer)
        Sub OnMouseMove(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer)
        Sub OnMouseUp(ByVal Button As Integer, ByVal Shift As Integer, ByVal X As Integer, ByVal Y As Integer)
        Sub Refresh(ByVal hDC As Integer)
    End Interface
    Public Interface IToolBarDef
        ReadOnly Property Caption() As String
        Sub GetItemInfo(ByVal pos As Integer, ByVal itemDef As Global.ESRI.ArcGIS.SystemUI.IItemDef)
        ReadOnly Property ItemCount() As Integer
        ReadOnly Property Name() As String
    End Interface
    Public Enum esriCmdBarType
        ''' <summary>
        ''' This is the only member, so its value is 0; the ArcObjects enum also has toolbar and
        ''' menu types.
        ''' </summary>
        esriCmdBarTypeShortcutMenu
    End Enum
End Namespace
