Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBSL_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBSL_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RH_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RH_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATETOUCHED() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DATETOUCHEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATETOUCHED' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DATETOUCHEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.UAV_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.UAV_09Column) = value
            End Set
        End Property
        
    End Class
    
End Class
