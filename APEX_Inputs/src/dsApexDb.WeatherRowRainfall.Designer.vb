Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST3_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST3_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST3_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST3_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW1_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW1_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW1_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW1_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.PRW2_08Column) = value
            End Set
        End Property
        
    End Class
    
End Class
