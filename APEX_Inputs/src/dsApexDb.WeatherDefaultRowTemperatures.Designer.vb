Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTILLCOM_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRTINull()
            Me(Me.tabletblTILLCOM_Default.RTIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMXNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.EMXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMXNull()
            Me(Me.tabletblTILLCOM_Default.EMXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRRNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.RRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRRNull()
            Me(Me.tabletblTILLCOM_Default.RRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTLDNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.TLDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTLDNull()
            Me(Me.tabletblTILLCOM_Default.TLDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRHTNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.RHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRHTNull()
            Me(Me.tabletblTILLCOM_Default.RHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRINNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.RINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRINNull()
            Me(Me.tabletblTILLCOM_Default.RINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDKHNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.DKHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDKHNull()
            Me(Me.tabletblTILLCOM_Default.DKHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDKINull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.DKIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDKINull()
            Me(Me.tabletblTILLCOM_Default.DKIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIHCNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.IHCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIHCNull()
            Me(Me.tabletblTILLCOM_Default.IHCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHENull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.HEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHENull()
            Me(Me.tabletblTILLCOM_Default.HEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsORHINull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.ORHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetORHINull()
            Me(Me.tabletblTILLCOM_Default.ORHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFRCPNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.FRCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFRCPNull()
            Me(Me.tabletblTILLCOM_Default.FRCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFPOPNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.FPOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFPOPNull()
            Me(Me.tabletblTILLCOM_Default.FPOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOTLNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.COTLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOTLNull()
            Me(Me.tabletblTILLCOM_Default.COTLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEQPNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.EQPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEQPNull()
            Me(Me.tabletblTILLCOM_Default.EQPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblWPM1MO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWPM1MO_Default As tblWPM1MO_DefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWPM1MO_Default = CType(Me.Table,tblWPM1MO_DefaultDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WID() As Integer
            Get
                Return CType(Me(Me.tabletblWPM1MO_Default.WIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.WIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATE' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATION() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.STATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATION' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.STATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.LATColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAT' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.LATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LON() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.LONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LON' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.LONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ELEV() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.ELEVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELEV' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.ELEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_08' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_09' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_10' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_11' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMX_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_12' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMX_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_01' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_02' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_03' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_04' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_05' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_06' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO_Default.OBMN_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_07' in table 'tblWPM1MO_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO_Default.OBMN_07Column) = value
            End Set
        End Property
        
    End Class
    
End Class
