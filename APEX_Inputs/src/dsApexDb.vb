' Two strongly typed tables nested in the dsApexDb DataSet, each declaring the same thirteen
' column fields: text columns such as Parameter, Description, Units and DataType, plus Double
' columns such as Min, Max, Line, ColMin and ColMax. Column references are cached in private
' fields. InitClass fills them when a table is first built, and InitVars looks them up again by
' name after Clone or deserialization, where the base class supplies the columns. The Add methods
' fill a row's values by column position and append it, while the row event overrides call the
' base handler and then raise a matching typed event. GetTypedTableSchema gives XML serialization
' a schema type and adds the DataSet schema to the set unless the same bytes are already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices

Imports System.IO
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geodatabase
Imports System.Collections
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports ESRI.ArcGIS.DataSourcesGDB

Partial Public Class dsApexDb
    Inherits DataSet
    
    Partial Public Class tblAPEXCONT_DefDataTable
        Inherits TypedTableBase(Of tblAPEXCONT_DefRow)
        
        ''' <summary>
        ''' Cached column references, one per column. InitClass sets them when the columns are
        ''' created, and InitVars sets them again after Clone or deserialization. Typed code reads
        ''' these fields instead of looking columns up by name each time.
        ''' </summary>
        Private columnParameter As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnUnits As DataColumn
        
        Private columnDataType As DataColumn
        
        Private columnMin As DataColumn
        
        Private columnMax As DataColumn
        
        Private columnDefault As DataColumn
        
        Private columnRequired As DataColumn
        
        Private columnLine As DataColumn
        
        Private columnColMin As DataColumn
        
        Private columnColMax As DataColumn
        
        Private columnDec As DataColumn
        
        Private columnDef As DataColumn
        
        ''' <summary>
        ''' Typed row events. The On* overrides below raise them only after the base DataTable
        ''' handlers have run, so handlers get the row already cast to tblAPEXCONT_DefRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXCONT_DefRowChanging As tblAPEXCONT_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXCONT_DefRowChanged As tblAPEXCONT_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXCONT_DefRowDeleting As tblAPEXCONT_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXCONT_DefRowDeleted As tblAPEXCONT_DefRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that was usually made by NewtblAPEXCONT_DefRow. DataRowCollection.Add
        ''' throws if the row already belongs to a table, and it raises the Changing and Changed
        ''' events with an Add action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblAPEXCONT_DefRow(ByVal row As tblAPEXCONT_DefRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblAPEXCONT_DefRow( _
                    ByVal Parameter As String,  _
                    ByVal Description As String,  _
                    ByVal Units As String,  _
                    ByVal DataType As String,  _
                    ByVal Min As Double,  _
                    ByVal Max As Double,  _
                    ByVal _Default As String,  _
                    ByVal Required As String,  _
                    ByVal Line As Double,  _
                    ByVal ColMin As Double,  _
                    ByVal ColMax As Double,  _
                    ByVal Dec As String,  _
                    ByVal Def As String) As tblAPEXCONT_DefRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' succeeds.
            Dim rowtblAPEXCONT_DefRow As tblAPEXCONT_DefRow = CType(Me.NewRow,tblAPEXCONT_DefRow)
            Dim columnValuesArray() As Object = New Object() {Parameter, Description, Units, DataType, Min, Max, _Default, Required, Line, ColMin, ColMax, Dec, Def}
            ' ItemArray writes the values by index. An array longer than the column count throws,
            ' and any column left without a value keeps its default.
            rowtblAPEXCONT_DefRow.ItemArray = columnValuesArray
            ' The row is attached only here. Until this point it is detached, and no table events
            ' have been raised for it.
            Me.Rows.Add(rowtblAPEXCONT_DefRow)
            Return rowtblAPEXCONT_DefRow
        End Function
        
        ''' <summary>
        ''' The base Clone rebuilds the column set of the new instance, so column fields cached by
        ''' that instance's constructor may not refer to the clone's columns. InitVars binds them
        ''' again by name. Without it, the column fields on the clone would not match its columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As tblAPEXCONT_DefDataTable = CType(MyBase.Clone,tblAPEXCONT_DefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy logic calls this, so copies come back as this typed class rather
        ''' than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblAPEXCONT_DefDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the current column set. The string indexer returns
        ''' Nothing for a name that is absent, so every name here must match one used in InitClass,
        ''' or the field stays Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDataType = MyBase.Columns("DataType")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnDefault = MyBase.Columns("Default")
            Me.columnRequired = MyBase.Columns("Required")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnColMin = MyBase.Columns("ColMin")
            Me.columnColMax = MyBase.Columns("ColMax")
            Me.columnDec = MyBase.Columns("Dec")
            Me.columnDef = MyBase.Columns("Def")
        End Sub
        
        ''' <summary>
        ''' Creates the thirteen columns in a fixed order. That order is the position order that the
        ''' ItemArray in AddtblAPEXCONT_DefRow relies on. String and Double types are set per
        ''' column, with no default value expression.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnParameter = New DataColumn("Parameter", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnits = New DataColumn("Units", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnDataType = New DataColumn("DataType", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDataType)
            Me.columnMin = New DataColumn("Min", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMin)
            Me.columnMax = New DataColumn("Max", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMax)
            Me.columnDefault = New DataColumn("Default", GetType(String), Nothing, MappingType.Element)
            ' Extended properties stored with the Default column record the property and field
            ' names that this class uses for it.
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DefaultColumn")
            Me.columnDefault.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDefault")
            Me.columnDefault.ExtendedProperties.Add("Generator_UserColumnName", "Default")
            MyBase.Columns.Add(Me.columnDefault)
            Me.columnRequired = New DataColumn("Required", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRequired)
            Me.columnLine = New DataColumn("Line", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnColMin = New DataColumn("ColMin", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnColMin)
            Me.columnColMax = New DataColumn("ColMax", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnColMax)
            Me.columnDec = New DataColumn("Dec", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDec)
            Me.columnDef = New DataColumn("Def", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDef)
            ' MaxLength applies to the string columns. Storing a longer string in one of them
            ' throws. The Double columns get no length limit here.
            Me.columnParameter.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnUnits.MaxLength = 255
            Me.columnDataType.MaxLength = 255
            Me.columnDefault.MaxLength = 255
            Me.columnRequired.MaxLength = 255
            Me.columnDec.MaxLength = 255
            ' Def allows much longer text than the 255-character limit of the other string
            ' columns.
            Me.columnDef.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that already has this table's schema. It does not join the
        ''' table until it is passed to AddtblAPEXCONT_DefRow or Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblAPEXCONT_DefRow() As tblAPEXCONT_DefRow
            Return CType(Me.NewRow,tblAPEXCONT_DefRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this hook, so every row this table creates is a tblAPEXCONT_DefRow. The
        ''' casts in the event overrides and the Add methods depend on that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblAPEXCONT_DefRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(tblAPEXCONT_DefRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so the untyped RowChanged handlers fire before the typed
        ''' event. e.Action carries what happened, such as Add, Change or Commit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblAPEXCONT_DefRowChanged(Me, New tblAPEXCONT_DefRowChangeEvent(CType(e.Row,tblAPEXCONT_DefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied. The base handlers again run before the typed
        ''' handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblAPEXCONT_DefRowChanging(Me, New tblAPEXCONT_DefRowChangeEvent(CType(e.Row,tblAPEXCONT_DefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so handlers that read its current
        ''' values get an exception. Only the original version of the row can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblAPEXCONT_DefRowDeleted(Me, New tblAPEXCONT_DefRowChangeEvent(CType(e.Row,tblAPEXCONT_DefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row can still be read, before it is marked deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblAPEXCONT_DefRowDeleting(Me, New tblAPEXCONT_DefRowChangeEvent(CType(e.Row,tblAPEXCONT_DefRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike DataRow.Delete, it
        ''' leaves no Deleted row behind to be sent as a deletion later.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblAPEXCONT_DefRow(ByVal row As tblAPEXCONT_DefRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. The type holds any number of XML Schema
        ''' elements followed by one diffgram element, plus fixed namespace and tableTypeName
        ''' attributes. As a side effect it also makes sure the DataSet schema is in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As dsApexDb = New dsApexDb()
            ' Allows zero or more elements from the XML Schema namespace. Lax processing validates
            ' them only where a matching declaration is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one diffgram element. MaxOccurs keeps its default of one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let a reader of the schema tell which DataSet namespace
            ' and which table type this complex type stands for.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblAPEXCONT_DefDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the DataSet's target namespace, each one is
            ' serialized and compared byte by byte with this schema, so the same schema is not
            ' added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema. Truncating it first keeps bytes
                        ' from an earlier schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates whose sizes
                        ' differ.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte on each test. The loop stops at the
                            ' end of s1 or after the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The loop consumed all of s1, so the candidate is treated as the same
                            ' schema and the type is returned without adding dsSchema. For
                            ' example, two 4,000-byte outputs with identical bytes leave
                            ' s1.Position at 4,000, which equals its Length.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching schema was found, or none existed for the namespace, so the DataSet
            ' schema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAPEXSITE_DefDataTable
        Inherits TypedTableBase(Of tblAPEXSITE_DefRow)
        
        ''' <summary>
        ''' Cached column references for this table. They are bound by InitClass in the
        ''' parameterless constructor and by InitVars after Clone or deserialization.
        ''' </summary>
        Private columnParameter As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnUnits As DataColumn
        
        Private columnDataType As DataColumn
        
        Private columnMin As DataColumn
        
        Private columnMax As DataColumn
        
        Private columnDefault As DataColumn
        
        Private columnRequired As DataColumn
        
        Private columnLine As DataColumn
        
        Private columnColMin As DataColumn
        
        Private columnColMax As DataColumn
        
        Private columnDec As DataColumn
        
        Private columnDef As DataColumn
        
        ''' <summary>
        ''' Names the table and builds its columns. BeginInit and EndInit bracket InitClass, so the
        ''' column setup is handled as a single initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAPEXSITE_Def"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of an existing table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the owning
        ''' DataSet's values, so in the usual case this table keeps following the DataSet. The
        ''' source table must belong to a DataSet, because table.DataSet is read without a check.
        ''' Locales are compared by their names from ToString.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the cached fields to them. Without InitVars every column property would return
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, which is Nothing until InitClass or
        ''' InitVars has run. Code that needs a DataColumn for this table, such as sorting or
        ''' filtering, can use these instead of string names.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParameterColumn() As DataColumn
            Get
                Return Me.columnParameter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTypeColumn() As DataColumn
            Get
                Return Me.columnDataType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinColumn() As DataColumn
            Get
                Return Me.columnMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxColumn() As DataColumn
            Get
                Return Me.columnMax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultColumn() As DataColumn
            Get
                Return Me.columnDefault
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequiredColumn() As DataColumn
            Get
                Return Me.columnRequired
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineColumn() As DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColMinColumn() As DataColumn
            Get
                Return Me.columnColMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColMaxColumn() As DataColumn
            Get
                Return Me.columnColMax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DecColumn() As DataColumn
            Get
                Return Me.columnDec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefColumn() As DataColumn
            Get
                Return Me.columnDef
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, including rows in the Deleted state that have not yet been
        ''' removed. Browsable(false) hides it from property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access to Rows. An index outside 0 to Count - 1 throws from the Rows
        ''' indexer, and the cast relies on NewRowFromBuilder having produced every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAPEXSITE_DefRow
            Get
                Return CType(Me.Rows(index),tblAPEXSITE_DefRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the row events, raised with the row already cast to
        ''' tblAPEXSITE_DefRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXSITE_DefRowChanging As tblAPEXSITE_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXSITE_DefRowChanged As tblAPEXSITE_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXSITE_DefRowDeleting As tblAPEXSITE_DefRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAPEXSITE_DefRowDeleted As tblAPEXSITE_DefRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row built by this table. Rows.Add throws if the row already belongs to a
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblAPEXSITE_DefRow(ByVal row As tblAPEXSITE_DefRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Same positional fill as in the Cont table. Each value lands in the column at its index,
        ''' and _Default fills the column named "Default".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblAPEXSITE_DefRow( _
                    ByVal Parameter As String,  _
                    ByVal Description As String,  _
                    ByVal Units As String,  _
                    ByVal DataType As String,  _
                    ByVal Min As Double,  _
                    ByVal Max As Double,  _
                    ByVal _Default As String,  _
                    ByVal Required As String,  _
                    ByVal Line As Double,  _
                    ByVal ColMin As Double,  _
                    ByVal ColMax As Double,  _
                    ByVal Dec As String,  _
                    ByVal Def As String) As tblAPEXSITE_DefRow
            ' The cast depends on NewRow returning typed rows for this table.
            Dim rowtblAPEXSITE_DefRow As tblAPEXSITE_DefRow = CType(Me.NewRow,tblAPEXSITE_DefRow)
            Dim columnValuesArray() As Object = New Object() {Parameter, Description, Units, DataType, Min, Max, _Default, Required, Line, ColMin, ColMax, Dec, Def}
            ' A value array longer than the column count throws here, before the row is attached.
            rowtblAPEXSITE_DefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAPEXSITE_DefRow)
            Return rowtblAPEXSITE_DefRow
        End Function
        
        ''' <summary>
        ''' Rebinds the column fields on the copy, because the base Clone supplies that instance's
        ''' column set itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As tblAPEXSITE_DefDataTable = CType(MyBase.Clone,tblAPEXSITE_DefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy produce an instance of this typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblAPEXSITE_DefDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the thirteen columns up by name. Any name that is absent from the current schema
        ''' leaves its field, and the matching column property, as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDataType = MyBase.Columns("DataType")
            Me.columnMin = MyBase.Columns("Min")
            Me.columnMax = MyBase.Columns("Max")
            Me.columnDefault = MyBase.Columns("Default")
            Me.columnRequired = MyBase.Columns("Required")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnColMin = MyBase.Columns("ColMin")
            Me.columnColMax = MyBase.Columns("ColMax")
            Me.columnDec = MyBase.Columns("Dec")
            Me.columnDef = MyBase.Columns("Def")
        End Sub
        
    End Class
    
End Class
