' Registers the APEX extension with ArcMap and sets up the shared state that the rest of the
' program uses. The constructor marks the extension enabled. When ArcMap later calls Startup, the
' extension records the folder of this assembly as strAppPath and saves it in the per-user
' registry. It also captures the application and its document into the shared variables m_pApp and
' m_pMxDoc, switches the document to relative paths, and creates a fresh gxdic dictionary.
' Shutdown releases those references, passes an empty string to WriteProjectKey, and forces a
' garbage collection.
Imports System
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.ArcMapUI
Imports Scripting


<ClassInterface(ClassInterfaceType.None)> <ProgId("APEX.Extension")> <ComClass("EDE6D810-D414-4AD3-8D54-DB45ADCF0975", "8730B498-8B3F-49F9-BABB-190F06A618B8", "DE807C92-F02A-4D09-9AE5-F078BBAC49B0")> _
Public Class Extension
Implements ESRI.ArcGIS.esriSystem.IExtension
Implements ESRI.ArcGIS.esriSystem.IExtensionConfig
Implements ESRI.ArcGIS.esriSystem.IPersistVariant

#Region "Class Member Variables"
    Private m_bDirty As Boolean
    Private m_bLoadedSettings As Boolean
    ''' <summary>
    ''' Backs the IExtensionConfig.State property. It starts enabled in Class_Initialize_Renamed,
    ''' and Startup sets it to enabled again.
    ''' </summary>
    Private m_state As ESRI.ArcGIS.esriSystem.esriExtensionState
#End Region

#Region "Construction and Destruction"
    ''' <summary>
    ''' Called from New, so every instance starts with both flags False and the state enabled before
    ''' ArcMap calls Startup.
    ''' </summary>
    Private Sub Class_Initialize_Renamed()
        m_bDirty = False
        m_bLoadedSettings = False
        m_state = ESRI.ArcGIS.esriSystem.esriExtensionState.esriESEnabled
    End Sub

    ''' <summary>
    ''' Runs during COM registration of the assembly and adds this class to ArcMap's extension
    ''' component category, which is what makes ArcMap load it. Unreg removes it from that category
    ''' again.
    ''' </summary>
    <ComRegisterFunctionAttribute()> Public Shared Sub Reg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxExtension.Register(regKey)

    End Sub

    <ComUnregisterFunctionAttribute()> Public Shared Sub Unreg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxExtension.Unregister(regKey)

    End Sub

    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()
    End Sub

    Private Sub Class_Terminate_Renamed()

    End Sub
#End Region

#Region "Implemented IExtension interface members"
    ReadOnly Property IExtension_Name() As String Implements ESRI.ArcGIS.esriSystem.IExtension.Name
        Get


            ' IExtensionConfig.ProductName returns the same "ArcAPEX" string.
            Return "ArcAPEX"

        End Get
    End Property

    ReadOnly Property IExtensionConfig_Description() As String Implements ESRI.ArcGIS.esriSystem.IExtensionConfig.Description
        Get

            Return "This extension prepares GIS data for running the APEX model"

        End Get
    End Property

    ReadOnly Property IExtensionConfig_ProductName() As String Implements ESRI.ArcGIS.esriSystem.IExtensionConfig.ProductName
        Get

            Return "ArcAPEX"

        End Get
    End Property

    ''' <summary>
    ''' ArcMap sets this property when the user turns the extension on or off. The setter only
    ''' stores the value and triggers no other action.
    ''' </summary>
    Property IExtensionConfig_State() As ESRI.ArcGIS.esriSystem.esriExtensionState Implements ESRI.ArcGIS.esriSystem.IExtensionConfig.State
        Get

            Return m_state

        End Get
        Set(ByVal Value As ESRI.ArcGIS.esriSystem.esriExtensionState)
            m_state = Value

        End Set
    End Property
#End Region ' "Implemented IExtension interface members"

#Region "Implemented IPersistVariant Interface members"
    ''' <summary>
    ''' Builds a new UID with the value "APEX.extension" on every read. Assigning to the property
    ''' name ID is the VB way of returning it.
    ''' </summary>
    ReadOnly Property ID() As ESRI.ArcGIS.esriSystem.UID Implements ESRI.ArcGIS.esriSystem.IPersistVariant.ID
        Get

            Dim pUID As UID
            pUID = New UID
            pUID.Value = "APEX.extension"

            ID = pUID

        End Get
    End Property

#End Region

#Region "Implemented IExtension Interface members"
    Sub IExtension_Startup(ByRef initializationData As Object) Implements ESRI.ArcGIS.esriSystem.IExtension.Startup
        ' Location is the full path of the loaded DLL. GetDirectoryName drops the file name, and a
        ' trailing backslash is added so callers can append file names directly:
        ' "...\bin\APEX.dll" becomes "...\bin\".
        Dim ass As Assembly = Assembly.GetExecutingAssembly
        Dim s As String = ass.Location
        strAppPath = System.IO.Path.GetDirectoryName(s) & "\"

        ' The path is written under the name ApexAppPath in the per-user application-data registry
        ' key. It is then read back, so strAppPath ends up holding the stored registry string.
        System.Windows.Forms.Application.UserAppDataRegistry.SetValue("ApexAppPath", strAppPath)
        strAppPath = System.Windows.Forms.Application.UserAppDataRegistry.GetValue("ApexAppPath").ToString
        'if an extension is loaded, anytime after an mxdocument is made available it will call the startup routine in the loaded extension
        m_pApp = CType(initializationData, IApplication)

        'set member variables that point to the application and ArcMap's document
        m_state = ESRI.ArcGIS.esriSystem.esriExtensionState.esriESEnabled

        ' m_pApp must already be set from initializationData. The CType cast above throws if
        ' initializationData is not an IApplication.
        m_pMxDoc = m_pApp.Document
        ' With RelativePaths on, ArcMap saves data source paths relative to the document's
        ' location.
        m_pMxDoc.RelativePaths = True
        ' Any dictionary left from an earlier startup is replaced by a new, empty
        ' Scripting.Dictionary.
        gxdic = New Dictionary


    End Sub

    Sub IExtension_Shutdown() Implements ESRI.ArcGIS.esriSystem.IExtension.Shutdown
        ' Clearing the shared references lets the COM objects behind them be released. GC.Collect
        ' at the end makes the runtime collect the released wrappers at once, rather than at some
        ' later point.
        m_pApp = Nothing
        m_pMxDoc = Nothing
        WriteProjectKey("")

        GC.Collect()

    End Sub

#End Region

#Region "Methods: Document Event Handlers"
#End Region ' "Methods: Document Event Handlers"
End Class
