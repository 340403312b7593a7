' Stand-in for the host's object library (ArcObjects), namespace DataManagementTools: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.DataManagementTools
    Public Class CopyRaster
        Public Property in_raster() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
        Public Property out_rasterdataset() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
    End Class
    Public Class Delete
        Public Property in_data() As String
            Get
                Return Nothing
            End Get
            Set(value As String)
            End Set
        End Property
    End Class
End Namespace
