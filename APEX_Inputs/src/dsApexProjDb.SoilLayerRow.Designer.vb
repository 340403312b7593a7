Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXSOIL_LAYERRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPEXSOIL_LAYER As APEXSOIL_LAYERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SATC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SATCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.SATCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HCL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.HCLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HCL' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.HCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WPO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WPOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPO' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXCK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.EXCKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXCK' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.EXCKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ECND() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.ECNDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECND' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.ECNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STFR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.STFRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STFR' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.STFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.STColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.STColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPRV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CPRVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPRV' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CPRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPRH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CPRHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPRH' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CPRHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLS' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLM' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLSL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLSLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLSL' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLSLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLSC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLSCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLSC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLMC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLMCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLMC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLSLC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLSLCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLSLC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLSLCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLSLNC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLSLNCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLSLNC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLSLNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WBMC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WBMCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBMC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WBMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WHSC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WHSCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WHSC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WHSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WHPC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WHPCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WHPC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WHPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLSN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLSNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLSN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WLMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WLMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLMN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WLMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WBMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WBMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBMN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WBMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WHSN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WHSNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WHSN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WHSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WHPN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WHPNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WHPN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WHPNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FE26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.FE26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FE26' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.FE26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SULF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SULFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SULF' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.SULFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ASHZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.ASHZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASHZ' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.ASHZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CGO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGO2' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CGO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGCO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CGCO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGCO2' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CGCO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CGN2O() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CGN2OColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGN2O' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CGN2OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APEXSOIL_COMPRow() As APEXSOIL_COMPRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("APEXSOIL_COMPAPEXSOIL_LAYER")),APEXSOIL_COMPRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("APEXSOIL_COMPAPEXSOIL_LAYER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSIDNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.SIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSIDNull()
            Me(Me.tableAPEXSOIL_LAYER.SIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLAYERNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.LAYERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLAYERNull()
            Me(Me.tableAPEXSOIL_LAYER.LAYERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.ZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZNull()
            Me(Me.tableAPEXSOIL_LAYER.ZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBDNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.BDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBDNull()
            Me(Me.tableAPEXSOIL_LAYER.BDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUWNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.UWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUWNull()
            Me(Me.tableAPEXSOIL_LAYER.UWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFCNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.FCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFCNull()
            Me(Me.tableAPEXSOIL_LAYER.FCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSANNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.SANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSANNull()
            Me(Me.tableAPEXSOIL_LAYER.SANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSILNull() As Boolean
            Return Me.IsNull(Me.tableAPEXSOIL_LAYER.SILColumn)
        End Function
        
    End Class
    
End Class
