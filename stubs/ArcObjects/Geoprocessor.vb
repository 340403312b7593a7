' Stand-in for the host's object library (ArcObjects), namespace Geoprocessor: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the tools run in DataTools.vb.
Namespace Global.ESRI.ArcGIS.Geoprocessor
    ''' <summary>Runs the tool objects of the add-in (DataManagementTools.Delete/CopyRaster, ConversionTools.FeatureClassToFeatureClass).</summary>
    Public Class Geoprocessor
        Public Property AddOutputsToMap() As Boolean
        Public Property OverwriteOutput() As Boolean

        Public Function Execute(ByVal process As Object, ByVal trackCancel As Global.ESRI.ArcGIS.esriSystem.ITrackCancel) As Object
            Return Global.ESRI.ArcGIS.Geodatabase.GpTools.Run(process, OverwriteOutput)
        End Function
    End Class
End Namespace
