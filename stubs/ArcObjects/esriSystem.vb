' Stand-in for the host's object library (ArcObjects), namespace esriSystem: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls.
Namespace Global.ESRI.ArcGIS.esriSystem
    ''' <summary>A growable list of objects.</summary>
    Public Class Array
        Implements IArray
        Private ReadOnly m_items As New List(Of Object)
        Public Sub Add(ByVal unk As Object) Implements IArray.Add
            m_items.Add(unk)
        End Sub
        Public ReadOnly Property Count() As Integer Implements IArray.Count
            Get
                Return m_items.Count
            End Get
        End Property
        Public ReadOnly Property Element(ByVal index As Integer) As Object Implements IArray.Element
            Get
                Return m_items(index)
            End Get
        End Property
    End Class
    Public Class ArrayClass
        Inherits Array
    End Class
    Public Interface IArray
        Sub Add(ByVal unk As Object)
        ReadOnly Property Count() As Integer
        ReadOnly Property Element(ByVal index As Integer) As Object
    End Interface
    ''' <summary>
    ''' Declares no members here, whereas the ArcObjects IClone has Clone, Assign, IsEqual and
    ''' IsIdentical.
    ''' </summary>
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
        Function Open() As Object
    End Interface
    Public Interface INameFactory
    End Interface
    Public Interface IPersistVariant
        ReadOnly Property ID() As Global.ESRI.ArcGIS.esriSystem.UID
        Sub Load(ByVal Stream As Global.ESRI.ArcGIS.esriSystem.IVariantStream)
        Sub Save(ByVal Stream As Global.ESRI.ArcGIS.esriSystem.IVariantStream)
    End Interface
    Public Interface IPropertySet
        Sub SetProperty(ByVal name As String, ByVal value As Object)
        Function GetProperty(ByVal name As String) As Object
    End Interface
    ''' <summary>Named values (connection properties and the like), names compared without case.</summary>
    Public Class PropertySet
        Implements IPropertySet
        Private ReadOnly m_values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub SetProperty(ByVal name As String, ByVal value As Object) Implements IPropertySet.SetProperty
            m_values(name) = value
        End Sub
        Public Function GetProperty(ByVal name As String) As Object Implements IPropertySet.GetProperty
            Dim v As Object = Nothing
            m_values.TryGetValue(name, v)
            Return v
        End Function
    End Class
    ''' <summary>
    ''' Declares no members here, unlike the ArcObjects ISet, which has Add, Count, Next and Reset.
    ''' </summary>
    Public Interface ISet
    End Interface
    Public Interface IStatusBar
        Property Message(ByVal index As Integer) As String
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
        Property Value() As Object
    End Interface
    ''' <summary>
    ''' Declares no members, so a Load or Save that is given this stream has nothing to read or
    ''' write; the ArcObjects stream has Read and Write.
    ''' </summary>
    Public Interface IVariantStream
    End Interface
    Public Class NameFactory
        Implements INameFactory
    End Class
    Public Class [Set]
        Implements ISet
    End Class
    ''' <summary>Names a command, tool, extension or interface: a ProgId ("APEX.Mask") or a {GUID} string.</summary>
    Public Class UID
        Implements IUID
        Private m_value As Object
        Public Property Value() As Object Implements IUID.Value
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                ' Stores any value without a check, whereas the ArcObjects UID rejects a string
                ' that is neither a GUID nor a registered ProgId.
                m_value = value
            End Set
        End Property
    End Class
    Public Class UIDClass
        Inherits UID
    End Class
    Public Enum esriExtensionState
        esriESEnabled
    End Enum
End Namespace
' Two files import these names (Imports ESRI.ArcGIS.esriSystem.ISetGrowable / .IVariantArray) and use nothing in
' them; an Imports must name a namespace or class, so they are namespaces here.
Namespace Global.ESRI.ArcGIS.esriSystem.ISetGrowable
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.esriSystem.IVariantArray
    Friend Class NsPlaceholder__
    End Class
End Namespace
