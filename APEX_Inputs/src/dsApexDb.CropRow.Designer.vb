Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROPCOMRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCROPCOM As tblCROPCOMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOP() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.TOPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOP' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.TOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBS() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.TBSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBS' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.TBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DMLA() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.DMLAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DMLA' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.DMLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLAI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.DLAIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLAI' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.DLAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLAP1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.DLAP1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLAP1' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.DLAP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLAP2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.DLAP2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLAP2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.DLAP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RLAD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.RLADColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RLAD' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.RLADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RBMD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.RBMDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBMD' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.RBMDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.ALTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.ALTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSI() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.GSIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSI' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.GSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.CAFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAF' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.CAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDW() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.SDWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDW' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.SDWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.HMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HMX' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.HMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RDMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.RDMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RDMX' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.RDMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAC2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.WAC2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAC2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.WAC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.CNYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNY' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.CNYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.CPYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPY' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.CPYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CKY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.CKYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CKY' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.CKYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSYF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.WSYFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSYF' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.WSYFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PST() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.PSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PST' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.PSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COSD() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.COSDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COSD' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.COSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRYG() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.PRYGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRYG' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.PRYGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRYF() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.PRYFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRYF' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.PRYFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WCY() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.WCYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCY' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.WCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BN1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN1' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BN2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BN3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BN3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BN3' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BN3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BP1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP1' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BP2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BP3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BP3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BP3' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BK1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BK1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BK1' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BK1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BK2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BK2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BK2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BK2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BK3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BK3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BK3' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BK3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BW1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW1' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BW2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BW2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BW3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.BW3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BW3' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.BW3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.IDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDC' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.IDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.FRST1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST1' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.FRST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FRST2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblCROPCOM.FRST2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRST2' in table 'tblCROPCOM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCROPCOM.FRST2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
