Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR3_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR3_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR3_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR3_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR4_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR4_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR5_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR5_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
