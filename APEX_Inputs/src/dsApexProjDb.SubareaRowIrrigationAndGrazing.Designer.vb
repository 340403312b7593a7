Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SUBAREARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IFA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IFAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IFA' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.LMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LM' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.LMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IFD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IFDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IFD' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IDRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDR' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDF1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IDF1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDF1' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IDF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDF2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IDF2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDF2' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IDF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDF3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IDF3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDF3' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IDF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDF4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IDF4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDF4' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IDF4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDF5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IDF5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDF5' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IDF5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.BIRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIR' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.BIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.EFIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFI' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.EFIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.VIMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIMX' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.VIMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.ARMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARMN' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.ARMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.ARMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARMX' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.ARMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BFT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.BFTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFT' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.BFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FNP4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.FNP4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNP4' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.FNP4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.FMXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FMX' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.FMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DRT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.DRTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRT' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.DRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FDSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.FDSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FDSF' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.FDSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.PECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEC' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.PECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DALG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.DALGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DALG' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.DALGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLGN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.VLGNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLGN' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.VLGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COWW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.COWWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COWW' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.COWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DDLG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.DDLGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DDLG' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.DDLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOLQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.SOLQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOLQ' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.SOLQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SFLG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.SFLGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFLG' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.SFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FNP2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.FNP2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNP2' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.FNP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FNP5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.FNP5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNP5' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.FNP5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_1' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_2' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_3' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_4' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_5' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_6' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_7' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_8' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_9' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY_10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NY_10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NY_10' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XTP_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.XTP_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XTP_1' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.XTP_1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
