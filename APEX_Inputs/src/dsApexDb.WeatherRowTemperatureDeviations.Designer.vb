Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMN_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMN_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMN_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMN_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RMO_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RMO_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RMO_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RMO_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RST2_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RST2_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RST2_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RST2_06Column) = value
            End Set
        End Property
        
    End Class
    
End Class
