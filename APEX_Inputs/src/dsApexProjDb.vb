' Defines strongly typed row classes for two tables of the dsApexProjDb DataSet, exposing each
' column as a Double or Integer property over the untyped DataRow indexer. Each row holds a
' reference to its owning typed table and takes the DataColumn objects from it, so every read and
' write still goes through DataRow's own storage, versioning and change events. Getters cast the
' stored Object to the property type; where a Try surrounds the cast, a DBNull cell becomes a
' StrongTypingException naming the column and table. Callers that may meet empty cells should test
' the matching IsXxxNull function before reading and call SetXxxNull to clear a cell, because
' assigning Nothing to a Double or Integer property stores 0 rather than DBNull. Option Strict Off
' lets the Object-to-number casts compile through the Visual Basic runtime conversion helpers.
Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXHERDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table that owns this row; every accessor below dereferences it to reach its
        ''' DataColumn, so it must be set before any of them runs, and a Nothing value makes each of
        ''' them throw NullReferenceException instead of reading or writing the cell.
        ''' </summary>
        Private tableAPEXHERD As APEXHERDDataTable
        
        ''' <summary>
        ''' Typed access to the DUMP cell as a Double. For example, after DUMP = 2.5 the getter
        ''' returns 2.5 and IsDUMPNull is False; after SetDUMPNull the getter throws
        ''' StrongTypingException instead of returning a default such as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DUMP() As Double
            Get
                ' The Try exists because a cell can hold DBNull, which has no Double form; without
                ' it the caller would get a bare InvalidCastException that names neither column
                ' nor table.
                Try 
                    ' Me(column) returns the stored value as Object; with Option Strict Off, CType
                    ' goes through the runtime conversion helpers, which unbox a stored Double and
                    ' throw InvalidCastException for DBNull.
                    Return CType(Me(Me.tableAPEXHERD.DUMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' real conversion failure stays visible even though the message text is fixed
                    ' and always names DBNull as the cause.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUMP' in table 'APEXHERD' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is boxed and handed to the DataRow indexer, which checks it against
                ' the column's DataType, raises the table's ColumnChanging and ColumnChanged
                ' events, and moves an Unchanged row to Modified.
                Me(Me.tableAPEXHERD.DUMPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to the VURN cell as a Double, following the same pattern as DUMP: reading
        ''' an empty cell throws StrongTypingException, so pair reads with IsVURNNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VURN() As Double
            Get
                Try 
                    ' A DBNull here makes the runtime conversion throw InvalidCastException, which
                    ' the Catch below rewraps.
                    Return CType(Me(Me.tableAPEXHERD.VURNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VURN' in table 'APEXHERD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer keeps the DataRow's original and current versions,
                ' so RejectChanges can still restore the prior VURN value.
                Me(Me.tableAPEXHERD.VURNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to the I1 cell as an Integer. For example, I1 = 7 stores a boxed 7 and the
        ''' getter returns 7; an empty cell throws StrongTypingException rather than yielding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I1() As Integer
            Get
                Try 
                    ' The cast converts the boxed cell value to Integer through the runtime
                    ' helpers; DBNull is the case that throws and is caught below.
                    Return CType(Me(Me.tableAPEXHERD.I1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated; any other exception from the
                    ' indexer, such as one raised for a deleted row, passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I1' in table 'APEXHERD' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value the column's type cannot accept is refused by the DataRow indexer, which
                ' throws before the cell changes.
                Me(Me.tableAPEXHERD.I1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer access to the I2 cell, with the same DBNull-to-StrongTypingException
        ''' translation as I1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I2() As Integer
            Get
                Try 
                    ' Reads the current version of the I2 cell and converts it to Integer.
                    Return CType(Me(Me.tableAPEXHERD.I2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I2' in table 'APEXHERD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here cannot store DBNull, because an Integer parameter has no null
                ' value; SetI2Null is the way to empty the cell.
                Me(Me.tableAPEXHERD.I2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer access to the I3 cell; an empty cell makes the getter throw, so check
        ''' IsI3Null first when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I3() As Integer
            Get
                Try 
                    ' The cast succeeds for a stored integer and fails with InvalidCastException
                    ' for DBNull.
                    Return CType(Me(Me.tableAPEXHERD.I3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I3' in table 'APEXHERD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Integer, firing the table's column-change events for I3.
                Me(Me.tableAPEXHERD.I3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer access to the I4 cell, last of the four Integer properties sharing this
        ''' pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I4() As Integer
            Get
                Try 
                    ' DBNull in I4 leads to the Catch below; any stored integer is returned as is.
                    Return CType(Me(Me.tableAPEXHERD.I4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I4' in table 'APEXHERD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero, which IsI4Null reports as not null, unlike
                ' SetI4Null.
                Me(Me.tableAPEXHERD.I4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the IDON cell holds DBNull, through DataRow.IsNull on the cached
        ''' column object rather than a lookup by column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDONNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.IDONColumn)
        End Function
        
        ''' <summary>
        ''' Empties the IDON cell; Convert.DBNull is the same value as DBNull.Value, and a column
        ''' that does not allow nulls makes the DataRow throw NoNullAllowedException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDONNull()
            Me(Me.tableAPEXHERD.IDONColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the OWNER cell for DBNull, so callers can tell an empty cell apart from one
        ''' holding a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOWNERNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.OWNERColumn)
        End Function
        
        ''' <summary>
        ''' Clears the OWNER cell to DBNull, raising the usual column-change events and marking an
        ''' Unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOWNERNull()
            Me(Me.tableAPEXHERD.OWNERColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the ID_OWHD cell for DBNull through the cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_OWHDNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.ID_OWHDColumn)
        End Function
        
        ''' <summary>
        ''' Sets the ID_OWHD cell to DBNull; afterwards IsID_OWHDNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_OWHDNull()
            Me(Me.tableAPEXHERD.ID_OWHDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests whether the NCOW cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNCOWNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.NCOWColumn)
        End Function
        
        ''' <summary>
        ''' Empties the NCOW cell by storing DBNull, subject to the column allowing nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNCOWNull()
            Me(Me.tableAPEXHERD.NCOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests whether the IDMU cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDMUNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.IDMUColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the IDMU cell; IsIDMUNull then returns True until a value is written
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDMUNull()
            Me(Me.tableAPEXHERD.IDMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests whether the FFED cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFFEDNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.FFEDColumn)
        End Function
        
        ''' <summary>
        ''' Clears the FFED cell to DBNull through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFFEDNull()
            Me(Me.tableAPEXHERD.FFEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests whether the GZRT cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGZRTNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.GZRTColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the GZRT cell, firing the table's column-change events like any other
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGZRTNull()
            Me(Me.tableAPEXHERD.GZRTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the DUMP getter: when this returns True, reading DUMP throws
        ''' StrongTypingException, so a safe read is If Not row.IsDUMPNull() Then v = row.DUMP.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDUMPNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.DUMPColumn)
        End Function
        
        ''' <summary>
        ''' The only member here that can empty DUMP, since assigning Nothing to the Double property
        ''' stores 0.0; the change can be undone with RejectChanges like any other edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDUMPNull()
            Me(Me.tableAPEXHERD.DUMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when the VURN getter would throw StrongTypingException for a DBNull
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVURNNull() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.VURNColumn)
        End Function
        
        ''' <summary>
        ''' Empties the VURN cell; a later VURN = 1.0 makes IsVURNNull False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVURNNull()
            Me(Me.tableAPEXHERD.VURNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the I1 getter: True means reading I1 would throw rather than return a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsI1Null() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.I1Column)
        End Function
        
        ''' <summary>
        ''' Sets I1 to DBNull, the only way through these members to leave the Integer cell empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetI1Null()
            Me(Me.tableAPEXHERD.I1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the I2 getter, testing the cell's current value for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsI2Null() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.I2Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the I2 cell; reading I2 afterwards throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetI2Null()
            Me(Me.tableAPEXHERD.I2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the I3 getter; False means the cell holds an integer the getter can return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsI3Null() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.I3Column)
        End Function
        
        ''' <summary>
        ''' Clears I3 to DBNull, raising column-change events and updating the row state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetI3Null()
            Me(Me.tableAPEXHERD.I3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the I4 getter: True when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsI4Null() As Boolean
            Return Me.IsNull(Me.tableAPEXHERD.I4Column)
        End Function
        
        ''' <summary>
        ''' Empties the I4 cell; unlike I4 = 0, this makes IsI4Null return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetI4Null()
            Me(Me.tableAPEXHERD.I4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class APEXSOIL_LAYERRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row constructor, reached through the table's row-building machinery: DataRowBuilder has
        ''' no public constructor and is supplied by the DataTable when it creates a row, so code
        ''' outside the assembly cannot build these rows directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table and allocates its
            ' storage, so Me.Table is usable on the next line.
            MyBase.New(rb)
            ' Caches the owning table as its typed class so each property reaches its DataColumn
            ' directly; the cast throws InvalidCastException if the builder belongs to a table of
            ' another type.
            Me.tableAPEXSOIL_LAYER = CType(Me.Table,APEXSOIL_LAYERDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed Integer access to the SLID cell. Unlike the other properties, the getter has no
        ''' Try, so a DBNull cell surfaces as a bare InvalidCastException from the cast rather than
        ''' a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SLID() As Integer
            Get
                ' Converts the boxed cell value to Integer through the runtime helpers; a stored
                ' 12 reads back as 12.
                Return CType(Me(Me.tableAPEXSOIL_LAYER.SLIDColumn),Integer)
            End Get
            Set
                ' Writing SLID goes through the DataRow indexer, which enforces the column's type
                ' and any constraints the table defines on it.
                Me(Me.tableAPEXSOIL_LAYER.SLIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer access to the SID cell, translating a DBNull read into
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SID() As Integer
            Get
                Try 
                    ' Reads the current SID value and converts it to Integer; DBNull throws
                    ' InvalidCastException, caught below.
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SID' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Integer and marks an Unchanged row as Modified.
                Me(Me.tableAPEXSOIL_LAYER.SIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer access to the LAYER cell with the same DBNull handling as SID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAYER() As Integer
            Get
                Try 
                    ' A stored integer such as 3 reads back as 3; DBNull goes to the Catch.
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.LAYERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAYER' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, keeping the previous LAYER value as the original
                ' version until AcceptChanges.
                Me(Me.tableAPEXSOIL_LAYER.LAYERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the Z cell; reading an empty cell throws StrongTypingException
        ''' naming Z.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Z() As Double
            Get
                Try 
                    ' Converts the boxed value to Double; a stored 0.15 reads back as 0.15.
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.ZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Double in Z.
                Me(Me.tableAPEXSOIL_LAYER.ZColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the BD cell, using the same Try/Catch translation as Z.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BD() As Double
            Get
                Try 
                    ' DBNull in BD raises InvalidCastException here, rewrapped below with the
                    ' column name.
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.BDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BD' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.BDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the UW cell; the getter throws on DBNull instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UW() As Double
            Get
                Try 
                    ' The runtime conversion unboxes a stored Double and rejects DBNull.
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.UWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UW' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.UWColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the FC cell, translating a DBNull read into
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.FCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing FC raises the table's ColumnChanging and ColumnChanged events before and
                ' after the value is stored.
                Me(Me.tableAPEXSOIL_LAYER.FCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the SAN cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.SANColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the SIL cell; same read and write path as SAN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SILColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIL' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.SILColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the WN cell; an empty cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WN' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the PH cell. For example, PH = 6.5 stores 6.5, and a later read
        ''' returns 6.5 until the cell is changed again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.PHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PH' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.PHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the SMB cell, wrapping the cast failure for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SMBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMB' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.SMBColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the WOC cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WOC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.WOCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WOC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.WOCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the CAC cell; reads of an empty cell throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CACColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CACColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the CEC cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CEC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CECColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEC' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CECColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the ROK cell, with the shared DBNull translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.ROKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROK' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.ROKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the CNDS cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNDS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.CNDSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNDS' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.CNDSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the SSF cell; the stored value is unboxed on each read, so
        ''' nothing is cached in the row object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.SSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSF' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.SSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the RSD cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.RSDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RSD' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.RSDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the BDD cell, separate from the BD column even though the names
        ''' are alike.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BDD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.BDDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BDD' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSOIL_LAYER.BDDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Double access to the PSP cell, the last column property of this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSP() As Double
            Get
                Try 
                    ' DBNull in PSP makes this cast throw, and the Catch below reports it with the
                    ' table name APEXSOIL_LAYER.
                    Return CType(Me(Me.tableAPEXSOIL_LAYER.PSPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSP' in table 'APEXSOIL_LAYER' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Double in PSP through the DataRow indexer, which applies the
                ' column's type check and raises the change events.
                Me(Me.tableAPEXSOIL_LAYER.PSPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
