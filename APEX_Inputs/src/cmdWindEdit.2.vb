' Adds an ArcGIS command, registered as APEX_Inputs.cmdWindEdit, that opens the wind database
' editor. The host reads the caption and name from fixed strings, and Enabled always returns True.
' A click creates a new frmWindEdit, stores it in the shared frmWindEditForm variable and shows it
' modally. Getters without a body return their type defaults.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI


<ComClass("c175ce32-27d5-4eee-bb0f-69bdff3d6df7", "dca11198-5f67-4513-98f6-2c1d222a093e", "72134fd3-9832-4d8f-b5ce-689b05ba6e32"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdWindEdit")> Public Class cmdWindEdit
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Edit Wind Database"
        End Get
    End Property
	
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
        End Get
    End Property
	
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
				
        End Get
    End Property
	
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Enabled = True
        End Get
    End Property
	
    Public ReadOnly Property HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get
        End Get
    End Property
	
    Public ReadOnly Property HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get
        End Get
    End Property
	
    Public ReadOnly Property Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get
        End Get
    End Property
	
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Name = "Edit Wind Database"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' Unlike the site, soils, subarea, tillage and weather edit commands, this one opens the
        ' form without calling ReadProject first.
        frmWindEditForm = New frmWindEdit
        frmWindEditForm.ShowDialog()
    End Sub
	
    ''' <summary>
    ''' The hook argument is ignored, and no state is kept between calls.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
