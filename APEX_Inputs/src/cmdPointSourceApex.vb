Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' Opens the point-source loading dialog on the project's pp table.
''' </summary>
<ComClass("8b68af3b-bbb2-4576-bf3e-cdad9d0cec61", "d305f2ea-b21f-4ea4-8551-2b3a68d69c87", "fdfc6ac1-ad19-4837-b111-0c481de7e189"), ProgId("APEX_Inputs.cmdPointSourceApex")> _
Public Class cmdPointSourceApex
    Implements ICommand

    ''' <summary>
    ''' Nothing converted to an Integer is 0, so no bitmap handle is supplied and the button has no
    ''' image.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Point Source Loadings"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Nothing converted to a Boolean is False, so the button never shows as checked.
    ''' </summary>
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Always True: the command stays available even before any project work has been done.
    ''' </summary>
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Return "Point Source Loadings"
        End Get
    End Property

    ''' <summary>
    ''' ReadProject runs first, so the project data it loads is already present when the form is
    ''' built and when its dialog loads.
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ReadProject()
        ' Each click makes a new instance and overwrites the global, so state from an earlier
        ' dialog is not carried over through this reference.
        mGlobals_Input.frmSelPtSrcForm = New frmSelPtSrc
        ' Both fields are set before ShowDialog so the form already has the "pp" type and its
        ' label text when it loads.
        frmSelPtSrcForm.mType = "pp"
        frmSelPtSrcForm.mLabelText = "Select Point Source"
        ' Modal display: OnClick blocks here until the dialog is closed, and the closed form
        ' remains referenced by the global.
        frmSelPtSrcForm.ShowDialog()

    End Sub


    ''' <summary>
    ''' Nothing from the hook is kept, so this command has no link to the application object.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
