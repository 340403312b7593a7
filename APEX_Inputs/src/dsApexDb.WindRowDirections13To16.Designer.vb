Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR14_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR14_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR14_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR14_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR15_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR15_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR15_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR15_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR16_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR16_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR16_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR16_09Column) = value
            End Set
        End Property
        
    End Class
    
End Class
