Namespace dsApexProjDbTableAdapters
    
    Partial Public Class SUBAREATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Param1 As Object,  _
                    ByVal Param2 As Object,  _
                    ByVal Param3 As Object,  _
                    ByVal Param4 As Object,  _
                    ByVal Param5 As Object,  _
                    ByVal Param6 As Object,  _
                    ByVal Param7 As Object,  _
                    ByVal Param8 As Object,  _
                    ByVal Param9 As Object,  _
                    ByVal Param10 As Object,  _
                    ByVal Param11 As Object,  _
                    ByVal Param12 As Object,  _
                    ByVal Param13 As Object,  _
                    ByVal Param14 As Object,  _
                    ByVal Param15 As Object,  _
                    ByVal Param16 As Object,  _
                    ByVal Param17 As Object,  _
                    ByVal Param18 As Object,  _
                    ByVal Param19 As Object,  _
                    ByVal Param20 As Object,  _
                    ByVal Param21 As Object,  _
                    ByVal Param22 As Object,  _
                    ByVal Param23 As Object,  _
                    ByVal Param24 As Object,  _
                    ByVal Param25 As Object,  _
                    ByVal Param26 As Object,  _
                    ByVal Param27 As Object,  _
                    ByVal Param28 As Object,  _
                    ByVal Param29 As Object,  _
                    ByVal Param30 As Object,  _
                    ByVal Param31 As Object,  _
                    ByVal Param32 As Object,  _
                    ByVal Param33 As Object,  _
                    ByVal Param34 As Object,  _
                    ByVal Param35 As Object,  _
                    ByVal Param36 As Object,  _
                    ByVal Param37 As Object,  _
                    ByVal Param38 As Object,  _
                    ByVal Param39 As Object,  _
                    ByVal Param40 As Object,  _
                    ByVal Param41 As Object,  _
                    ByVal Param42 As Object,  _
                    ByVal Param43 As Object,  _
                    ByVal Param44 As Object,  _
                    ByVal Param45 As Object,  _
                    ByVal Param46 As Object,  _
                    ByVal Param47 As Object,  _
                    ByVal Param48 As Object,  _
                    ByVal Param49 As Object,  _
                    ByVal Param50 As Object,  _
                    ByVal Param51 As Object,  _
                    ByVal Param52 As Object,  _
                    ByVal Param53 As Object,  _
                    ByVal Param54 As Object,  _
                    ByVal Param55 As Object,  _
                    ByVal Param56 As Object,  _
                    ByVal Param57 As Object,  _
                    ByVal Param58 As Object,  _
                    ByVal Param59 As Object,  _
                    ByVal Param60 As Object,  _
                    ByVal Param61 As Object,  _
                    ByVal Param62 As Object,  _
                    ByVal Param63 As Object,  _
                    ByVal Param64 As Object,  _
                    ByVal Param65 As Object,  _
                    ByVal Param66 As Object,  _
                    ByVal Param67 As Object,  _
                    ByVal Param68 As Object,  _
                    ByVal Param69 As Object,  _
                    ByVal Param70 As Object,  _
                    ByVal Param71 As Object,  _
                    ByVal Param72 As Object,  _
                    ByVal Param73 As Object,  _
                    ByVal Param74 As Object,  _
                    ByVal Param75 As Object,  _
                    ByVal Param76 As Object,  _
                    ByVal Param77 As Object,  _
                    ByVal Param78 As Object,  _
                    ByVal Param79 As Object,  _
                    ByVal Param80 As Object,  _
                    ByVal Param81 As Object,  _
                    ByVal Param82 As Object,  _
                    ByVal Param83 As Object,  _
                    ByVal Param84 As Object,  _
                    ByVal Param85 As Object,  _
                    ByVal Param86 As Object,  _
                    ByVal Param87 As Object,  _
                    ByVal Param88 As Object,  _
                    ByVal Param89 As Object,  _
                    ByVal Param90 As Object,  _
                    ByVal Param91 As Object,  _
                    ByVal Param92 As Object,  _
                    ByVal Param93 As Object,  _
                    ByVal Param94 As Object,  _
                    ByVal Param95 As Object,  _
                    ByVal Param96 As Object,  _
                    ByVal Param97 As Object,  _
                    ByVal Param98 As Object,  _
                    ByVal Param99 As Object,  _
                    ByVal Param100 As Object,  _
                    ByVal Param101 As Object,  _
                    ByVal Param102 As Object,  _
                    ByVal Param103 As Object,  _
                    ByVal Param104 As Object,  _
                    ByVal Param105 As Object,  _
                    ByVal Param106 As Object,  _
                    ByVal Param107 As Object,  _
                    ByVal Param108 As Object,  _
                    ByVal Param109 As Object,  _
                    ByVal Param110 As Object,  _
                    ByVal Param111 As Object,  _
                    ByVal Param112 As Object,  _
                    ByVal Param113 As Object,  _
                    ByVal Param114 As Object,  _
                    ByVal Param115 As Object,  _
                    ByVal Param116 As Object,  _
                    ByVal Param117 As Object,  _
                    ByVal Param118 As Object,  _
                    ByVal Param119 As Object,  _
                    ByVal Param120 As Object,  _
                    ByVal Param121 As Object,  _
                    ByVal Param122 As Object,  _
                    ByVal Param123 As Object,  _
                    ByVal Param124 As Object,  _
                    ByVal Param125 As Object,  _
                    ByVal Param126 As Object,  _
                    ByVal Param127 As Object,  _
                    ByVal Param128 As Object,  _
                    ByVal Param129 As Object,  _
                    ByVal Param130 As Object,  _
                    ByVal Param131 As Object,  _
                    ByVal Param132 As Object,  _
                    ByVal Param133 As Object,  _
                    ByVal Param134 As Object,  _
                    ByVal Param135 As Object,  _
                    ByVal Param136 As Object,  _
                    ByVal Param137 As Object,  _
                    ByVal Param138 As Object,  _
                    ByVal Param139 As Object,  _
                    ByVal Param140 As Object,  _
                    ByVal Param141 As Object,  _
                    ByVal Param142 As Object,  _
                    ByVal Param143 As Object,  _
                    ByVal Param144 As Object,  _
                    ByVal Param145 As Object,  _
                    ByVal Param146 As Object,  _
                    ByVal Param147 As Object,  _
                    ByVal Param148 As Object,  _
                    ByVal Param149 As Object,  _
                    ByVal Param150 As Object,  _
                    ByVal Param151 As Object,  _
                    ByVal Param152 As Object,  _
                    ByVal Param153 As Object,  _
                    ByVal Param154 As Object,  _
                    ByVal Param155 As Object,  _
                    ByVal Param156 As Object,  _
                    ByVal Param157 As Object,  _
                    ByVal Param158 As Object,  _
                    ByVal Param159 As Object,  _
                    ByVal Param160 As Object,  _
                    ByVal Param161 As Object,  _
                    ByVal Param162 As Object,  _
                    ByVal Param163 As Object,  _
                    ByVal Param164 As Object,  _
                    ByVal Param165 As Object,  _
                    ByVal Param166 As Object,  _
                    ByVal Param167 As Object,  _
                    ByVal Param168 As Object,  _
                    ByVal Param169 As Object,  _
                    ByVal Param170 As Object,  _
                    ByVal Param171 As Object,  _
                    ByVal Param172 As Object,  _
                    ByVal Param173 As Object,  _
                    ByVal Param174 As Object,  _
                    ByVal Param175 As Object,  _
                    ByVal Param176 As Object,  _
                    ByVal Param177 As Object,  _
                    ByVal Param178 As Object,  _
                    ByVal Param179 As Object,  _
                    ByVal Param180 As Object,  _
                    ByVal Param181 As Object,  _
                    ByVal Param182 As Object,  _
                    ByVal Param183 As Object,  _
                    ByVal Param184 As Object,  _
                    ByVal Param185 As Object,  _
                    ByVal Param186 As Object,  _
                    ByVal Param187 As Object,  _
                    ByVal Param188 As Object,  _
                    ByVal Param189 As Object,  _
                    ByVal Param190 As Object,  _
                    ByVal Param191 As Object,  _
                    ByVal Param192 As Object,  _
                    ByVal Param193 As Object,  _
                    ByVal Param194 As Object,  _
                    ByVal Param195 As Object,  _
                    ByVal Param196 As Object,  _
                    ByVal Param197 As Object,  _
                    ByVal Param198 As Object,  _
                    ByVal Param199 As Object,  _
                    ByVal Param200 As Object,  _
                    ByVal Param201 As Object,  _
                    ByVal Param202 As Object,  _
                    ByVal Param203 As Object,  _
                    ByVal Param204 As Object,  _
                    ByVal Param205 As Object,  _
                    ByVal Param206 As Object,  _
                    ByVal Param207 As Object,  _
                    ByVal Param208 As Object,  _
                    ByVal Param209 As Object,  _
                    ByVal Param210 As Object,  _
                    ByVal Param211 As Object,  _
                    ByVal Param212 As Object,  _
                    ByVal Param213 As Object,  _
                    ByVal Param214 As Object,  _
                    ByVal Param215 As Object,  _
                    ByVal Param216 As Object,  _
                    ByVal Param217 As Object,  _
                    ByVal Param218 As Object,  _
                    ByVal Param219 As Object,  _
                    ByVal Param220 As Object,  _
                    ByVal Param221 As Object,  _
                    ByVal Param222 As Object,  _
                    ByVal Param223 As Object,  _
                    ByVal Param224 As Object,  _
                    ByVal Param225 As Object,  _
                    ByVal Param226 As Object,  _
                    ByVal Param227 As Object,  _
                    ByVal Param228 As Object,  _
                    ByVal Param229 As Object,  _
                    ByVal Param230 As Object,  _
                    ByVal Param231 As Object,  _
                    ByVal Param232 As Object,  _
                    ByVal Param233 As Object,  _
                    ByVal Param234 As Object,  _
                    ByVal Param235 As Object,  _
                    ByVal Param236 As Object,  _
                    ByVal Param237 As Object,  _
                    ByVal Param238 As Object,  _
                    ByVal Param239 As Object,  _
                    ByVal Param240 As Object,  _
                    ByVal Param241 As Object,  _
                    ByVal Param242 As Object,  _
                    ByVal Param243 As Object,  _
                    ByVal Param244 As Object,  _
                    ByVal Param245 As Object,  _
                    ByVal Param246 As Object,  _
                    ByVal Param247 As Object,  _
                    ByVal Param248 As Object,  _
                    ByVal Param249 As Object) As Integer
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
            If (Param102 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param102")
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Param102,Object)
            End If
            If (Param103 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param103")
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Param103,Object)
            End If
            If (Param104 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param104")
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Param104,Object)
            End If
            If (Param105 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param105")
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Param105,Object)
            End If
            If (Param106 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param106")
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Param106,Object)
            End If
            If (Param107 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param107")
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Param107,Object)
            End If
            If (Param108 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param108")
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Param108,Object)
            End If
            If (Param109 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param109")
            Else
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Param109,Object)
            End If
            If (Param110 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param110")
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Param110,Object)
            End If
            If (Param111 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param111")
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Param111,Object)
            End If
            If (Param112 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param112")
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Param112,Object)
            End If
            If (Param113 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param113")
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Param113,Object)
            End If
            If (Param114 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param114")
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Param114,Object)
            End If
            If (Param115 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param115")
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Param115,Object)
            End If
            If (Param116 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param116")
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Param116,Object)
            End If
            If (Param117 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param117")
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Param117,Object)
            End If
            If (Param118 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param118")
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Param118,Object)
            End If
            If (Param119 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param119")
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Param119,Object)
            End If
            If (Param120 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param120")
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Param120,Object)
            End If
            If (Param121 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param121")
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Param121,Object)
            End If
            If (Param122 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param122")
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Param122,Object)
            End If
            If (Param123 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param123")
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Param123,Object)
            End If
            If (Param124 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param124")
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Param124,Object)
            End If
            If (Param125 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param125")
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Param125,Object)
            End If
            If (Param126 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param126")
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Param126,Object)
            End If
            If (Param127 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param127")
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Param127,Object)
            End If
            If (Param128 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param128")
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Param128,Object)
            End If
            If (Param129 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param129")
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Param129,Object)
            End If
            If (Param130 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param130")
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Param130,Object)
            End If
            If (Param131 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param131")
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Param131,Object)
            End If
            If (Param132 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param132")
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Param132,Object)
            End If
            If (Param133 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param133")
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Param133,Object)
            End If
            If (Param134 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param134")
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Param134,Object)
            End If
            If (Param135 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param135")
            Else
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Param135,Object)
            End If
            If (Param136 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param136")
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Param136,Object)
            End If
            If (Param137 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param137")
            Else
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Param137,Object)
            End If
            If (Param138 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param138")
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Param138,Object)
            End If
            If (Param139 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param139")
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Param139,Object)
            End If
            If (Param140 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param140")
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Param140,Object)
            End If
            If (Param141 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param141")
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Param141,Object)
            End If
            If (Param142 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param142")
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Param142,Object)
            End If
            If (Param143 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param143")
            Else
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Param143,Object)
            End If
            If (Param144 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param144")
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Param144,Object)
            End If
            If (Param145 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param145")
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Param145,Object)
            End If
            If (Param146 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param146")
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Param146,Object)
            End If
            If (Param147 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param147")
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Param147,Object)
            End If
            If (Param148 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param148")
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Param148,Object)
            End If
            If (Param149 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param149")
            Else
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Param149,Object)
            End If
            If (Param150 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param150")
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Param150,Object)
            End If
            If (Param151 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param151")
            Else
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Param151,Object)
            End If
            If (Param152 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param152")
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Param152,Object)
            End If
            If (Param153 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param153")
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Param153,Object)
            End If
            If (Param154 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param154")
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Param154,Object)
            End If
            If (Param155 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param155")
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Param155,Object)
            End If
            If (Param156 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param156")
            Else
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Param156,Object)
            End If
            If (Param157 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param157")
            Else
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Param157,Object)
            End If
            If (Param158 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param158")
            Else
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Param158,Object)
            End If
            If (Param159 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param159")
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Param159,Object)
            End If
            If (Param160 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param160")
            Else
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Param160,Object)
            End If
            If (Param161 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param161")
            Else
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Param161,Object)
            End If
            If (Param162 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param162")
            Else
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Param162,Object)
            End If
            If (Param163 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param163")
            Else
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Param163,Object)
            End If
            If (Param164 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param164")
            Else
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Param164,Object)
            End If
            If (Param165 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param165")
            Else
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Param165,Object)
            End If
            If (Param166 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param166")
            Else
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Param166,Object)
            End If
            If (Param167 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param167")
            Else
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Param167,Object)
            End If
            If (Param168 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param168")
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Param168,Object)
            End If
            If (Param169 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param169")
            Else
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Param169,Object)
            End If
            If (Param170 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param170")
            Else
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Param170,Object)
            End If
            If (Param171 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param171")
            Else
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Param171,Object)
            End If
            If (Param172 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param172")
            Else
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Param172,Object)
            End If
            If (Param173 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param173")
            Else
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Param173,Object)
            End If
            If (Param174 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param174")
            Else
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Param174,Object)
            End If
            If (Param175 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param175")
            Else
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Param175,Object)
            End If
            If (Param176 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param176")
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Param176,Object)
            End If
            If (Param177 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param177")
            Else
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Param177,Object)
            End If
            If (Param178 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param178")
            Else
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Param178,Object)
            End If
            If (Param179 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param179")
            Else
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Param179,Object)
            End If
            If (Param180 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param180")
            Else
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Param180,Object)
            End If
            If (Param181 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param181")
            Else
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Param181,Object)
            End If
            If (Param182 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param182")
            Else
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Param182,Object)
            End If
            If (Param183 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param183")
            Else
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Param183,Object)
            End If
            If (Param184 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param184")
            Else
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Param184,Object)
            End If
            If (Param185 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param185")
            Else
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Param185,Object)
            End If
            If (Param186 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param186")
            Else
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Param186,Object)
            End If
            If (Param187 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param187")
            Else
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Param187,Object)
            End If
            If (Param188 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param188")
            Else
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Param188,Object)
            End If
            If (Param189 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param189")
            Else
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Param189,Object)
            End If
            If (Param190 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param190")
            Else
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Param190,Object)
            End If
            If (Param191 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param191")
            Else
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Param191,Object)
            End If
            If (Param192 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param192")
            Else
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Param192,Object)
            End If
            If (Param193 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param193")
            Else
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Param193,Object)
            End If
            If (Param194 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param194")
            Else
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Param194,Object)
            End If
            If (Param195 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param195")
            Else
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Param195,Object)
            End If
            If (Param196 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param196")
            Else
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Param196,Object)
            End If
            If (Param197 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param197")
            Else
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Param197,Object)
            End If
            If (Param198 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param198")
            Else
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Param198,Object)
            End If
            If (Param199 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param199")
            Else
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Param199,Object)
            End If
            If (Param200 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param200")
            Else
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Param200,Object)
            End If
            If (Param201 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param201")
            Else
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Param201,Object)
            End If
            If (Param202 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param202")
            Else
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Param202,Object)
            End If
            If (Param203 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param203")
            Else
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Param203,Object)
            End If
            If (Param204 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param204")
            Else
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(Param204,Object)
            End If
            If (Param205 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param205")
            Else
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Param205,Object)
            End If
            If (Param206 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param206")
            Else
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(Param206,Object)
            End If
            If (Param207 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param207")
            Else
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(Param207,Object)
            End If
            If (Param208 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param208")
            Else
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(Param208,Object)
            End If
            If (Param209 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param209")
            Else
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(Param209,Object)
            End If
            If (Param210 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param210")
            Else
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(Param210,Object)
            End If
            If (Param211 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param211")
            Else
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(Param211,Object)
            End If
            If (Param212 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param212")
            Else
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(Param212,Object)
            End If
            If (Param213 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param213")
            Else
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(Param213,Object)
            End If
            If (Param214 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param214")
            Else
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(Param214,Object)
            End If
            If (Param215 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param215")
            Else
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(Param215,Object)
            End If
            If (Param216 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param216")
            Else
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(Param216,Object)
            End If
            If (Param217 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param217")
            Else
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(Param217,Object)
            End If
            If (Param218 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param218")
            Else
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(Param218,Object)
            End If
            If (Param219 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param219")
            Else
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(Param219,Object)
            End If
            If (Param220 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param220")
            Else
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(Param220,Object)
            End If
            If (Param221 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param221")
            Else
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(Param221,Object)
            End If
            If (Param222 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param222")
            Else
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(Param222,Object)
            End If
            If (Param223 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param223")
            Else
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(Param223,Object)
            End If
            If (Param224 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param224")
            Else
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(Param224,Object)
            End If
            If (Param225 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param225")
            Else
                Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Param225,Object)
            End If
            If (Param226 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param226")
            Else
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(Param226,Object)
            End If
            If (Param227 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param227")
            Else
                Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Param227,Object)
            End If
            If (Param228 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param228")
            Else
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(Param228,Object)
            End If
            If (Param229 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param229")
            Else
                Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Param229,Object)
            End If
            If (Param230 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param230")
            Else
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(Param230,Object)
            End If
            If (Param231 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param231")
            Else
                Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Param231,Object)
            End If
            If (Param232 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param232")
            Else
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(Param232,Object)
            End If
            If (Param233 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param233")
            Else
                Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Param233,Object)
            End If
            If (Param234 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param234")
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(Param234,Object)
            End If
            If (Param235 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param235")
            Else
                Me.Adapter.DeleteCommand.Parameters(234).Value = CType(Param235,Object)
            End If
            If (Param236 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param236")
            Else
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(Param236,Object)
            End If
            If (Param237 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param237")
            Else
                Me.Adapter.DeleteCommand.Parameters(236).Value = CType(Param237,Object)
            End If
            If (Param238 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param238")
            Else
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(Param238,Object)
            End If
            If (Param239 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param239")
            Else
                Me.Adapter.DeleteCommand.Parameters(238).Value = CType(Param239,Object)
            End If
            If (Param240 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param240")
            Else
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(Param240,Object)
            End If
            If (Param241 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param241")
            Else
                Me.Adapter.DeleteCommand.Parameters(240).Value = CType(Param241,Object)
            End If
            If (Param242 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param242")
            Else
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(Param242,Object)
            End If
            If (Param243 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param243")
            Else
                Me.Adapter.DeleteCommand.Parameters(242).Value = CType(Param243,Object)
            End If
            If (Param244 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param244")
            Else
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(Param244,Object)
            End If
            If (Param245 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param245")
            Else
                Me.Adapter.DeleteCommand.Parameters(244).Value = CType(Param245,Object)
            End If
            If (Param246 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param246")
            Else
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(Param246,Object)
            End If
            If (Param247 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param247")
            Else
                Me.Adapter.DeleteCommand.Parameters(246).Value = CType(Param247,Object)
            End If
            If (Param248 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param248")
            Else
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(Param248,Object)
            End If
            If (Param249 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param249")
            Else
                Me.Adapter.DeleteCommand.Parameters(248).Value = CType(Param249,Object)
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
