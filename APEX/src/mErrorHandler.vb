' Shows errors and validation failures to the user in message boxes. ErrHandler builds a
' multi-line report from the error number, the message, the module and function names, and an
' optional procedure text.
Option Strict Off
Option Explicit On
Module mErrorHandler
	Public ErrNum As Integer
	Public ErrMsg As String
	Public mvarIsConnected As Boolean
	
	
	Function ErrHandler(ByVal ErrorNumber As Integer, ByVal ErrorMessage As String, ByVal ModuleName As String, ByVal FunctionName As String, Optional ByRef ErrProcedure As Object = Nothing) As Object
		
		' If no procedure is given, it becomes an empty string so that the report line still
		' concatenates.
		If IsNothing(ErrProcedure) = True Then
			ErrProcedure = ""
		Else
			ErrProcedure = CStr(ErrProcedure)
		End If
		
		MsgBox("Error Number:  " & CStr(ErrorNumber) & vbNewLine & "Error Message:  " & ErrorMessage & vbNewLine & "Module name:  " & ModuleName & vbNewLine & "Function name:  " & FunctionName & vbNewLine & "Procedure(error line or description):  " & ErrProcedure, MsgBoxStyle.Information)
		
		
	End Function
	
	
	Function InvalidHandler(ByVal strBrokenRules As String) As Object
		
        MsgBox("The following fields must be filled With: " + strBrokenRules, MsgBoxStyle.Critical)
		
		
	End Function
	
    Public Function GetErrorLineNumberString(ByVal lLineNumber As Integer) As String
        ' For 0 the result is never assigned, so the function returns Nothing, which concatenates
        ' as an empty string.
        If lLineNumber <> 0 Then GetErrorLineNumberString = "Line : " & lLineNumber
    End Function
End Module
