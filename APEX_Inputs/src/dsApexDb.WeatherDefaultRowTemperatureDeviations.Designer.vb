Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMX_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMX_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.SDTMN_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.SDTMN_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.RMO_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.RMO_07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
