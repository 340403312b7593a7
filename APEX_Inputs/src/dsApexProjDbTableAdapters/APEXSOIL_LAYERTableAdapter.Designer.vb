Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXSOIL_LAYERTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ApexProjectConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     SLID, SID, LAYER, Z, BD, UW, FC, SAN, SIL, WN, PH, SMB, WOC, CAC, CEC, ROK, C" & _ 
                "NDS, SSF, RSD, BDD, PSP, SATC, HCL, WPO, EXCK, ECND, STFR, ST, CPRV, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & _ 
                "   CPRH, WLS, WLM, WLSL, WLSC, WLMC, WLSLC, WLSLNC, WBMC, WHSC, WHPC, WLSN, WLMN, WB" & _ 
                "MN, WHSN, WHPN, FE26, SULF, ASHZ, CGO2, CGCO2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & _ 
                "   CGN2O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         APEXSOIL_LAYER"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsApexProjDb.APEXSOIL_LAYERDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsApexProjDb.APEXSOIL_LAYERDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsApexProjDb.APEXSOIL_LAYERDataTable = New dsApexProjDb.APEXSOIL_LAYERDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsApexProjDb.APEXSOIL_LAYERDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsApexProjDb) As Integer
            Return Me.Adapter.Update(dataSet, "APEXSOIL_LAYER")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Param1 As Object, ByVal Param2 As Object, ByVal Param3 As Object, ByVal Param4 As Object, ByVal Param5 As Object, ByVal Param6 As Object, ByVal Param7 As Object, ByVal Param8 As Object, ByVal Param9 As Object, ByVal Param10 As Object, ByVal Param11 As Object, ByVal Param12 As Object, ByVal Param13 As Object, ByVal Param14 As Object, ByVal Param15 As Object, ByVal Param16 As Object, ByVal Param17 As Object, ByVal Param18 As Object, ByVal Param19 As Object, ByVal Param20 As Object, ByVal Param21 As Object, ByVal Param22 As Object, ByVal Param23 As Object, ByVal Param24 As Object, ByVal Param25 As Object, ByVal Param26 As Object, ByVal Param27 As Object, ByVal Param28 As Object, ByVal Param29 As Object, ByVal Param30 As Object, ByVal Param31 As Object, ByVal Param32 As Object, ByVal Param33 As Object, ByVal Param34 As Object, ByVal Param35 As Object, ByVal Param36 As Object, ByVal Param37 As Object, ByVal Param38 As Object, ByVal Param39 As Object, ByVal Param40 As Object, ByVal Param41 As Object, ByVal Param42 As Object, ByVal Param43 As Object, ByVal Param44 As Object, ByVal Param45 As Object, ByVal Param46 As Object, ByVal Param47 As Object, ByVal Param48 As Object, ByVal Param49 As Object, ByVal Param50 As Object, ByVal Param51 As Object, ByVal Param52 As Object, ByVal Param53 As Object, ByVal Param54 As Object, ByVal Param55 As Object, ByVal Param56 As Object, ByVal Param57 As Object, ByVal Param58 As Object, ByVal Param59 As Object, ByVal Param60 As Object, ByVal Param61 As Object, ByVal Param62 As Object, ByVal Param63 As Object, ByVal Param64 As Object, ByVal Param65 As Object, ByVal Param66 As Object, ByVal Param67 As Object, ByVal Param68 As Object, ByVal Param69 As Object, ByVal Param70 As Object, ByVal Param71 As Object, ByVal Param72 As Object, ByVal Param73 As Object, ByVal Param74 As Object, ByVal Param75 As Object, ByVal Param76 As Object, ByVal Param77 As Object, ByVal Param78 As Object, ByVal Param79 As Object, ByVal Param80 As Object, ByVal Param81 As Object, ByVal Param82 As Object, ByVal Param83 As Object, ByVal Param84 As Object, ByVal Param85 As Object, ByVal Param86 As Object, ByVal Param87 As Object, ByVal Param88 As Object, ByVal Param89 As Object, ByVal Param90 As Object, ByVal Param91 As Object, ByVal Param92 As Object, ByVal Param93 As Object, ByVal Param94 As Object, ByVal Param95 As Object, ByVal Param96 As Object, ByVal Param97 As Object, ByVal Param98 As Object, ByVal Param99 As Object, ByVal Param100 As Object, ByVal Param101 As Object) As Integer
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Param1,Object)
            End If
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Param2,Object)
            End If
            If (Param3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param3")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Param3,Object)
            End If
            If (Param4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param4")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Param4,Object)
            End If
            If (Param5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param5")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Param5,Object)
            End If
            If (Param6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param6")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Param6,Object)
            End If
            If (Param7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param7")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Param7,Object)
            End If
            If (Param8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param8")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Param8,Object)
            End If
            If (Param9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param9")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Param9,Object)
            End If
            If (Param10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param10")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Param10,Object)
            End If
            If (Param11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param11")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Param11,Object)
            End If
            If (Param12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param12")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Param12,Object)
            End If
            If (Param13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param13")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Param13,Object)
            End If
            If (Param14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param14")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Param14,Object)
            End If
            If (Param15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param15")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Param15,Object)
            End If
            If (Param16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param16")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Param16,Object)
            End If
            If (Param17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param17")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Param17,Object)
            End If
            If (Param18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param18")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Param18,Object)
            End If
            If (Param19 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param19")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Param19,Object)
            End If
            If (Param20 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param20")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Param20,Object)
            End If
            If (Param21 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param21")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Param21,Object)
            End If
            If (Param22 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param22")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Param22,Object)
            End If
            If (Param23 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param23")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Param23,Object)
            End If
            If (Param24 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param24")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Param24,Object)
            End If
            If (Param25 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param25")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Param25,Object)
            End If
            If (Param26 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param26")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Param26,Object)
            End If
            If (Param27 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param27")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Param27,Object)
            End If
            If (Param28 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param28")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Param28,Object)
            End If
            If (Param29 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param29")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Param29,Object)
            End If
            If (Param30 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param30")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Param30,Object)
            End If
            If (Param31 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param31")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Param31,Object)
            End If
            If (Param32 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param32")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Param32,Object)
            End If
            If (Param33 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param33")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Param33,Object)
            End If
            If (Param34 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param34")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Param34,Object)
            End If
            If (Param35 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param35")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Param35,Object)
            End If
            If (Param36 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param36")
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Param36,Object)
            End If
            If (Param37 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param37")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Param37,Object)
            End If
            If (Param38 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param38")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Param38,Object)
            End If
            If (Param39 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param39")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Param39,Object)
            End If
            If (Param40 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param40")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Param40,Object)
            End If
            If (Param41 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param41")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Param41,Object)
            End If
            If (Param42 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param42")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Param42,Object)
            End If
            If (Param43 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param43")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Param43,Object)
            End If
            If (Param44 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param44")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Param44,Object)
            End If
            If (Param45 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param45")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Param45,Object)
            End If
            If (Param46 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param46")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Param46,Object)
            End If
            If (Param47 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param47")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Param47,Object)
            End If
            If (Param48 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param48")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Param48,Object)
            End If
            If (Param49 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param49")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Param49,Object)
            End If
            If (Param50 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param50")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Param50,Object)
            End If
            If (Param51 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param51")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Param51,Object)
            End If
            If (Param52 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param52")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Param52,Object)
            End If
            If (Param53 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param53")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Param53,Object)
            End If
            If (Param54 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param54")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Param54,Object)
            End If
            If (Param55 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param55")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Param55,Object)
            End If
            If (Param56 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param56")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Param56,Object)
            End If
            If (Param57 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param57")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Param57,Object)
            End If
            If (Param58 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param58")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Param58,Object)
            End If
            If (Param59 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param59")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Param59,Object)
            End If
            If (Param60 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param60")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Param60,Object)
            End If
            If (Param61 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param61")
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Param61,Object)
            End If
            If (Param62 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param62")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Param62,Object)
            End If
            If (Param63 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param63")
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Param63,Object)
            End If
            If (Param64 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param64")
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Param64,Object)
            End If
            If (Param65 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param65")
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Param65,Object)
            End If
            If (Param66 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param66")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Param66,Object)
            End If
            If (Param67 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param67")
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Param67,Object)
            End If
            If (Param68 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param68")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Param68,Object)
            End If
            If (Param69 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param69")
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Param69,Object)
            End If
            If (Param70 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param70")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Param70,Object)
            End If
            If (Param71 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param71")
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Param71,Object)
            End If
            If (Param72 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param72")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Param72,Object)
            End If
            If (Param73 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param73")
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Param73,Object)
            End If
            If (Param74 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param74")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Param74,Object)
            End If
            If (Param75 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param75")
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Param75,Object)
            End If
            If (Param76 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param76")
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Param76,Object)
            End If
            If (Param77 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param77")
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Param77,Object)
            End If
            If (Param78 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param78")
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Param78,Object)
            End If
            If (Param79 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param79")
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Param79,Object)
            End If
            If (Param80 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param80")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Param80,Object)
            End If
            If (Param81 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param81")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Param81,Object)
            End If
            If (Param82 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param82")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Param82,Object)
            End If
            If (Param83 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param83")
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Param83,Object)
            End If
            If (Param84 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param84")
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Param84,Object)
            End If
            If (Param85 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param85")
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Param85,Object)
            End If
            If (Param86 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param86")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Param86,Object)
            End If
            If (Param87 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param87")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Param87,Object)
            End If
            If (Param88 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param88")
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Param88,Object)
            End If
            If (Param89 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param89")
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Param89,Object)
            End If
            If (Param90 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param90")
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Param90,Object)
            End If
            If (Param91 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param91")
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Param91,Object)
            End If
            If (Param92 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param92")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Param92,Object)
            End If
            If (Param93 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param93")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Param93,Object)
            End If
            If (Param94 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param94")
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Param94,Object)
            End If
            If (Param95 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param95")
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Param95,Object)
            End If
            If (Param96 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param96")
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Param96,Object)
            End If
            If (Param97 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param97")
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Param97,Object)
            End If
            If (Param98 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param98")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Param98,Object)
            End If
            If (Param99 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param99")
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Param99,Object)
            End If
            If (Param100 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param100")
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Param100,Object)
            End If
            If (Param101 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param101")
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Param101,Object)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
