' Stand-in for the Scripting runtime (scrrun.dll: FileSystemObject, Dictionary) and the WScript.Shell object:
' the members the add-in calls, on System.IO and the registry (Mono keeps the registry in files).
' CreateObject("Scripting.FileSystemObject" / "Scripting.Dictionary" / "WScript.Shell") finds these classes
' by their ProgId: the VB runtime looks through the assemblies in the caller's folder.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Namespace Global.Scripting

    Public Enum CompareMethod
        BinaryCompare = 0
    End Enum

    Public Interface IDictionary
        Sub Add(ByVal Key As Object, ByVal Item As Object)
        Function Exists(ByVal Key As Object) As Boolean
        Sub Remove(ByVal Key As Object)
        Sub RemoveAll()
        Default ReadOnly Property Item(ByVal Key As Object) As Object
    End Interface

    ' Keys keep the order they were added in; numbers of any type with the same value are the same key.
    <ProgId("Scripting.Dictionary")>
    Public Class Dictionary
        Implements IDictionary

        Private ReadOnly keyList As New List(Of Object)
        Private ReadOnly items As New Global.System.Collections.Generic.Dictionary(Of Object, Object)(New KeyComparer())

        ''' <summary>
        ''' The stored mode is never read by KeyComparer, so string keys always compare
        ''' case-sensitively here, whereas Scripting.Dictionary with TextCompare matches them
        ''' regardless of case.
        ''' </summary>
        Public Property CompareMode As CompareMethod = CompareMethod.BinaryCompare

        Public ReadOnly Property Count As Integer
            Get
                Return keyList.Count
            End Get
        End Property

        Public Sub Add(ByVal Key As Object, ByVal Item As Object) Implements IDictionary.Add
            If items.ContainsKey(Key) Then Throw New ArgumentException("This key is already associated with an element of this collection")
            items.Add(Key, Item)
            keyList.Add(Key)
        End Sub

        Public Function Exists(ByVal Key As Object) As Boolean Implements IDictionary.Exists
            Return items.ContainsKey(Key)
        End Function

        Default Public ReadOnly Property Item(ByVal Key As Object) As Object Implements IDictionary.Item
            Get
                ' A key that is not present throws KeyNotFoundException in this stub, unlike
                ' Scripting.Dictionary, where reading a missing key adds that key with an empty
                ' value and returns it.
                Return items(Key)
            End Get
        End Property

        Public Function Keys() As Object()
            Return keyList.ToArray()
        End Function

        Public Sub Remove(ByVal Key As Object) Implements IDictionary.Remove
            If Not items.ContainsKey(Key) Then Throw New ArgumentException("Element not found")
            items.Remove(Key)
            keyList.RemoveAt(keyList.FindIndex(Function(k) New KeyComparer().Equals(k, Key)))
        End Sub

        Public Sub RemoveAll() Implements IDictionary.RemoveAll
            items.Clear()
            keyList.Clear()
        End Sub

        Private Class KeyComparer
            Implements IEqualityComparer(Of Object)

            Private Shared Function Norm(ByVal o As Object) As Object
                If TypeOf o Is Byte OrElse TypeOf o Is Short OrElse TypeOf o Is Integer OrElse TypeOf o Is Long OrElse
                   TypeOf o Is Single OrElse TypeOf o Is Double OrElse TypeOf o Is Decimal Then Return CDbl(o)
                Return o
            End Function

            Public Overloads Function Equals(ByVal x As Object, ByVal y As Object) As Boolean Implements IEqualityComparer(Of Object).Equals
                Return Object.Equals(Norm(x), Norm(y))
            End Function

            Public Overloads Function GetHashCode(ByVal obj As Object) As Integer Implements IEqualityComparer(Of Object).GetHashCode
                Dim n As Object = Norm(obj)
                Return If(n Is Nothing, 0, n.GetHashCode())
            End Function
        End Class
    End Class

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        Public Function FileExists(ByVal FileSpec As String) As Boolean
            Return System.IO.File.Exists(FileSpec)
        End Function

        Public Function FolderExists(ByVal FolderSpec As String) As Boolean
            Return Directory.Exists(FolderSpec)
        End Function

        Public Function GetFolder(ByVal FolderPath As String) As Folder
            If Not Directory.Exists(FolderPath) Then Throw New DirectoryNotFoundException("Path not found: " & FolderPath)
            Return New Folder(New DirectoryInfo(FolderPath))
        End Function

        Public Sub DeleteFile(ByVal FileSpec As String, Optional ByVal Force As Boolean = False)
            If Not System.IO.File.Exists(FileSpec) Then Throw New FileNotFoundException("File not found", FileSpec)
            If Force Then System.IO.File.SetAttributes(FileSpec, FileAttributes.Normal)
            System.IO.File.Delete(FileSpec)
        End Sub

        Public Sub DeleteFolder(ByVal FolderSpec As String, Optional ByVal Force As Boolean = False)
            If Not Directory.Exists(FolderSpec) Then Throw New DirectoryNotFoundException("Path not found: " & FolderSpec)
            ' Force is ignored in this stub, unlike FileSystemObject, where Force is what allows
            ' read-only files under the folder to be deleted.
            Directory.Delete(FolderSpec, True)
        End Sub

        Public Sub CopyFile(ByVal Source As String, ByVal Destination As String, Optional ByVal OverWriteFiles As Boolean = True)
            ' The arguments go straight to File.Copy, so wildcards in Source and a Destination
            ' ending in a backslash (a folder to copy into, in FileSystemObject) are not handled
            ' here.
            System.IO.File.Copy(Source, Destination, OverWriteFiles)
        End Sub

        ' Copies the folder with everything under it; an existing file is an error unless OverWriteFiles.
        Public Sub CopyFolder(ByVal Source As String, ByVal Destination As String, Optional ByVal OverWriteFiles As Boolean = True)
            If Not Directory.Exists(Source) Then Throw New DirectoryNotFoundException("Path not found: " & Source)
            Directory.CreateDirectory(Destination)
            For Each f As String In Directory.GetFiles(Source)
                System.IO.File.Copy(f, Path.Combine(Destination, Path.GetFileName(f)), OverWriteFiles)
            Next
            For Each d As String In Directory.GetDirectories(Source)
                CopyFolder(d, Path.Combine(Destination, Path.GetFileName(d)), OverWriteFiles)
            Next
        End Sub
    End Class

    Public Class FileSystemObjectClass
        Inherits FileSystemObject
    End Class

    Public Class Folder
        Private ReadOnly dir As DirectoryInfo

        Friend Sub New(ByVal d As DirectoryInfo)
            dir = d
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return dir.Name
            End Get
        End Property

        Public ReadOnly Property SubFolders As Folders
            Get
                Return New Folders(dir.GetDirectories())
            End Get
        End Property

        Public ReadOnly Property Files As Files
            Get
                Return New Files(dir.GetFiles())
            End Get
        End Property
    End Class

    Public Class Folders
        Implements IEnumerable

        Private ReadOnly list As New List(Of Folder)

        Friend Sub New(ByVal dirs As DirectoryInfo())
            For Each d As DirectoryInfo In dirs
                list.Add(New Folder(d))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class File
        Private ReadOnly info As FileInfo

        Friend Sub New(ByVal f As FileInfo)
            info = f
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return info.Name
            End Get
        End Property
    End Class

    Public Class Files
        Implements IEnumerable

        Private ReadOnly list As New List(Of File)

        Friend Sub New(ByVal infos As FileInfo())
            For Each f As FileInfo In infos
                list.Add(New File(f))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    ' WScript.Shell: registry values named "ROOT\key\...\value" (a name ending in "\" is the key's default value).
    <ProgId("WScript.Shell")>
    Public Class WshShell

        Public Function RegRead(ByVal Name As String) As Object
            Dim keyPath As String = Nothing
            Dim valueName As String = Nothing
            Dim root As RegistryKey = SplitName(Name, keyPath, valueName)
            Using k As RegistryKey = root.OpenSubKey(keyPath)
                Dim v As Object = If(k Is Nothing, Nothing, k.GetValue(valueName))
                If v Is Nothing Then Throw New ArgumentException("Invalid root in registry key """ & Name & """.")
                Return v
            End Using
        End Function

        ' Writes a string value (REG_SZ).
        Public Sub RegWrite(ByVal Name As String, ByVal Value As Object)
            Dim keyPath As String = Nothing
            Dim valueName As String = Nothing
            Dim root As RegistryKey = SplitName(Name, keyPath, valueName)
            Using k As RegistryKey = root.CreateSubKey(keyPath)
                k.SetValue(valueName, CStr(Value), RegistryValueKind.String)
            End Using
        End Sub

        Private Shared Function SplitName(ByVal name As String, ByRef keyPath As String, ByRef valueName As String) As RegistryKey
            Dim first As Integer = name.IndexOf("\"c)
            Dim last As Integer = name.LastIndexOf("\"c)
            If first < 0 Then Throw New ArgumentException("Invalid root in registry key """ & name & """.")
            keyPath = If(last > first, name.Substring(first + 1, last - first - 1), "")
            valueName = name.Substring(last + 1)
            Select Case name.Substring(0, first).ToUpperInvariant()
                Case "HKEY_CURRENT_USER", "HKCU" : Return Registry.CurrentUser
                Case "HKEY_LOCAL_MACHINE", "HKLM" : Return Registry.LocalMachine
                Case "HKEY_CLASSES_ROOT", "HKCR" : Return Registry.ClassesRoot
                Case "HKEY_USERS" : Return Registry.Users
                Case "HKEY_CURRENT_CONFIG" : Return Registry.CurrentConfig
                Case Else : Throw New ArgumentException("Invalid root in registry key """ & name & """.")
            End Select
        End Function
    End Class
End Namespace
