Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXCONTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.NGNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NGN' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.NGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IGNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGN' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGSD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IGSDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGSD' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IGSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPYR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.LPYRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LPYR' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.LPYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IET' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISCN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ISCNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISCN' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ISCNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITYP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ITYPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITYP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ITYPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISTA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ISTAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISTA' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IHUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IHUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IHUS' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IHUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NVCN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.NVCNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NVCN' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.NVCNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INFL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.INFLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INFL' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.INFLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MASP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.MASPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MASP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.MASPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IERT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IERTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IERT' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IERTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LBP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.LBPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LBP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.LBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUPC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.NUPCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUPC' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.NUPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MNUL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.MNULColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MNUL' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.MNULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LPD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.LPDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LPD' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.LPDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MSCP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.MSCPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.MSCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISLF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ISLFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISLF' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ISLFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.NAQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAQ' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.NAQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IHY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IHYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IHY' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IHYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICO2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ICO2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICO2' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ICO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ISWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISW' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ISWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IGMX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IGMXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGMX' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IGMXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.IDIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDIR' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.IDIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.ISAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISAP' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.ISAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCN0() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.RCN0Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCN0' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.RCN0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.CO20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO20' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.CO20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.CQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CQN' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.CQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSTX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.PSTXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSTX' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.PSTXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.BTAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTA' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.BTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.EXPKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPK' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.EXPKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.QGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QG' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.QGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.QCFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCF' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.QCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHSO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.CHSOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHSO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.CHSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BWD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.BWDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BWD' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.BWDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FCW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.FCWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCW' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.FCWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPSC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.FPSCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FPSC' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.FPSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GWSO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXCONT.GWSOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GWSO' in table 'APEXCONT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXCONT.GWSOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
