Option Strict Off
Option Explicit On

''' <summary>
''' Error report of the land use / soil routines. It hands on to ErrHandler (mErrorHandler), which
''' shows the message; the level and window arguments of the callers only rank the report.
''' </summary>
Module LuErrorHandling

    Public Enum LogLevelConstants
        vbLogError = 4
    End Enum

    Public Enum LogSeverity
        FatalError = 4
    End Enum

    Public Enum ErrorHandlingConstants
        vbAbort = 3
    End Enum

    Public Const LogMessage As Integer = 1

    ''' <summary>Shows the error (when bShow) with where it happened.</summary>
    Public Sub HandleError(ByVal bShow As Boolean, ByVal sWhere As String, ByVal lErrNumber As Integer, ByVal sErrSource As String, ByVal sErrDescription As String, Optional ByVal lLevel As Integer = 0, Optional ByVal lParentHWND As Object = Nothing, Optional ByVal a0 As Object = Nothing, Optional ByVal a1 As Object = Nothing, Optional ByVal a2 As Object = Nothing)
        If bShow Then ErrHandler(lErrNumber, sErrDescription, sErrSource, sWhere)
    End Sub

End Module
