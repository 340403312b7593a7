Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWINDMO_Default As tblWINDMO_DefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WVL_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.WVL_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WVL_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.WVL_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR1_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR1_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR1_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR1_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR2_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR2_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR2_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR2_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_03Column) = value
            End Set
        End Property
        
    End Class
    
End Class
