Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXSITERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cmt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.Cmt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cmt3' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.Cmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YLAT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.YLATColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YLAT' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.YLATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YLOG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.YLOGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YLOG' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.YLOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ELEV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.ELEVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELEV' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.ELEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.APMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APM' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.APMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2X() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.CO2XColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2X' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.CO2XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CQNX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.CQNXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CQNX' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.CQNXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFNX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.RFNXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFNX' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.RFNXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.UPRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPR' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.UPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.UNRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNR' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.UNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIR0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FIR0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIR0' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FIR0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GWSP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.GWSPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GWSP' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.GWSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCHL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.BCHLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BCHL' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.BCHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.BCHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BCHS' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.BCHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cmt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.Cmt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cmt6' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.Cmt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_1' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_2' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_3' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_4' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_5' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_6' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_7' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_8' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_9' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IWPM_10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.IWPM_10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IWPM_10' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.IWPM_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_1' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_2' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_3' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_4' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_5' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_6' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_7' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_8' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_9' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FWSA_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FWSA_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FWSA_10' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FWSA_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPSO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.FPSO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FPSO1' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.FPSO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCmt1Null() As Boolean
            Return Me.IsNull(Me.tableAPEXSITE.Cmt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCmt1Null()
            Me(Me.tableAPEXSITE.Cmt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCmt2Null() As Boolean
            Return Me.IsNull(Me.tableAPEXSITE.Cmt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCmt2Null()
            Me(Me.tableAPEXSITE.Cmt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCmt3Null() As Boolean
            Return Me.IsNull(Me.tableAPEXSITE.Cmt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCmt3Null()
            Me(Me.tableAPEXSITE.Cmt3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
