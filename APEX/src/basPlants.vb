Option Strict Off
Option Explicit On
Module basPlants
    Public m_Plant As Object 'Temp storage for plant values
    ''' <summary>
    ''' Set on first use of the module to the folder of the executable that started the process, not
    ''' this library's folder.
    ''' </summary>
    Public Crop_Path As String = System.Windows.Forms.Application.StartupPath
End Module
