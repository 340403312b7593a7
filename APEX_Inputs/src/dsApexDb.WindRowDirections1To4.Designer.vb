Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.WVL_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.WVL_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR1_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR1_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR2_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR2_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR3_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR3_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
