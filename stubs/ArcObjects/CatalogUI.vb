' Stand-in for the host's object library (ArcObjects), namespace CatalogUI: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.CatalogUI
    Public Class GxDialog
    End Class
    Public Class GxDialogClass
    End Class
    Public Interface IGxDialog
        Property AllowMultiSelect() As Boolean
        Property ButtonCaption() As String
        Function DoModalOpen(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Boolean
        ReadOnly Property FinalLocation() As Global.ESRI.ArcGIS.Catalog.IGxObject
        Property ObjectFilter() As Global.ESRI.ArcGIS.Catalog.IGxObjectFilter
        Property RememberLocation() As Boolean
        Property Title() As String
    End Interface
End Namespace
