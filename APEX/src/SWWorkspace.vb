Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.ArcMapUI

''' <summary>
''' The workspaces of the current project as the delineation forms use them: the project
''' database (m_wsnOutGDB), the grid folder (m_wsnGrid) and the shape folder; the datasets they
''' hold by their fixed names and the layers made from them.
''' </summary>
Public Class SWWorkspace

    Public Enum mxeSWDir
        mxeSWDirFGDB
        mxeSWDirGrid
        mxeSWDirShape
    End Enum

    ''' <summary>Fixed dataset names of the project.</summary>
    Public Enum mxeSWDSN
        mxeSWDSN_WDFREACH
    End Enum

    Public Enum mxeSWWSType
        mxeSWWSTypeFGDB
        mxeSWWSTypeRaster
    End Enum

    ''' <summary>Path of a project workspace.</summary>
    Public ReadOnly Property wsn(ByVal eDir As mxeSWDir) As String
        Get
            Select Case eDir
                Case mxeSWDir.mxeSWDirFGDB
                    Return m_wsnOutGDB
                Case mxeSWDir.mxeSWDirGrid
                    Return m_wsnGrid
                Case Else
                    Return m_wsnProject & "\Watershed\Shapes"
            End Select
        End Get
    End Property

    ''' <summary>The project database, or the grid folder (its path ends in "\").</summary>
    Public ReadOnly Property workspace(ByVal eType As mxeSWWSType) As IWorkspace
        Get
            If eType = mxeSWWSType.mxeSWWSTypeFGDB Then Return ws_openWorkspace(m_wsnOutGDB, mAGUtil.mxeWSType.mxeWSTypeFGDB)
            Return ws_openWorkspace(m_wsnGrid & "\", mAGUtil.mxeWSType.mxeWSTypeRaster)
        End Get
    End Property

    Private Function dsname(ByVal eDSN As mxeSWDSN) As String
        Return "WDREACH"
    End Function

    ''' <summary>Opens a dataset of the project by its fixed name.</summary>
    Public Function opends(ByVal eDir As mxeSWDir, ByVal eDSN As mxeSWDSN, ByVal eType As mxeSWWSType, ByVal eDataType As esriDatasetType) As Object
        Dim pFWS As IFeatureWorkspace = workspace(eType)
        If eDataType = esriDatasetType.esriDTTable Then Return pFWS.OpenTable(dsname(eDSN))
        Return pFWS.OpenFeatureClass(dsname(eDSN))
    End Function

    ''' <summary>Adds a feature class to the focus map as a layer with the dataset's name.</summary>
    Public Function createlayer(ByVal pFC As IFeatureClass, ByVal eDSN As mxeSWDSN, ByVal bVisible As Boolean) As IFeatureLayer
        Dim pFL As IFeatureLayer = New FeatureLayer
        pFL.FeatureClass = pFC
        pFL.Name = dsname(eDSN)
        Dim pMxDoc As IMxDocument = m_pApp.Document
        pMxDoc.FocusMap.AddLayer(pFL)
        pMxDoc.UpdateContents()
        Return pFL
    End Function

    ''' <summary>
    ''' Copies the selected features of a feature class into the project database under the
    ''' fixed name (replacing it) and returns the copy.
    ''' </summary>
    Public Function export2mdb(ByVal pFC As IFeatureClass, ByVal eDir As mxeSWDir, ByVal eDSN As mxeSWDSN, ByVal pSelSet As ISelectionSet, ByVal bMessage As Boolean) As IFeatureClass
        Dim pFWS As IFeatureWorkspace = workspace(mxeSWWSType.mxeSWWSTypeFGDB)
        Dim pCursor As ICursor = Nothing
        pSelSet.Search(Nothing, False, pCursor)
        Dim pOut As IFeatureClass = fc_CopyFeatures(pFC, pCursor, pFWS, dsname(eDSN))
        If bMessage Then MsgBox(dsname(eDSN) & " copied to " & m_wsnOutGDB, MsgBoxStyle.Information, "ArcAPEX")
        Return pOut
    End Function

    ''' <summary>Deletes the grids of the grid folder whose names start with strBase.</summary>
    Public Sub deleteRasterDatasets(ByVal strBase As String)
        Dim pWS As IWorkspace = workspace(mxeSWWSType.mxeSWWSTypeRaster)
        Dim pEnum As IEnumDataset = pWS.Datasets(esriDatasetType.esriDTRasterDataset)
        Dim pDS As IDataset = pEnum.Next
        Do Until pDS Is Nothing
            If LCase(Left(pDS.Name, Len(strBase))) = LCase(strBase) And pDS.CanDelete Then pDS.Delete()
            pDS = pEnum.Next
        Loop
    End Sub

End Class
