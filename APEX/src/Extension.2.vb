' Acts as an ArcMap extension that prepares shared program state when ArcMap loads it. Startup
' records the folder of the running assembly in strAppPath and in the per-user registry. It also
' keeps the application and its document in m_pApp and m_pMxDoc, turns on relative paths for the
' document and creates the gxdic dictionary. Shutdown clears both references, calls
' WriteProjectKey with an empty project name and forces a garbage collection. These shared values
' are set by this class only once ArcMap has called Startup.
Imports Microsoft.Win32
Imports ESRI.ArcGIS.ADF.CATIDs
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports System.Reflection
Imports System.Runtime.InteropServices

<ProgId("APEX.Extension"), ComClass("EDE6D810-D414-4AD3-8D54-DB45ADCF0975", "8730B498-8B3F-49F9-BABB-190F06A618B8", "DE807C92-F02A-4D09-9AE5-F078BBAC49B0")> _
Public Class Extension
    Implements IExtension
    Implements IExtensionConfig
    Implements IPersistVariant

    ''' <summary>
    ''' Reported and changed through IExtensionConfig.State, and starts out enabled.
    ''' </summary>
    Private m_state As esriExtensionState
    Private m_bDirty As Boolean
    Private m_bLoadedSettings As Boolean
    Private featureLayer As Object

    ''' <summary>
    ''' Reg and Unreg run at COM registration and unregistration, and add or remove the class from
    ''' ArcMap's extension category so that ArcMap loads it.
    ''' </summary>
    <ComRegisterFunction()> _
    Public Shared Sub Reg(ByVal regKey As String)
        MxExtension.Register(regKey)
    End Sub
    <ComUnregisterFunction()> _
    Public Shared Sub Unreg(ByVal regKey As String)
        MxExtension.Unregister(regKey)
    End Sub

#Region "Estension methods"

    Private Sub Class_Initialize_Renamed()
        m_bDirty = False
        m_bLoadedSettings = False

        ' Ensure state is enabled by default
        m_state = esriExtensionState.esriESEnabled
    End Sub

    ''' <summary>
    ''' The constructor sets the state to enabled before ArcMap first asks for it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()

    End Sub
    Private Sub Class_Terminate_Renamed()
    End Sub
#End Region

#Region "IExtension implementation"

    Public ReadOnly Property IExtension_Name() As String Implements IExtension.Name
        Get
            ' return non-localized internal name for extension
            IExtension_Name = "ArcAPEX"
        End Get
    End Property

#End Region

#Region "IExtensionConfig implementation"

    Public ReadOnly Property IExtensionConfig_Description() As String Implements IExtensionConfig.Description
        Get
            ' return brief description of the extension - suitable for landing page of an online help system
            IExtensionConfig_Description = "This extension prepares GIS data for running the APEX model"
        End Get
    End Property

    Public ReadOnly Property IExtensionConfig_ProductName() As String Implements IExtensionConfig.ProductName
        Get
            ' return name of extension - suitable for display in a list of extensions
            IExtensionConfig_ProductName = "ArcAPEX"
        End Get
    End Property

    ''' <summary>
    ''' The setter only stores the value, and Startup sets it back to enabled on every load.
    ''' </summary>
    Public Property IExtensionConfig_State() As esriExtensionState Implements IExtensionConfig.State
        Get
            IExtensionConfig_State = m_state
        End Get
        Set(ByVal Value As esriExtensionState)
            m_state = Value
        End Set
    End Property
#End Region

#Region "IPersistVariant implementation"

    ''' <summary>
    ''' Each read builds a new UID holding the same string.
    ''' </summary>
    Public ReadOnly Property ID() As UID Implements IPersistVariant.ID
        Get
            Dim pUID As UID = New UID

            ' return non-localized internal UID for this extension
            pUID.Value = "APEX.extension"
            ID = pUID
        End Get
    End Property

    ''' <summary>
    ''' Load and Save must stay paired, because whatever Save writes to the document stream, Load
    ''' must read back in the same order. At present neither touches the stream.
    ''' </summary>
    Private Sub IPersistVariant_Load(ByVal Stream As IVariantStream) Implements IPersistVariant.Load
    End Sub

    Private Sub IPersistVariant_Save(ByVal Stream As IVariantStream) Implements IPersistVariant.Save
    End Sub

#End Region
    ''' <summary>
    ''' Runs once when ArcMap loads the extension, and fills the shared values that the rest of the
    ''' program reads.
    ''' </summary>
    Public Sub IExtension_Startup(ByRef initializationData As Object) Implements IExtension.Startup
        Dim currentasm As System.Reflection.Assembly
        Dim strAsmPath As String

        currentasm = Assembly.GetExecutingAssembly()   ' Get the location of APEX.dll
        strAsmPath = currentasm.Location

        ' A trailing backslash is appended so that file names can be joined directly. For example,
        ' C:\Tools\APEX.dll gives C:\Tools\.
        strAppPath = System.IO.Path.GetDirectoryName(strAsmPath) & "\"
        System.Windows.Forms.Application.UserAppDataRegistry.SetValue("ApexAppPath", strAppPath)
        ' The value is read back from the same registry entry it was just written to, so
        ' strAppPath ends up holding what was stored.
        strAppPath = System.Windows.Forms.Application.UserAppDataRegistry.GetValue("ApexAppPath").ToString

        ' initializationData is the IApplication that ArcMap passes in, and it must be set before
        ' its Document is read on the next lines.
        m_pApp = initializationData

        m_state = esriExtensionState.esriESEnabled
        m_pMxDoc = m_pApp.Document         ' acquire a pointer to the current MXDocument
        ' With relative paths on, data sources saved in the map document are stored relative to
        ' the document's own location.
        m_pMxDoc.RelativePaths = True

        ' Initialize global dictionary that will store coordinates temporary.
        gxdic = New Scripting.Dictionary
    End Sub

    ''' <summary>
    ''' Drops the application and document references before writing an empty project name. The
    ''' forced collection then releases COM objects that were held only by dropped .NET wrappers.
    ''' </summary>
    Public Sub IExtension_Shutdown() Implements IExtension.Shutdown

        m_pApp = Nothing
        m_pMxDoc = Nothing
        Dim strProjectName As String = ""
        Call WriteProjectKey(strProjectName)
        System.GC.Collect()
    End Sub

End Class
