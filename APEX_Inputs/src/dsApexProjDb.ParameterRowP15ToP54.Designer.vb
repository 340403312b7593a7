Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXPARMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPEXPARM As APEXPARMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P15() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P15' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P16() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P16' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P17() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P17' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P18() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P18' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P19() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P19' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P20' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P21' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P22' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P23' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P24' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P25' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P26' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P27() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P27' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P28' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P29() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P29' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P30() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P30' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P31() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P31Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P31' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P32() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P32Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P32' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P33() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P33Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P33' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P34() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P34Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P34' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P35() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P35Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P35' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P36() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P36Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P36' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P37() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P37Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P37' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P38() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P38Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P38' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P39() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P39Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P39' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P40() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P40Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P40' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P41() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P41Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P41' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P42() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P42' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P43() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P43Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P43' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P44() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P44Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P44' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P45() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P45Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P45' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P46() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P46Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P46' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P47() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P47Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P47' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P48() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P48Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P48' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P49() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P49Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P49' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P50() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P50Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P50' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P51() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P51Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P51' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P52() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P52Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P52' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P53() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P53Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P53' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P54() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXPARM.P54Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P54' in table 'APEXPARM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXPARM.P54Column) = value
            End Set
        End Property
        
    End Class
    
End Class
