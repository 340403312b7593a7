Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR10_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR10_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR10_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR10_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR11_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR11_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR11_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR11_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_08' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_09' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_10' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_11' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR12_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR12_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR12_12' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR12_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_01' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_02' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_03' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_04' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_05' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_06' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIR13_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWINDMO.DIR13_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIR13_07' in table 'tblWINDMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWINDMO.DIR13_07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
