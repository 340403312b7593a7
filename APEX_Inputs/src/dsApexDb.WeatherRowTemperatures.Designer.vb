Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MO_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUAV_12Null() As Boolean
            Return Me.IsNull(Me.tabletblWPM1MO_Default.UAV_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUAV_12Null()
            Me(Me.tabletblWPM1MO_Default.UAV_12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblWPM1MORow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWPM1MO As tblWPM1MODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWPM1MO = CType(Me.Table,tblWPM1MODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WID() As Integer
            Get
                Return CType(Me(Me.tabletblWPM1MO.WIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWPM1MO.WIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNAME' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATE' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATION() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.STATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATION' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.STATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.LATColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAT' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.LATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LON() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.LONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LON' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.LONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ELEV() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.ELEVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELEV' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.ELEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMX_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMX_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMX_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMX_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBMN_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBMN_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBMN_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBMN_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_01() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDTMX_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.SDTMX_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDTMX_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.SDTMX_05Column) = value
            End Set
        End Property
        
    End Class
    
End Class
