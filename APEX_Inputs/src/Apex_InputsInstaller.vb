Imports System.ComponentModel
''' <summary>
''' RunInstaller(True) lets installer tooling and setup custom actions find and run this class.
''' </summary>
<RunInstaller(True)> Public Class Apex_InputsInstaller
    Inherits System.Configuration.Install.Installer

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Installer overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose runs even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        Try
            'Run the Installation method from the base class
            MyBase.Install(stateSaver)
            'Receive all assembly information
            Dim thisAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
            'Specify RegAsm.exe locations
            Dim installString As String
            ' The x86 folder is checked first, so when both folders hold the tool, that copy is
            ' used. Quotes are needed because the paths contain spaces.
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                installString = Chr(34) & "C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe" & Chr(34)
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                installString = Chr(34) & "C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe" & Chr(34)
            Else
                MsgBox("Unable to find 'ESRIRegAsm.exe' in 'C:\Program Files (x86)\Common Files\ArcGIS\bin\' or in 'C:\Program Files\Common Files\ArcGIS\bin\'. Please put 'ESRIRegAsm.exe' in one of hose two folders in order to install.", MsgBoxStyle.Information, "ArcAPEX")
                ' Returning here skips registration without raising an error, so setup still
                ' completes.
                Return
            End If
            'Get dll path from assembly information
            Dim dllPath As String = System.IO.Path.GetDirectoryName(thisAssembly.Location) & "\"
            'Get DLL name
            Dim dllname As String = dllPath & "APEX_Inputs.dll"
            'Register the APEX_Inputs.dll
            Dim command As String = " /p:Desktop /s"
            'Execute the command
            Dim exitCode As Integer
            ' The arguments look like "C:\App\APEX_Inputs.dll" /p:Desktop /s. The DLL must sit in
            ' the same folder as this installer assembly. The wait is 10000 ms, or 10 seconds.
            exitCode = Apex_InputsInstaller.ExecuteCommand(installString, Chr(34) & dllname & Chr(34) & command, 10000)
            If exitCode <> 0 Then
                MsgBox("ESRIRegAsm.exe did not register 'APEX_Inputs.dll' (exit code " & exitCode & ").", MsgBoxStyle.Information, "ArcAPEX")
            End If
        Catch ex As Exception
            ' Errors are only shown, not rethrown, so they never roll back the install.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same tool lookup as Install. The /u switch reverses the Desktop registration.
    ''' </summary>
    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        Try
            'Run the Uninstall method from the base class
            MyBase.Uninstall(savedState)
            'Receive all assembly information
            Dim thisAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
            'Specify RegAsm.exe location
            Dim uninstallString As String
            If My.Computer.FileSystem.FileExists("C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                uninstallString = Chr(34) & "C:\Program Files (x86)\Common Files\ArcGIS\bin\ESRIRegAsm.exe" & Chr(34)
            ElseIf My.Computer.FileSystem.FileExists("C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe") Then
                uninstallString = Chr(34) & "C:\Program Files\Common Files\ArcGIS\bin\ESRIRegAsm.exe" & Chr(34)
            Else
                MsgBox("Unable to find 'ESRIRegAsm.exe' in 'C:\Program Files (x86)\Common Files\ArcGIS\bin\' or in 'C:\Program Files\Common Files\ArcGIS\bin\'. Please put 'ESRIRegAsm.exe' in one of hose two folders in order to install.", MsgBoxStyle.Information, "ArcAPEX")
                Return
            End If
            'Get dll path from assembly information
            Dim dllPath As String = System.IO.Path.GetDirectoryName(thisAssembly.Location) & "\"
            'Get dll name
            Dim dllname As String = dllPath & "APEX_Inputs.dll"
            'Unregister the APEX_Inputs.dll
            Dim unCommand As String = " /p:Desktop /u /s"
            'Execute the command
            Dim exitCode As Integer
            exitCode = Apex_InputsInstaller.ExecuteCommand(uninstallString, Chr(34) & dllname & Chr(34) & unCommand, 10000)
            If exitCode <> 0 Then
                MsgBox("ESRIRegAsm.exe did not unregister 'APEX_Inputs.dll' (exit code " & exitCode & ").", MsgBoxStyle.Information, "ArcAPEX")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Command1 is the executable, Command2 its argument string, and Timeout is in milliseconds.
    ''' </summary>
    Public Shared Function ExecuteCommand(ByVal Command1 As String, ByVal Command2 As String, ByVal Timeout As Integer) As Integer
        Try
            Dim ExitCode As Integer
            Dim ProcessInfo As New ProcessStartInfo(Command1, Command2)
            ProcessInfo.CreateNoWindow = True
            ' CreateNoWindow only takes effect when UseShellExecute is False.
            ProcessInfo.UseShellExecute = False
            Dim RegAsmProcess As Process
            RegAsmProcess = Process.Start(ProcessInfo)
            Try
                RegAsmProcess.WaitForExit(Timeout)
                ExitCode = RegAsmProcess.ExitCode
            Finally
                RegAsmProcess.Close()
            End Try
            Return ExitCode
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return -1
        End Try
    End Function

End Class
