' Stand-in for the host's object library (ArcObjects), namespace DataSourcesFile: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; its workspace factory is in
' DataWorkspaces.vb.
Namespace Global.ESRI.ArcGIS.DataSourcesFile
End Namespace
