' Stand-in for the host's object library (ArcObjects), namespace CatalogUI: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls. The dialog (HostCatalogUI.vb)
' is a WinForms file or folder picker chosen by its filters.
Namespace Global.ESRI.ArcGIS.CatalogUI
    Public Class GxDialogClass
        Inherits GxDialog
    End Class
    Public Interface IGxDialog
        Property AllowMultiSelect() As Boolean
        Property ButtonCaption() As String
        Function DoModalOpen(ByVal parentWindow As Integer, ByRef selection As Global.ESRI.ArcGIS.Catalog.IEnumGxObject) As Boolean
        ReadOnly Property FinalLocation() As Global.ESRI.ArcGIS.Catalog.IGxObject
        Property ObjectFilter() As Global.ESRI.ArcGIS.Catalog.IGxObjectFilter
        Property RememberLocation() As Boolean
        Property Title() As String
    End Interface
End Namespace
