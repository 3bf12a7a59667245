' Shared helpers. ErrorHandler passes exceptions to the ErrorHandler plug-in obtained from the
' engine and links the email notifier into it once. GetTokenValue reads values from strings such
' as "key=value|key=value", and its own exceptions go back through ErrorHandler.
Option Strict Off
Option Explicit On
Public Class ClassUtilities
	
	''' <summary>
	''' The plug-in's result is returned. Without a handler it shows a message box and returns 0; if
	''' anything here throws, it shows a message box and returns the default 0.
	''' </summary>
	Public Function ErrorHandler(ByVal ex As Exception, ByVal DataIn As Object, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
		Dim Found As Integer
		Dim ErrorHandlerObj As Object
		Dim EmailNotifierObj As Object
		Dim Answer As Integer
		
		Try
			EmailNotifierObj = EnginePtr.GetObjectReference("EMAILNOTIFIER", 1)
			
			' Call status update engine to get the ErrorHandlerObj obj reference.
			ErrorHandlerObj = EnginePtr.GetObjectReference("ERRORHANDLER", Found)
			If ErrorHandlerObj Is Nothing = False Then
				Answer = ErrorHandlerObj.SetAppDetails("AppName=" & "RadioComm " & Compile.ToString & "|AppVersion=" & RCVersion, "")
				
				If ErrorHandlerEmailSetup = False And EmailNotifierObj Is Nothing = False Then
					Answer = ErrorHandlerObj.SetEmailNotificationState(EmailNotifierObj, "EmailState=ON", "")
					' Any nonzero Answer counts as success and latches the flag, so later calls
					' skip the email setup.
					If Answer Then ErrorHandlerEmailSetup = True
				End If
				
				ErrorHandler = ErrorHandlerObj.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
			Else
				MsgBox("Missing pointer to ERRORHANDLER object" & vbCrLf & " in ClassUtilities.ErrorHandler function" & vbCrLf & If(ex.InnerException Is Nothing, ex.Message, ex.InnerException.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
				ErrorHandler = 0
			End If
			
		Catch excep As Exception
			MsgBox("Error in ClassUtilities.ErrorHandler function" & vbCrLf & If(excep.InnerException Is Nothing, excep.Message, excep.InnerException.Message), MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
		End Try
		
	End Function
	
	Public Function GetTokenValue(ByVal cString As String, ByVal [field] As String, Optional ByVal Delimiter As String = "|") As String
		Dim IPos As Integer
		Dim cWordArray() As String
		Dim cWordTemp() As String
		
		Try
			' For example, "|App=RC|Ver=2" with field "ver" drops the leading delimiter, splits
			' into "App=RC" and "Ver=2", matches the keys trimmed and uppercased, and returns "2".
			' The first match wins.
			If Left(cString, 1) = Delimiter Then cString = Mid(cString, 2)
			cWordArray = Split(cString, Delimiter)
			For IPos = 0 To UBound(cWordArray)
				cWordTemp = Split(cWordArray(IPos), "=")
				If (Trim(UCase(cWordTemp(0))) = Trim(UCase([field]))) Then
					' Only the text between the first and second "=" is kept, so "K=a=b" yields
					' "a". A matching token with no "=" throws here and falls through to return
					' "".
					GetTokenValue = Trim(cWordTemp(1))
					Exit Function
				End If
			Next IPos
		Catch excep As Exception
			Call ErrorHandler(excep, False)
		End Try
		GetTokenValue = ""
		
	End Function
End Class
