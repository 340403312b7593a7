Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR6_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR6_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR7_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR7_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_06' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_07' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_08' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_09' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_10' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_11' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR8_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR8_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR8_12' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR8_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR9_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR9_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR9_01' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR9_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR9_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR9_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR9_02' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR9_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR9_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR9_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR9_03' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR9_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR9_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR9_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR9_04' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR9_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR9_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO_Default.DIR9_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR9_05' in table 'tblWINDMO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO_Default.DIR9_05Column) = value
            End Set
        End Property
        
    End Class
    
End Class
