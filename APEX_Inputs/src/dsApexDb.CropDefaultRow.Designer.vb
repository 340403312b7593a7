Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROPCOM_DefaultRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCROPCOM_Default As tblCROPCOM_DefaultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RLAD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.RLADColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RLAD' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.RLADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBMD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.RBMDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBMD' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.RBMDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.ALTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.ALTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.GSIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSI' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.GSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.CAFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAF' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.CAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDW() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.SDWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDW' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.SDWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.HMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMX' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.HMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RDMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.RDMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RDMX' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.RDMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAC2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.WAC2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAC2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.WAC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.CNYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNY' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.CNYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.CPYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPY' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.CPYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CKY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.CKYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CKY' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.CKYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSYF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.WSYFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSYF' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.WSYFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PST() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.PSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PST' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.PSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COSD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.COSDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COSD' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.COSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRYG() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.PRYGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRYG' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.PRYGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRYF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.PRYFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRYF' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.PRYFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WCY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.WCYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCY' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.WCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BN1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN1' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BN2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BN3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN3' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BN3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BP1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP1' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BP2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BP3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP3' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BK1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BK1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BK1' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BK1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BK2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BK2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BK2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BK2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BK3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BK3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BK3' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BK3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BW1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW1' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BW2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BW2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.BW3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW3' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.BW3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.IDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDC' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.IDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.FRST1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST1' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.FRST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.FRST2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.FRST2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAVP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.WAVPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAVP' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.WAVPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPTH() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.VPTHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPTH' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.VPTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPD2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.VPD2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPD2' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.VPD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RWPC1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM_Default.RWPC1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RWPC1' in table 'tblCROPCOM_Default' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM_Default.RWPC1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
