Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMORow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWINDMO As tblWINDMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR4_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR4_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR4_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR4_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR5_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR5_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR5_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR5_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR6_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR6_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR6_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR6_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR7_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR7_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR7_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR7_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR7_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR7_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR7_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR7_03Column) = value
            End Set
        End Property
        
    End Class
    
End Class
