' Stand-in for the host's object library (ArcObjects), namespace Geoprocessor: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Geoprocessor
    Public Class Geoprocessor
        Public Property AddOutputsToMap() As Boolean
            Get
                Return Nothing
            End Get
            Set(value As Boolean)
            End Set
        End Property
        Public Sub Execute(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        End Sub
    End Class
End Namespace
