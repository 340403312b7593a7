Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR12_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR12_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR12_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR12_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR12_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR12_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR12_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR12_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR12_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR12_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR12_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR12_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR13_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR13_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR14_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR14_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR15_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR15_07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
