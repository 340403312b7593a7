' Registers and unregisters the add-in library APEX.dll with ArcGIS Desktop when a setup package
' runs this installer component. Install and Uninstall each find the folder of the running
' assembly and look for ESRIRegAsm.exe in two fixed Common Files locations. They then pass the
' quoted library path with /p:Desktop and /s, plus /u when removing, to ExecuteCommand.
' ExecuteCommand runs the tool without a window, waits a bounded time and returns the tool's exit
' code or -1. Failures are shown in message boxes and not thrown, so they never roll back the
' surrounding install or uninstall.
Option Explicit On 

Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Reflection
Imports System.IO
Imports Scripting

''' <summary>
''' RunInstaller(True) lets installer tools and setup custom actions discover this class and call
''' its Install and Uninstall overrides.
''' </summary>
<RunInstaller(True)> Public Class ApexInstaller
    Inherits Installer

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base Dispose runs even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso Not components Is Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub


    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        Try
            ' The base Install runs first, so registration follows the standard install steps, and
            ' any exception from either is caught and shown below.
            MyBase.Install(stateSaver)

            Dim assemblyInstaller As Assembly
            assemblyInstaller = System.Reflection.Assembly.GetExecutingAssembly
            Dim currentPath As String
            ' Location is the full path of this installer's own DLL, and the path to APEX.dll is
            ' built from that same folder.
            currentPath = assemblyInstaller.Location

            Dim directoryName As String
            directoryName = System.IO.Path.GetDirectoryName(currentPath) & "\"

            'Locate ESRIRegAsm.exe
            Dim strESRIRegASM As String
            ' The (x86) folder is checked first, so on a machine that has both copies, that one is
            ' used. The stored value keeps its surrounding quotes because the path contains
            ' spaces.
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                strESRIRegASM = """C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe"""
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                strESRIRegASM = """C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe"""
            Else
                MsgBox("Unable to find 'ESRIRegAsm.exe' in 'C:\Program Files (x86)\Common Files\ArcGIS\bin\' or in 'C:\Program Files (x86)\Common Files\ArcGIS\bin\'. " & _
                                                     "Please put 'ESRIRegAsm.exe' in one of hose two folders in order to install.", vbOKOnly + vbInformation, "ArcAPEX")
                ' Leaving here ends Install without raising, so the setup still completes, but the
                ' library stays unregistered.
                Exit Sub
            End If

            Dim strPathName As String
            Dim strOptions1 As String
            strPathName = directoryName & "APEX.dll"
            ' /p:Desktop selects the Desktop product and /s runs the tool silently. The leading
            ' space separates these switches from the quoted DLL path.
            strOptions1 = " /p:Desktop /s"

            Dim retVal As Integer
            Dim strESRIRegASM_Args As String

            ' For example, the folder C:\Apps\APEX\ gives the argument string
            ' "C:\Apps\APEX\APEX.dll" /p:Desktop /s, with the path in quotes.
            strESRIRegASM_Args = """" & strPathName & """" & strOptions1
            ' The wait limit is 10000 ms. If the tool is still running after that, ExecuteCommand
            ' returns -1 and this reports exit code -1.
            retVal = ExecuteCommand(strESRIRegASM, strESRIRegASM_Args, 10000)
            If retVal <> 0 Then
                MsgBox("ESRIRegAsm.exe did not register 'APEX.dll' (exit code " & retVal & ").", vbOKOnly + vbInformation, "ArcAPEX")
            End If

        Catch ex As Exception
            ' Only the message is shown and the exception is not rethrown, so the setup continues
            ' as if this step had succeeded.
            MsgBox(ex.Message, vbInformation)
        End Try
    End Sub

    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        Try
            ' The base Uninstall runs before unregistering, in the same order that Install uses.
            MyBase.Uninstall(savedState)

            Dim assemblyInstaller As Assembly
            Dim Filen As New Scripting.FileSystemObject

            assemblyInstaller = System.Reflection.Assembly.GetExecutingAssembly
            Dim currentPath As String
            currentPath = assemblyInstaller.Location

            Dim directoryName As String
            directoryName = System.IO.Path.GetDirectoryName(currentPath) & "\"

            'Locate ESRIRegAsm.exe
            Dim strESRIRegASM As String
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                strESRIRegASM = """C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe"""
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                strESRIRegASM = """C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe"""
            Else
                MsgBox("Unable to find 'ESRIRegAsm.exe' in 'C:\Program Files (x86)\Common Files\ArcGIS\bin\' or in 'C:\Program Files (x86)\Common Files\ArcGIS\bin\'. " & _
                                                     "Please put 'ESRIRegAsm.exe' in one of hose two folders in order to install.", vbOKOnly + vbInformation, "ArcAPEX")
                Exit Sub
            End If

            Dim strPathName As String
            Dim strOptions1 As String
            strPathName = directoryName & "APEX.dll"
            ' /u makes the same tool remove the registration that Install made with /p:Desktop /s.
            strOptions1 = " /p:Desktop /u /s"

            Dim retVal As Integer
            Dim strESRIRegASM_Args As String

            strESRIRegASM_Args = """" & strPathName & """" & strOptions1
            retVal = ExecuteCommand(strESRIRegASM, strESRIRegASM_Args, 10000)
            If retVal <> 0 Then
                MsgBox("ESRIRegAsm.exe did not unregister 'APEX.dll' (exit code " & retVal & ").", vbOKOnly + vbInformation, "ArcAPEX")
            End If

        Catch ex As Exception
            ' As in Install, the error is shown and swallowed, so the uninstall still proceeds.
            MsgBox(ex.Message, vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Runs Command1 as the executable with Command2 as its whole argument string, and waits at
    ''' most Timeout milliseconds. It returns the process exit code, or -1 after showing a message
    ''' when starting, waiting or reading the exit code fails.
    ''' </summary>
    Public Shared Function ExecuteCommand(ByVal Command1 As String, ByVal Command2 As String, ByVal Timeout As Integer) As Integer
        Dim RegAsmProcess As Process = Nothing
        Try
            Dim processStartInfo As New ProcessStartInfo(Command1, Command2)
            processStartInfo.CreateNoWindow = True
            ' UseShellExecute must be False for CreateNoWindow to take effect. It also starts the
            ' executable directly rather than through the shell.
            processStartInfo.UseShellExecute = False
            RegAsmProcess = Process.Start(processStartInfo)
            ' The Boolean result of WaitForExit is ignored. A timeout is detected instead by the
            ' ExitCode read below.
            RegAsmProcess.WaitForExit(Timeout)

            ' If the process is still running after Timeout, reading ExitCode throws; the message
            ' is shown and -1 is returned.
            Dim exitCode As Integer = RegAsmProcess.ExitCode
            Return exitCode
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation)
            Return -1
        Finally
            ' Close releases only the Process handle. It does not end a tool that is still running
            ' after a timeout.
            If Not RegAsmProcess Is Nothing Then RegAsmProcess.Close()
        End Try
    End Function

End Class
