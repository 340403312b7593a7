Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RH_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.RH_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RH_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.RH_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UAV_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.UAV_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAV_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.UAV_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFNAMENull() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.FNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFNAMENull()
            Me(Me.tabletblWPM1MO.FNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTATENull() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTATENull()
            Me(Me.tabletblWPM1MO.STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTATIONNull() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.STATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTATIONNull()
            Me(Me.tabletblWPM1MO.STATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLATNull() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.LATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLATNull()
            Me(Me.tabletblWPM1MO.LATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLONNull() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.LONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLONNull()
            Me(Me.tabletblWPM1MO.LONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsELEVNull() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.ELEVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetELEVNull()
            Me(Me.tabletblWPM1MO.ELEVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_01Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_01Null()
            Me(Me.tabletblWPM1MO.OBMX_01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_02Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_02Null()
            Me(Me.tabletblWPM1MO.OBMX_02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_03Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_03Null()
            Me(Me.tabletblWPM1MO.OBMX_03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_04Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_04Null()
            Me(Me.tabletblWPM1MO.OBMX_04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_05Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_05Null()
            Me(Me.tabletblWPM1MO.OBMX_05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_06Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_06Null()
            Me(Me.tabletblWPM1MO.OBMX_06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_07Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_07Null()
            Me(Me.tabletblWPM1MO.OBMX_07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_08Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOBMX_08Null()
            Me(Me.tabletblWPM1MO.OBMX_08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOBMX_09Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO.OBMX_09Column)
        End Function
        
    End Class
    
End Class
