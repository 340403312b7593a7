Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Carto

''' <summary>
''' Shared state of the delineation forms, their tools and the editor sink: which button started
''' the current map action, what the option dialog returned, progress and error-line markers.
''' </summary>
Module mSWGlobal

    ''' <summary>
    ''' The delineation button whose action is running; tools and editor events read it to know
    ''' what a click or a new feature means.
    ''' </summary>
    Public Enum mxeBTN
        mxeBTN_delinMask
        mxeBTN_flowdirAcc
        mxeBTN_openTable
        mxeBTN_addPoint
        mxeBTN_removeIOutlet
        mxeBTN_editVertex
        mxeBTN_redefine
        mxeBTN_select
        mxeBTN_undo
        mxeBTN_AddResrv
        mxeBTN_remResrv
    End Enum

    ''' <summary>Keys of the values a project keeps in gxdic (see saveVariantToDictionary).</summary>
    Public Enum mxePST
        ePST_dirtyProjectSetup
        ePST_eventPointAdded
        ePST_ntmNumOutlets
        ePST_ntmNumSubs
        ePST_propDEMSource
        ePST_propZfactor
        ePST_txtBurnInPath
        ePST_txtMaskPath
        ePST_txtUserWshds
        ePST_txtUsersStreams
    End Enum

    ''' <summary>What frmDialogBox asks for (see dialogBoxSetting).</summary>
    Public Enum mxeDlg
        mxeDlg_openDataset
        mxeDlg_showFeatLyrs
        mxeDlg_redefine
    End Enum

    Public Enum mxeListBox
        mxeListBox_selectSingle
    End Enum

    ''' <summary>Answer of the open-dataset dialog: from disk or from a map layer.</summary>
    Public Enum mxeDataLoad
        mxeDataLoad_none
        mxeDataLoad_disk
        mxeDataLoad_TOC
    End Enum

    ''' <summary>Answer of the redefine dialog.</summary>
    Public Enum mxeRedefine
        mxeRedefine_none
        mxeRedefine_Inlet
        mxeRedefine_Outlet
    End Enum

    ''' <summary>Values of SWEditor.EditType (its mxEDITTYPE: 1 add, 2 delete).</summary>
    Public Enum mxeEDIT
        mxeEDIT_Add = 1
        mxeEDIT_Remove = 2
    End Enum

    Public gxerl As String
    Public gxPrg As IStepProgressor
    Public gxStep As Integer
    Public gxPauseTime As Double
    Public g_valSnapCnt As Integer
    Public valResAdded() As Integer = New Integer() {}
    Public valResCnt As Integer
    Public gx_pArryFLs As IArray
    Public gx_pSelLayer As ILayer
    Public gxe_btnIDClicked As mxeBTN
    Public gxe_loadDataSelected As mxeDataLoad
    Public gxe_redefineSelected As mxeRedefine
    Public bWshdDone As Boolean
    Public frmReportForm As frmReports

End Module
