' Stand-in for the host's object library (ArcObjects), namespace esriSystem: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.esriSystem
    Public Class Array
    End Class
    Public Class ArrayClass
    End Class
    Public Interface IArray
        Sub Add(Optional a0 As Object = Nothing)
        ReadOnly Property Count() As Integer
        Function Element(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Interface IClone
    End Interface
    Public Interface IExtension
        ReadOnly Property Name() As String
        Sub Shutdown()
        Sub Startup(ByRef initializationData As Object)
    End Interface
    Public Interface IExtensionConfig
        ReadOnly Property Description() As String
        ReadOnly Property ProductName() As String
        Property State() As Global.ESRI.ArcGIS.esriSystem.esriExtensionState
    End Interface
    Public Interface IName
        ReadOnly Property Open() As Object
    End Interface
    Public Interface INameFactory
    End Interface
    Public Interface IPersistVariant
        ReadOnly Property ID() As Global.ESRI.ArcGIS.esriSystem.UID
        Sub Load(ByVal Stream As Global.ESRI.ArcGIS.esriSystem.IVariantStream)
        Sub Save(ByVal Stream As Global.ESRI.ArcGIS.esriSystem.IVariantStream)
    End Interface
    Public Interface IPropertySet
    End Interface
    Public Interface ISet
    End Interface
    Public Interface ISetGrowable
    End Interface
    Public Interface IStatusBar
        Property Message(Optional a0 As Object = Nothing) As String
        ReadOnly Property ProgressBar() As Global.ESRI.ArcGIS.esriSystem.IStepProgressor
    End Interface
    Public Interface IStepProgressor
        Sub Hide()
        Property MaxRange() As Integer
        Property Message() As String
        Property MinRange() As Integer
        Property Position() As Integer
        Sub Show()
        Sub [Step]()
        Property StepValue() As Integer
    End Interface
    Public Interface ITrackCancel
        Property CancelOnClick() As Boolean
        Property CheckTime() As Integer
    End Interface
    Public Interface IUID
        Property Value() As String
    End Interface
    Public Interface IVariantArray
    End Interface
    Public Interface IVariantStream
    End Interface
    Public Class NameFactory
    End Class
    Public Class [Set]
    End Class
    Public Class UID
        Public Property Value() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
    End Class
    Public Class UIDClass
    End Class
    Public Enum esriExtensionState
        esriESEnabled
    End Enum
End Namespace
