Imports System.Reflection
Imports ArcMap

Public Class MenuWalkTests
    Shared log As String = "/tmp/walk/explore.txt"
    Shared Sub L(s As String)
        File.AppendAllText(log, s & vbLf)
    End Sub

    Shared Sub ClickLog(host As Host, progId As String)
        Dim cmd As ESRI.ArcGIS.SystemUI.ICommand = CType(host.FindCommand(progId), ESRI.ArcGIS.SystemUI.ICommand)
        Dim before As New HashSet(Of Form)(System.Windows.Forms.Application.OpenForms.Cast(Of Form)())
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Reverse()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           L("  MSG " & CStr(text.GetValue(f)))
                                           f.DialogResult = DialogResult.Cancel
                                       ElseIf seen.Add(f) Then
                                           L("  MODAL " & f.GetType().FullName & " '" & f.Name & "' '" & f.Text & "'")
                                           f.BeginInvoke(New MethodInvoker(Sub() f.Close()))
                                       End If
                                       Return
                                   Next
                               End Sub
        timer.Start()
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Try
            cmd.OnClick()
            L("  returned")
        Catch ex As Exception
            L("  EXC " & ex.ToString())
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            If before.Contains(f) Then Continue For
            L("  MODELESS " & f.GetType().FullName & " '" & f.Name & "' '" & f.Text & "' visible=" & f.Visible)
            f.Close()
        Next
        L("  ms=" & sw.ElapsedMilliseconds)
    End Sub

    <Fact>
    Public Sub Explore2()
        File.WriteAllText(log, "")
        Using p As New InputsProject()
            p.Weather() : p.WriteDefaults()
            L("---- after weather and defaults")
            For Each id In New String() {"cmdEditDatabases", "cmdWeatherInputs", "cmdPointSourceApex", "cmdWriteDefaults", "cmdEditApexInputs", "cmdWriteFiles", "cmdRunApex", "cmdApexOutput", "cmdSetDefaultApexSim", "cmdContEdit", "cmdCropEdit", "cmdFertEdit", "cmdHerdEdit", "cmdSiteEdit", "cmdSoilsEdit", "cmdSubAreaEdit", "cmdTillEdit", "cmdWeatherEdit", "cmdWindEdit"}
                L(id & " enabled=" & p.Command("APEX_Inputs." & id).Enabled)
                ClickLog(p.Host, "APEX_Inputs." & id)
            Next
        End Using
    End Sub

    Public Sub Explore()
        File.WriteAllText(log, "")
        Dim host As New Host(AppDomain.CurrentDomain.BaseDirectory)
        host.Start()
        Try
            For Each id In New String() {"APEX.comSaveProj", "APEX.comMxdOpen", "APEX.comProjectCopy", "APEX.comProjectDelete", "APEX.cmdHelp", "APEX.comAbout", "APEX.comAutoDelin", "APEX.comIntSwatAutoDelin", "APEX.comWdReports", "APEX.comApexLUSoils", "APEX.comApexSA", "APEX.cmdSaReports1", "APEX.comProjectNew"}
                L(id)
                ClickLog(host, id)
            Next
        Finally
            host.Shutdown()
        End Try
    End Sub
End Class
