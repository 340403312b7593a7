Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SUBAREARow
        Inherits Global.System.Data.DataRow
        
        Private tableSUBAREA As SUBAREADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.WSAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSA' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.WSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.CHLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHL' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.CHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.CHDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHD' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.CHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.CHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHS' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.CHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.CHNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHN' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.CHNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SLP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.SLPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLP' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.SLPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPLG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.SPLGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPLG' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.SPLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.UPNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPN' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.UPNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FFPQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.FFPQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FFPQ' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.FFPQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property URBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.URBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URBF' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.URBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCHL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCHLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCHL' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCHD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCHDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCHD' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCBW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCBWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCBW' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCBWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCTW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCTWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCTW' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCHS' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCHN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCHNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCHN' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCHNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCHC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCHCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCHC' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCHCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCHK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RCHKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCHK' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RCHKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFPW() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RFPWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFPW' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RFPWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFPL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RFPLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFPL' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RFPLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSEE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSEEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSEE' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSAE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSAEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSAE' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSAEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSVE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSVEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSVE' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSEP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSEPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSEP' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSAP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSAPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSAP' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSVP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSVPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSVP' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSVPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSV' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSRR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSRRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSRR' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSYS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSYSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSYS' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSYN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSYNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSYN' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSYNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSHC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSHCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSHC' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSHCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSDP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSDPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSDP' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSDPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSBD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.RSBDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSBD' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.RSBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCOF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.PCOFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCOF' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.PCOFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BCOF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.BCOFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BCOF' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.BCOFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BFFL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.BFFLColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFFL' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.BFFLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIRR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.NIRRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIRR' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.NIRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IRR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IRRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRR' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IRI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSUBAREA.IRIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRI' in table 'SUBAREA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBAREA.IRIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
