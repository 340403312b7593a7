Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFERTCOM_DefaultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFNNull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFNNull()
            Me(Me.tabletblFERTCOM_Default.FNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFPNull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFPNull()
            Me(Me.tabletblFERTCOM_Default.FPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFKNull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFKNull()
            Me(Me.tabletblFERTCOM_Default.FKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFNONull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFNONull()
            Me(Me.tabletblFERTCOM_Default.FNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFPONull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFPONull()
            Me(Me.tabletblFERTCOM_Default.FPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFNH3Null() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FNH3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFNH3Null()
            Me(Me.tabletblFERTCOM_Default.FNH3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFOCNull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFOCNull()
            Me(Me.tabletblFERTCOM_Default.FOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFSLTNull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FSLTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFSLTNull()
            Me(Me.tabletblFERTCOM_Default.FSLTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFCSTNull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FCSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFCSTNull()
            Me(Me.tabletblFERTCOM_Default.FCSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFERTNAMENull() As Boolean
            Return Me.IsNull(Me.tabletblFERTCOM_Default.FERTNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFERTNAMENull()
            Me(Me.tabletblFERTCOM_Default.FERTNAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTILLCOMRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTILLCOM As tblTILLCOMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTILLCOM = CType(Me.Table,tblTILLCOMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TNUM() As Integer
            Get
                Return CType(Me(Me.tabletblTILLCOM.TNUMColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTILLCOM.TNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.TILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIL' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.TILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCD() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.PCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCD' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.PCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.PRICColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIC' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.PRICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XLP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.XLPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XLP' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.XLPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HRY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.HRYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRY' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.HRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HRL() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.HRLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRL' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.HRLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PWR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.PWRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PWR' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.PWRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WDT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.WDTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WDT' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.WDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.SPDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPD' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.SPDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RC1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.RC1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RC1' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.RC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RC2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.RC2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RC2' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.RC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XLB() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.XLBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XLB' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.XLBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FCM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.FCMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCM' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.FCMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VR1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.VR1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VR1' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.VR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VR2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.VR2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VR2' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.VR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.EFMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFM' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.EFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.RTIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTI' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.RTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.EMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMX' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.EMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.RRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.RRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TLD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.TLDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TLD' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.TLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RHT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.RHTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHT' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.RHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RIN() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.RINColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RIN' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.RINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKH() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.DKHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKH' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.DKHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.DKIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKI' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.DKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IHC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.IHCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IHC' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.IHCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HE() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.HEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HE' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.HEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORHI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.ORHIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORHI' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.ORHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.FRCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRCP' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.FRCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPOP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM.FPOPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FPOP' in table 'tblTILLCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM.FPOPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
