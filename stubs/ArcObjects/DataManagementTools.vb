' Stand-in for the host's object library (ArcObjects), namespace DataManagementTools: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the tools run in DataTools.vb.
Namespace Global.ESRI.ArcGIS.DataManagementTools
    ''' <summary>Copies a raster (full path: folder\grid or x.mdb\name) to a new raster dataset path.</summary>
    Public Class CopyRaster
        Public Property in_raster() As Object
        Public Property out_rasterdataset() As Object
    End Class
    ''' <summary>Deletes a dataset (full path: folder\grid, folder\shapefile, x.mdb\name) or a workspace.</summary>
    Public Class Delete
        Public Property in_data() As Object
    End Class
End Namespace
