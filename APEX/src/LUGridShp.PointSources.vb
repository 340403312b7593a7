' Builds the "pp" table in the output personal geodatabase from the monitoring points whose TYPE
' is 'P' or 'D', then writes one default pp.dat file per subbasin. The schema is defined first,
' then the filtered points are read once to collect the distinct SUBBASIN values into a
' dictionary, along with a HydroID-to-SUBBASIN map. Inside one edit session, one pp row is stored
' per distinct subbasin with zeroed constituents, empty record strings and TYPE 11. The same
' dictionary then drives the PrintPpDatFileDefault calls, with the shared sPointType set to
' "OUTLET". Any error discards the unsaved edits and hides the progress bar.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Math
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesGDB

Partial Module LUGridShp

    ''' <summary>
    ''' Returns early, with no edit session opened and no pp.dat files written, when no 'P' or 'D'
    ''' point is found; the empty pp table is still created first.
    ''' </summary>
    Public Sub setPPdata()

        ' Every failure, including those before editing starts, lands in ErrHandler; while
        ' pWorkspaceEdit is still Nothing the handler skips the edit rollback.
        On Error GoTo ErrHandler

        ' Keyed by SUBBASIN value with the placeholder value "PS"; the keys alone drive both the
        ' pp rows and the pp.dat calls, so a subbasin shared by several points yields one row and
        ' one file.
        Dim pFieldMatchup As Scripting.Dictionary
        ' Maps each monitoring point HydroID to the SUBBASIN it lies in, keeping the first
        ' SUBBASIN seen for a repeated HydroID.
        Dim pFlowToRegMatch As Scripting.Dictionary

        Dim pRow As IRow
        Dim pCursor As ICursor

        Dim pField As IField
        Dim pFields As IFields
        pFields = New ESRI.ArcGIS.Geodatabase.Fields
        Dim pFieldEdit As IFieldEdit
        Dim pFieldsEdit As IFieldsEdit
        pFieldsEdit = pFields
        Dim aFieldName As String
        Dim pOutTable As ITable
        Dim pWorkspace As IFeatureWorkspace
        Dim pFeatClass As IFeatureClass
        Dim pWorkspaceFactory As IWorkspaceFactory
        Dim pWorkspaceEdit As IWorkspaceEdit
        Dim pStatusBar As IStatusBar
        Dim pProgressBar As IStepProgressor
        Dim pTableSort As ITableSort
        Dim pTable As ITable
        Dim pQueryFilter As IQueryFilter
        Dim IDsubbasin As Boolean
        Dim noIts As Integer
        ' Late-bound Object because Dictionary keys come back as variants holding the field values
        ' (Double for SUBBASIN).
        Dim SubbasinNum As Object

        ' The count must be set before Field(0) to Field(24) are assigned, and these indices are
        ' the same positions the row loop writes with .Value(n).
        pFieldsEdit.FieldCount = 25

        ' The OID field gives the new table its object ID column, which is why row values below
        ' start at index 1.
        aFieldName = "OID"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 4
            .Precision = 0
            .Scale = 0
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeOID
        End With
        pFieldsEdit.Field(0) = pField

        ' Stored as a Double with scale 0, so subbasin numbers are whole values held in a floating
        ' type.
        aFieldName = "SUBBASIN"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 11
            .Precision = 11
            .Scale = 0
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(1) = pField

        ' Fields 2 to 19 share one shape (precision 11, scale 3), so a constituent such as 12.345
        ' fits but a fourth decimal is lost.
        aFieldName = "FLOCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(2) = pField

        aFieldName = "SEDCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(3) = pField

        aFieldName = "ORGNCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(4) = pField

        aFieldName = "ORGPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(5) = pField

        aFieldName = "NO3CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(6) = pField


        aFieldName = "NH3CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(7) = pField

        aFieldName = "NO2CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(8) = pField
        aFieldName = "MINPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(9) = pField

        aFieldName = "CBODCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(10) = pField

        aFieldName = "DISOXCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(11) = pField

        aFieldName = "CHLACNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(12) = pField

        aFieldName = "SOLPSTCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(13) = pField

        aFieldName = "SRBPSTCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(14) = pField

        aFieldName = "BACTPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(15) = pField

        aFieldName = "BACTLPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(16) = pField

        aFieldName = "CMTL1CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(17) = pField

        aFieldName = "CMTL2CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(18) = pField

        aFieldName = "CMTL3CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 12
            .Precision = 11
            .Scale = 3
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeDouble
        End With
        pFieldsEdit.Field(19) = pField

        ' Fields 20 to 23 are 254-character text columns that this method fills with empty
        ' strings.
        aFieldName = "PCSIDS"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 254
            .Precision = 0
            .Scale = 0
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeString
        End With
        pFieldsEdit.Field(20) = pField

        aFieldName = "ANNUALREC"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 254
            .Precision = 0
            .Scale = 0
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeString
        End With
        pFieldsEdit.Field(21) = pField

        aFieldName = "MONTHLYREC"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 254
            .Precision = 0
            .Scale = 0
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeString
        End With
        pFieldsEdit.Field(22) = pField

        aFieldName = "DAILYREC"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Length = 254
            .Precision = 0
            .Scale = 0
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeString
        End With
        pFieldsEdit.Field(23) = pField

        ' No length or precision is set, leaving the integer field at the geodatabase defaults;
        ' rows here receive the value 11.
        aFieldName = "TYPE"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .AliasName = aFieldName
            .Name = aFieldName
            .Type = esriFieldType.esriFieldTypeInteger
        End With
        pFieldsEdit.Field(24) = pField
        'Create an AO accesss workspace factory
        pWorkspaceFactory = New ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactory
        'Open the output workspace
        pWorkspace = pWorkspaceFactory.OpenFromFile(m_wsnOutGDB, 0)

        'Create a table pp
        pOutTable = CreatePGDBTable(pWorkspace, "pp", pFields)

        'Open feature class monitoring points
        pFeatClass = pWorkspace.OpenFeatureClass("MonitoringPoint")
        ' A feature class also works as an ITable, which the row count, sort and cursor calls
        ' below take.
        pTable = pFeatClass
        'Select all point type = P and D from Monitoring Point
        pQueryFilter = New ESRI.ArcGIS.Geodatabase.QueryFilter
        ' Point codes are matched exactly as 'P' or 'D'; other TYPE values, such as outlets, are
        ' left out.
        pQueryFilter.WhereClause = "TYPE= 'P' or TYPE= 'D'"
        noIts = pTable.RowCount(pQueryFilter)

        'create a hash table for Subbasin
        pFieldMatchup = New Scripting.Dictionary
        ' Binary compare affects only string keys; SUBBASIN keys are numeric, so 3 and 3.0 from
        ' two rows are the same key.
        pFieldMatchup.CompareMode = Scripting.CompareMethod.BinaryCompare

        'create a hash table for pp2 Flowto Reg field
        pFlowToRegMatch = New Scripting.Dictionary
        pFieldMatchup.CompareMode = Scripting.CompareMethod.BinaryCompare

        ' Rows are read in the order pSortedTable yields for the SUBBASIN field under the same
        ' filter. Because a Scripting.Dictionary enumerates keys in insertion order, that order
        ' carries through to the pp rows and pp.dat calls.
        pTableSort = pSortedTable(pTable, "SUBBASIN", True, False, pQueryFilter)

        pCursor = pTableSort.Rows
        IDsubbasin = False
        pRow = pCursor.NextRow


        ' Single pass over the filtered points; FindField is looked up per row, so a missing
        ' SUBBASIN or HydroID field raises an error and goes to ErrHandler.
        While Not pRow Is Nothing
            ' Add the items to the hash table.

            If Not (pFieldMatchup.Exists(pRow.Value(pRow.Fields.FindField("SUBBASIN")))) Then
                ' Exists is checked first because Dictionary.Add raises an error on a duplicate
                ' key. Points with SUBBASIN 3, 3, 5 give the keys {3, 5}.
                pFieldMatchup.Add(pRow.Value(pRow.Fields.FindField("SUBBASIN")), "PS")
                IDsubbasin = True
            End If
            'add flowto reg hash table
            If Not (pFlowToRegMatch.Exists(pRow.Value(pRow.Fields.FindField("HydroID")))) Then
                ' With HydroIDs 101, 102, 103 in subbasins 3, 3, 5, the map becomes 101→3, 102→3,
                ' 103→5.
                pFlowToRegMatch.Add(pRow.Value(pRow.Fields.FindField("HydroID")), pRow.Value(pRow.Fields.FindField("SUBBASIN")))
            End If
            'Next row
            pRow = pCursor.NextRow
        End While
        ' Releases the COM cursor at once instead of waiting for the garbage collector, before
        ' editing of the same workspace begins.
        Marshal.ReleaseComObject(pCursor)
        pCursor = Nothing

        'If no subbasin is selected, stay and get out
        If IDsubbasin = False Then Exit Sub

        'put file names in for each subbasin
        Dim m_Count As Integer
        'Add status bar for pp
        pStatusBar = m_pApp.StatusBar
        'Create a progress bar
        pProgressBar = pStatusBar.ProgressBar
        ' The bar counts one step per distinct subbasin, so with keys {3, 5} the range is 0 to 2.
        Dim fStep As Integer = 1
        With pProgressBar
            .MinRange = 0
            .MaxRange = pFieldMatchup.Count
            .StepValue = fStep
            .Message = "Building pp and pp2 Tables..."
        End With

        pWorkspaceEdit = pWorkspace
        ' Passing True opens the session with undo/redo; the rows below are kept only when
        ' StopEditing(True) runs, and the handler discards them on error.
        pWorkspaceEdit.StartEditing(True)
        pWorkspaceEdit.StartEditOperation()

        m_Count = 0

        ' One pp row is created per dictionary key, giving one row per distinct subbasin.
        For Each SubbasinNum In pFieldMatchup.Keys
            m_Count = m_Count + 1
            pProgressBar.Position = m_Count
            pProgressBar.Message = "Building pp Table Subbasin # " & m_Count & " of " & pFieldMatchup.Count
            pProgressBar.Step()
            pProgressBar.Show()
            ' CreateRow returns a new row that is not yet in the table; nothing is saved until
            ' Store runs.
            pRow = pOutTable.CreateRow

            With pRow
                ' Positional indices rely on the created table keeping the field order defined
                ' above (1 = SUBBASIN through 24 = TYPE).
                .Value(1) = SubbasinNum
                .Value(2) = 0.0 'flowconst
                .Value(3) = 0.0 'sedconst


                'nutrint data-Org N constituent in the residue pool
                .Value(4) = 0.0 'Org N
                'nutrint data-Org P constituent in the residue pool
                .Value(5) = 0.0 'Org Phosphorus
                'nutrint data-initial NO3 constituent in the surface layer  (0-150 mm)
                .Value(6) = 0.0 'NO3
                'nutrint data-initial NH3 constituent in the surface layer  (0-150 mm) (5-10 ug/g)
                .Value(7) = 0.0 'NH3
                'nutrint data-initial NO2 constituent in the surface layer  (0-150 mm) (1-3 ug/g)
                .Value(8) = 0.0 'NO2
                .Value(9) = 0.0 'Min P

                'bodtint data-initial CBOD
                .Value(10) = 0.0
                'bodtint data-initial DISOX
                .Value(11) = 0.0
                'bodtint data-initial CHLA
                .Value(12) = 0.0

                'pestint data-pesticide pools
                .Value(13) = 0.0 ' SOLPSTCNST
                .Value(14) = 0.0 ' SRBPSTCNST

                'bacteria constituents
                .Value(15) = 0.0
                .Value(16) = 0.0

                'metals constituents
                .Value(17) = 0.0
                .Value(18) = 0.0
                .Value(19) = 0.0
                ' The four text fields (PCSIDS, ANNUALREC, MONTHLYREC, DAILYREC) start empty, with
                ' no record names attached.
                .Value(20) = "" 'PCSID
                .Value(21) = ""
                .Value(22) = ""
                .Value(23) = ""
                ' Every row written here gets the same TYPE code 11.
                .Value(24) = 11 'TYPE
                ' Writes the row inside the open edit operation.
                .Store()
            End With
        Next
        ' The operation must close before the session stops; StopEditing(True) then saves the rows
        ' for all subbasins at once.
        pWorkspaceEdit.StopEditOperation()
        pWorkspaceEdit.StopEditing(True)

        'Hide the progressor.
        pProgressBar.Hide()
        'This step is to make dictionary for writing pp.dat files
        Dim pFieldMatchup2 As Scripting.Dictionary
        ' Holds the keys 1 through 13, each mapped to 0.
        pFieldMatchup2 = New Scripting.Dictionary
        pFieldMatchup2.CompareMode = Scripting.CompareMethod.BinaryCompare
        Dim i2 As Integer
        For i2 = 1 To 13
            pFieldMatchup2.Add(i2, 0)
        Next
        Dim ArcIndex As Integer
        Dim SubbasinNum2

        ' Walks the same keys in the same order as the row loop, so the pp.dat files line up with
        ' the stored pp rows.
        For Each SubbasinNum2 In pFieldMatchup.Keys

            ' Under Option Strict Off the Double key is converted to Integer with rounding, so 7.0
            ' becomes 7 and 4.5 becomes 4 (ties go to even).
            ArcIndex = SubbasinNum2
            ' Module-level value set before each call, so PrintPpDatFileDefault sees "OUTLET" for
            ' every subbasin written here.
            sPointType = "OUTLET"
            ' Called once per distinct subbasin; for keys {3, 5} it runs with 3, then 5.
            PrintPpDatFileDefault(ArcIndex)
        Next
        ' Keeps the normal path from falling into the error handler.
        Exit Sub

ErrHandler:
        ' Reports the failure before any cleanup, tagging it with this method and module name.
        HandleError(True, "setPPdata" & "LUGridShp.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
        ' Rolls back only when a session is actually open, so an error raised during schema setup
        ' or the first pass does not call StopEditing on Nothing.
        If Not pWorkspaceEdit Is Nothing AndAlso pWorkspaceEdit.IsBeingEdited() Then
            pWorkspaceEdit.StopEditOperation()
            ' The handler stops editing with save set to False, so rows stored before the error
            ' are discarded rather than kept.
            pWorkspaceEdit.StopEditing(False)
        End If
        ' The bar exists only if the error came after the status bar was reached.
        If Not pProgressBar Is Nothing Then pProgressBar.Hide()
        ' Restores the default mouse cursor after the failure.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        pCursor = Nothing
        ' Forces a collection so COM objects left without references, such as the cursor, are
        ' released.
        GC.Collect()
    End Sub

End Module
