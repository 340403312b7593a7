' Stand-in for the host's object library (ArcObjects), namespace Carto: a layer's selection as a selection set, and
' a cursor over a list of features.
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports ESRI.ArcGIS.Geodatabase

Namespace Global.ESRI.ArcGIS.Carto

    ''' <summary>The selected features (by object id) of a feature class.</summary>
    Public Class LayerSelectionSet
        Implements ISelectionSet
        Private ReadOnly m_fc As IFeatureClass
        Private ReadOnly m_ids As HashSet(Of Integer)

        Public Sub New(ByVal fc As IFeatureClass, ByVal ids As IEnumerable(Of Integer))
            m_fc = fc
            m_ids = New HashSet(Of Integer)(ids)
        End Sub

        Public ReadOnly Property Count() As Integer Implements ISelectionSet.Count
            Get
                Return m_ids.Count
            End Get
        End Property

        Public Sub Refresh() Implements ISelectionSet.Refresh
        End Sub

        ''' <summary>The selected features that also meet the filter.</summary>
        Private Function Matching(ByVal queryFilter As IQueryFilter) As List(Of IFeature)
            Dim list As New List(Of IFeature)
            If m_fc Is Nothing OrElse m_ids.Count = 0 Then Return list
            Dim cur As IFeatureCursor = m_fc.Search(queryFilter, False)
            Dim f As IFeature = cur.NextFeature
            Do Until f Is Nothing
                If m_ids.Contains(HostData.ObjectId(f)) Then list.Add(f)
                f = cur.NextFeature
            Loop
            Return list
        End Function

        Public Sub Search(ByVal queryFilter As IQueryFilter, ByVal recycling As Boolean, ByRef cursor As ICursor) Implements ISelectionSet.Search
            cursor = New FeatureListCursor(Matching(queryFilter))
        End Sub

        Public Function [Select](ByVal queryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet Implements ISelectionSet.Select
            Dim ids As New List(Of Integer)
            For Each f As IFeature In Matching(queryFilter)
                ids.Add(HostData.ObjectId(f))
            Next
            Return New LayerSelectionSet(m_fc, ids)
        End Function
    End Class

    ''' <summary>A cursor over features already found.</summary>
    Public Class FeatureListCursor
        Implements ICursor, IFeatureCursor
        Private ReadOnly m_items As List(Of IFeature)
        Private m_pos As Integer
        Public Sub New(ByVal items As List(Of IFeature))
            m_items = items
        End Sub
        Public Function NextFeature() As IFeature Implements IFeatureCursor.NextFeature
            If m_pos >= m_items.Count Then Return Nothing
            m_pos += 1
            Return m_items(m_pos - 1)
        End Function
        ''' <summary>Stores a changed feature.</summary>
        Public Sub UpdateFeature(ByVal feature As IFeature) Implements IFeatureCursor.UpdateFeature
            feature.Store()
        End Sub
        ''' <summary>Deletes the feature last returned.</summary>
        Public Sub DeleteFeature() Implements IFeatureCursor.DeleteFeature
            If m_pos > 0 Then m_items(m_pos - 1).Delete()
        End Sub
        Public Function NextRow() As IRow Implements ICursor.NextRow
            Return CType(NextFeature(), IRow)
        End Function
    End Class
End Namespace
