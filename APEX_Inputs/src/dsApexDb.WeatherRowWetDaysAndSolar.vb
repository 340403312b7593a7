' Gives the tblWPM1MO row class typed Double read and write access to thirty-eight of its columns:
' PRW2_09 to PRW2_12, DAYP_01 to DAYP_12, WI_01 to WI_12 and OBSL_01 to OBSL_10. Each getter
' fetches the boxed cell through the DataRow indexer, using a column object exposed by
' tabletblWPM1MO, and converts it to Double. A cell that fails that conversion, DBNull above all,
' surfaces as a StrongTypingException that wraps the original InvalidCastException. Each setter
' writes the Double back through the same indexer, so DataRow's own rules for row state, edit
' buffering and change events apply. No property keeps state of its own; the row's cells are the
' only store, and each property touches only its own cell.
Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode lets a Just My Code debugger step over this accessor, and
        ''' GeneratedCode marks it as tool output; every property here carries the same pair. The
        ''' getter has no fallback path, so a cell holding 12.5 returns 12.5, but an empty cell ends
        ''' in the exception below rather than in 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_09() As Double
            Get
                ' The Try covers only the read and the conversion, and the Catch takes only
                ' InvalidCastException. Other DataRow errors, such as the one raised for reading a
                ' deleted row, pass through unchanged.
                Try 
                    ' CType from Object runs a conversion at run time, so a cell boxed as an
                    ' Integer 7 comes back as 7.0, while DBNull.Value throws InvalidCastException.
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes InnerException, so its own message and stack
                    ' trace stay available. The outer message names both the column and the table,
                    ' which ties a failure to one cell among many look-alike columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer leaves validation to DataRow: the column's
                ' DataType decides how the boxed Double is stored, and the table's ColumnChanging
                ' and ColumnChanged events fire. The setter cannot clear a cell, because a Double
                ' cannot hold DBNull; clearing needs DBNull.Value written through the indexer.
                Me(Me.tabletblWPM1MO.PRW2_09Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column reference and the message text in each property are written separately but
        ''' must name the same column, so a change to one needs the same change to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_10() As Double
            Get
                ' A getter only reads, so a thrown StrongTypingException leaves RowState and every
                ' cell as they were.
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' Callers that may meet an empty cell can test it first with the row's IsNull
                    ' on PRW2_10Column, rather than using this exception for control flow.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing 4.25 to an Unchanged row moves its RowState to Modified. Inside
                ' BeginEdit, the value is held as the Proposed version until EndEdit commits it or
                ' CancelEdit drops it.
                Me(Me.tabletblWPM1MO.PRW2_10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The indexer returns the Default row version. That is Current for a committed row and
        ''' Proposed while an edit is open, so a read made during BeginEdit sees the value just set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_11() As Double
            Get
                Try 
                    ' The conversion here is explicit, so Option Strict Off at the top does not
                    ' change what this line does; that option only governs implicit conversions.
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not compare the old and new values; the assignment is passed to
                ' DataRow even when the cell already holds the same number.
                Me(Me.tabletblWPM1MO.PRW2_11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is chosen by a fixed reference, not computed from the numeric suffix. Code
        ''' that wants to walk PRW2_09 to PRW2_12 has to call each property by name or go through
        ''' the table's columns itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRW2_12() As Double
            Get
                Try 
                    ' A cell that already holds Double.NaN converts without error and is returned
                    ' as NaN; only cells that fail conversion reach the Catch.
                    Return CType(Me(Me.tabletblWPM1MO.PRW2_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRW2_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is passed as a boxed Double. If the column's DataType differs, DataRow
                ' attempts its own conversion and raises an ArgumentException when storage fails,
                ' and this setter does not catch that exception.
                Me(Me.tabletblWPM1MO.PRW2_12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DAYP_01 through DAYP_12 form a run of twelve Double properties that differ only in the
        ''' column they bind and the name in their message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_01() As Double
            Get
                ' On a row created with NewRow but not yet given a value, a cell with no column
                ' default holds DBNull, so reading DAYP_01 before assigning it throws.
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' DataException also catches this case.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a plain Double. A caller holding a nullable value must branch:
                ' assign the Double when one is present, or write DBNull.Value through the indexer
                ' when it is absent.
                Me(Me.tabletblWPM1MO.DAYP_01Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' After RejectChanges, this getter returns the value from the last AcceptChanges, because
        ''' it reads whichever version DataRow currently treats as Default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The previous value survives the write. Until AcceptChanges, DataRow keeps it as
                ' the Original version, which can be read through the indexer overload that takes
                ' a DataRowVersion; this property does not use that overload.
                Me(Me.tabletblWPM1MO.DAYP_02Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Visual Basic conversion maps a Boolean True to -1, so a cell holding True would read
        ''' as -1.0 rather than 1.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_03Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A handler on the table's ColumnChanging event sees the new value before it is stored and
        ''' can reject it by throwing. That exception passes straight out of this setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_04Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A cell boxed as a Decimal converts to the nearest Double; for example, 1.1D reads back
        ''' as the Double closest to 1.1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_05Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow supports concurrent reads but not concurrent writes, so threads that set these
        ''' properties on shared rows have to be serialised by their callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing to a row in the Deleted state makes the indexer throw
                ' DeletedRowInaccessibleException, and the setter lets it propagate.
                Me(Me.tabletblWPM1MO.DAYP_06Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Values round-trip as Double: writing 0.1 and reading it back returns the same Double,
        ''' and neither accessor adds any rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_07Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Neither accessor checks ranges, so a value such as -5 is stored as given. Any range rule
        ''' has to come from the table, from event handlers or from calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_08Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the getter returns no sentinel value, a sum over DAYP_01 to DAYP_12 stops with
        ''' an exception at the first DBNull cell rather than treating that cell as zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_09Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calling AcceptChanges after a write makes the written value the Original as well.
        ''' RowState then returns to Unchanged, and a later RejectChanges no longer restores the
        ''' earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Edits made through data binding on a DataRowView write to the DataRow directly, not
        ''' through this typed setter, so logic placed here does not run for bound edits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Closes the DAYP run: the property names, column references and messages agree for all
        ''' twelve, from DAYP_01Column to DAYP_12Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAYP_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.DAYP_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAYP_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.DAYP_12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WI_01 to WI_12 repeat the same getter and setter shape with their own columns. The
        ''' behaviour already described for DBNull, conversion and row state holds unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_01() As Double
            Get
                Try 
                    ' A cell holding Double.PositiveInfinity converts successfully and is returned
                    ' as infinity, with no exception.
                    Return CType(Me(Me.tabletblWPM1MO.WI_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Outside BeginEdit, DataRow checks constraints as part of this assignment when
                ' EnforceConstraints is on. A constraint failure therefore surfaces at this call,
                ' not at a later commit.
                Me(Me.tabletblWPM1MO.WI_01Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each read goes through the indexer again and nothing is cached, so a value written
        ''' through the plain DataRow indexer is seen on the next read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_02Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column object must belong to this row's table. The indexer throws ArgumentException
        ''' for a column from another table, and that exception is not turned into a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_03Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each WI value is its own named property, so code that needs all twelve reads WI_01 to
        ''' WI_12 one by one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_04Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calling the setter with 0 stores 0.0. That is a real value, distinct from an empty cell,
        ''' so IsNull on the column then returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_05Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A successful read costs one indexer lookup and one conversion; the Try block adds work
        ''' only when the conversion throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_06Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For an empty WI_07 cell, the caller receives a StrongTypingException whose message says
        ''' that column 'WI_07' in table 'tblWPM1MO' is DBNull, with the InvalidCastException as its
        ''' InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_07Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ColumnChanged fires after the value is stored, so a handler there can read the new value
        ''' back through this getter. A handler that itself writes WI_08 re-enters this setter and
        ''' raises the event again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_08Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataSet.Merge can replace this cell. The getter then returns the merged value, and code
        ''' that read the cell earlier gets no notice of the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_09Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column were marked ReadOnly, DataRow would raise ReadOnlyException from this
        ''' assignment, and the setter would not intercept it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer argument such as 3 widens to 3.0 at the call site, so callers can pass whole
        ''' numbers without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_11() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_11' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ends the WI run. This block mirrors WI_01 apart from its column and message, so any
        ''' change to the pattern has to be repeated in all twelve.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WI_12() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.WI_12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WI_12' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.WI_12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OBSL_01 through OBSL_10 are ten more properties of the same shape; this run ends at 10,
        ''' unlike the twelve-member DAYP and WI runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_01() As Double
            Get
                Try 
                    ' A cell boxed as a Long 100 returns 100.0. Larger Long values lose precision
                    ' beyond 2^53: 9007199254740993 reads back as 9007199254740992.
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_01Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_01' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing to a row whose RowState is Added leaves it Added; only an Unchanged row
                ' moves to Modified on a write.
                Me(Me.tabletblWPM1MO.OBSL_01Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Once the row has been removed from its table with Remove, it has no data versions, and
        ''' the read fails with RowNotInTableException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_02() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_02Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_02' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_02Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Explicit On, every local name in these bodies must be declared, including
        ''' the exception variable e, so a misspelt local fails to compile instead of creating a new
        ''' variable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_03() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_03Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_03' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_03Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The new exception's stack trace starts in this getter; the point where the conversion
        ''' failed is kept only on the inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_04() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_04Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_04' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_04Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In a loop over the rows of tblWPM1MO, one DBNull in OBSL_05 stops the loop at that row
        ''' unless each read is checked first or wrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_05() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_05Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_05' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_06() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_06Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_06' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_06Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if OBSL_07 holds 1.0, writing 2.5 and then reading gives 2.5. After
        ''' RejectChanges, the next read gives 1.0 again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_07() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_07Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_07' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_07Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' After any OBSL setter writes to an Unchanged row, the row is Modified, so GetChanges on
        ''' the DataSet includes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_08() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_08' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_08Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A failed read does not set RowError or HasErrors on the row; the StrongTypingException
        ''' goes only to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_09() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_09Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_09' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWPM1MO.OBSL_09Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Final property here. Like the others, it reads and writes only its own cell, so the
        ''' order in which OBSL_01 to OBSL_10 are set does not affect their stored values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSL_10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWPM1MO.OBSL_10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBSL_10' in table 'tblWPM1MO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write is passed on at once and nothing is deferred, so the table's change
                ' events for OBSL_10 fire inside this call.
                Me(Me.tabletblWPM1MO.OBSL_10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
