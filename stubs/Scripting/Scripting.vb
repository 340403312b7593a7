' Stand-in for the Scripting runtime (scrrun.dll) and WScript.Shell: the members the add-in calls, on System.IO and the registry.
Namespace Global.Scripting
    Public Class CompareMethod
        Public Shared Property BinaryCompare() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
    End Class
    Public Class Dictionary
        Public Sub Add(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
        Public Property CompareMode() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Property Count() As Integer
            Get
                Return Nothing
            End Get
            Set(value As Integer)
            End Set
        End Property
        Public Function Exists(Optional a0 As Object = Nothing) As Boolean
            Return Nothing
        End Function
        Public Property Keys() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
    End Class
    Public Class File
        Public Property Name() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
    End Class
    Public Class FileSystemObject
        Public Sub CopyFile(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        End Sub
        Public Sub CopyFolder(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        End Sub
        Public Sub DeleteFile(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
        Public Sub DeleteFolder(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
        Public Function FileExists(Optional a0 As Object = Nothing) As Boolean
            Return Nothing
        End Function
        Public Function FolderExists(Optional a0 As Object = Nothing) As Boolean
            Return Nothing
        End Function
        Public Function GetFolder(Optional a0 As Object = Nothing) As Global.Scripting.Folder
            Return Nothing
        End Function
    End Class
    Public Class FileSystemObjectClass
    End Class
    Public Class Files
    End Class
    Public Class Folder
        Public Property Files() As Global.Scripting.Files
            Get
                Return Nothing
            End Get
            Set(value As Global.Scripting.Files)
            End Set
        End Property
        Public Property Name() As Object
            Get
                Return Nothing
            End Get
            Set(value As Object)
            End Set
        End Property
        Public Property SubFolders() As Global.Scripting.Folders
            Get
                Return Nothing
            End Get
            Set(value As Global.Scripting.Folders)
            End Set
        End Property
    End Class
    Public Class Folders
    End Class
    Public Interface IDictionary
        Sub Add(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Function Exists(Optional a0 As Object = Nothing) As Boolean
        Sub Remove(Optional a0 As Object = Nothing)
        Sub RemoveAll()
    End Interface
End Namespace
