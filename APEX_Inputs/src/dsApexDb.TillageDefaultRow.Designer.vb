Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTILLCOM_DefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTILLCOM_Default As tblTILLCOM_DefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WDT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.WDTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WDT' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.WDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.SPDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPD' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.SPDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RC1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.RC1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RC1' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.RC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RC2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.RC2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RC2' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.RC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XLB() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.XLBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XLB' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.XLBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FCM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.FCMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCM' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.FCMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VR1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.VR1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VR1' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.VR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VR2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.VR2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VR2' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.VR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFM() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.EFMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFM' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.EFMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RTI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.RTIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTI' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.RTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.EMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMX' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.EMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.RRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.RRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TLD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.TLDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TLD' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.TLDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RHT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.RHTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHT' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.RHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RIN() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.RINColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RIN' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.RINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKH() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.DKHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKH' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.DKHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DKI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.DKIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DKI' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.DKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IHC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.IHCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IHC' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.IHCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HE() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.HEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HE' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.HEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORHI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.ORHIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORHI' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.ORHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.FRCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRCP' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.FRCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPOP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.FPOPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FPOP' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.FPOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COTL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.COTLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COTL' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.COTLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EQP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTILLCOM_Default.EQPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQP' in table 'tblTILLCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTILLCOM_Default.EQPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTILNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.TILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTILNull()
            Me(Me.tabletblTILLCOM_Default.TILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPCDNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.PCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPCDNull()
            Me(Me.tabletblTILLCOM_Default.PCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRICNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.PRICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRICNull()
            Me(Me.tabletblTILLCOM_Default.PRICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXLPNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.XLPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXLPNull()
            Me(Me.tabletblTILLCOM_Default.XLPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHRYNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.HRYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHRYNull()
            Me(Me.tabletblTILLCOM_Default.HRYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHRLNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.HRLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHRLNull()
            Me(Me.tabletblTILLCOM_Default.HRLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPWRNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.PWRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPWRNull()
            Me(Me.tabletblTILLCOM_Default.PWRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWDTNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.WDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWDTNull()
            Me(Me.tabletblTILLCOM_Default.WDTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSPDNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.SPDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSPDNull()
            Me(Me.tabletblTILLCOM_Default.SPDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRC1Null() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.RC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRC1Null()
            Me(Me.tabletblTILLCOM_Default.RC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRC2Null() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.RC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRC2Null()
            Me(Me.tabletblTILLCOM_Default.RC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXLBNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.XLBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXLBNull()
            Me(Me.tabletblTILLCOM_Default.XLBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFCMNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.FCMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFCMNull()
            Me(Me.tabletblTILLCOM_Default.FCMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVR1Null() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.VR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVR1Null()
            Me(Me.tabletblTILLCOM_Default.VR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVR2Null() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.VR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVR2Null()
            Me(Me.tabletblTILLCOM_Default.VR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEFMNull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.EFMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEFMNull()
            Me(Me.tabletblTILLCOM_Default.EFMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRTINull() As Boolean
            Return Me.IsNull(Me.tabletblTILLCOM_Default.RTIColumn)
        End Function
        
    End Class
    
End Class
