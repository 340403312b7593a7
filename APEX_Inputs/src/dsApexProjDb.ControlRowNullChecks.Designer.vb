Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXCONTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFTO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.RFTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFTO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.RFTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFPO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.RFPOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFPO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.RFPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SATO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.SATOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.SATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.FLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.FLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.FWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FW' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.FWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ANG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ANGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ANG' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UXP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.UXPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UXP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.UXPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIAM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.DIAMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIAM' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.DIAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ACWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACW' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ACWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GZLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.GZLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GZLO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.GZLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BXCT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.BXCTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BXCT' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.BXCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BYCT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.BYCTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BYCT' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.BYCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTHY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.DTHYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTHY' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.DTHYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.QTHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTH' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.QTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STND() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.STNDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STND' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.STNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCO0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.PCO0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCO0' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.PCO0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCO0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.RCO0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCO0' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.RCO0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CSLT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.CSLTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSLT' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.CSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPV0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.CPV0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPV0' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.CPV0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPH0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.CPH0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPH0' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.CPH0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DZDN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.DZDNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DZDN' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.DZDNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.DTGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTG' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.DTGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YWI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.YWIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YWI' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.YWIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.RTNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTNO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.RTNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DRV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.DRVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRV' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.DRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IMW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IMWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMW' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IMWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IOX' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IDNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNT' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IDNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IAZM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IAZMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IAZM' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IAZMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IPAT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IPATColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPAT' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IPATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IHRD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IHRDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IHRD' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IHRDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWTB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IWTBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWTB' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IWTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IPRK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IPRKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPRK' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IPRKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ICPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ICPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.NTVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NTV' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.NTVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_NMNull() As Boolean
            Return Me.IsNull(Me.tableAPEXCONT.CONT_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_NMNull()
            Me(Me.tableAPEXCONT.CONT_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNBYRNull() As Boolean
            Return Me.IsNull(Me.tableAPEXCONT.NBYRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNBYRNull()
            Me(Me.tableAPEXCONT.NBYRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIYRNull() As Boolean
            Return Me.IsNull(Me.tableAPEXCONT.IYRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIYRNull()
            Me(Me.tableAPEXCONT.IYRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIMONull() As Boolean
            Return Me.IsNull(Me.tableAPEXCONT.IMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIMONull()
            Me(Me.tableAPEXCONT.IMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDANull() As Boolean
            Return Me.IsNull(Me.tableAPEXCONT.IDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDANull()
            Me(Me.tableAPEXCONT.IDAColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
