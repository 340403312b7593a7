Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW1_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW1_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW1_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW1_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW1_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW1_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW1_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW1_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.PRW2_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.PRW2_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.DAYP_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.DAYP_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.WI_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WI_09Column) = value
            End Set
        End Property
        
    End Class
    
End Class
