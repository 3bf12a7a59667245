' Acts as the engine object that plug-ins query for shared objects. GetObjectReference maps a
' request name, in any letter case, to one of the module-level pointers. It creates the
' EmailNotifier and ErrorHandler objects through LoadDll whenever their pointer is still Nothing.
' LoadDll first tries to load a .NET assembly by path and create its class by reflection, then
' falls back to a COM ProgID, and records which route worked in VBNetDll.
Option Strict Off
Option Explicit On
Imports System.Reflection
Public Class ClassEngine
	
	Public ReadOnly Property GetEngineAppPath() As String
		Get
			GetEngineAppPath = RCAppPath
		End Get
	End Property
	
	Public ReadOnly Property RunningAs() As String
		Get
			RunningAs = "RadioComm"
		End Get
	End Property
	
	''' <summary>
	''' Found is ByRef so the caller learns the outcome: 1 for the five known names, or 0 with
	''' Nothing returned. For example, "emailNotifier" matches because of UCase.
	''' </summary>
	Public Function GetObjectReference(ByRef RequestObjectName As String, Optional ByRef Found As Integer = 1) As Object
		Select Case UCase(RequestObjectName)
			Case "COMMP2K"
				GetObjectReference = CommP2KPtr
				Found = 1
			Case "COMMQC"
				GetObjectReference = CommQCPtr
				Found = 1
			Case "EMAILNOTIFIER"
				If EmailNotifierPtr Is Nothing Then
					' A failed load leaves the pointer Nothing, so the next request tries again.
					EmailNotifierPtr = EnginePtr.LoadDll(RCAppPath, "EmailNotifier.dll", "ClassSendEmail")
				End If
				GetObjectReference = EmailNotifierPtr
				Found = 1
			Case "ERRORHANDLER"
				If ErrorHandlerPtr Is Nothing Then
					ErrorHandlerPtr = EnginePtr.LoadDll(RCAppPath, "ErrorHandler.dll", "ClassErrorHandler")
				End If
				GetObjectReference = ErrorHandlerPtr
				' Initialize runs on every ERRORHANDLER request that has a loaded handler, not only after the first load.
				If ErrorHandlerPtr IsNot Nothing Then
					AnsGeneral = ErrorHandlerPtr.Initialize("AppName=" & "RadioComm " & Compile.ToString & "|RecipientList=testuser01", "")
				End If
				Found = 1
			Case "UTILITIES"
				GetObjectReference = UtilitiesPtr
				Found = 1
			Case Else
				GetObjectReference = Nothing
				Found = 0
		End Select
	End Function
	
	Public Function LoadDll(ByVal PathName As String, ByVal DllName As String, ByVal DllClass As String) As Object
		
		Dim DllPath As String
		Dim DllClassName As String
		Dim Name() As String
		Dim ObjectPoint As Object
		
		VBNetDll = True
		DllPath = ""
		DllClassName = ""
		
		Name = Split(DllName, ".")
		DllPath = IO.Path.Combine(PathName, DllName)
		' The type name is the part of DllName before its first dot, joined to DllClass. For
		' example, "ErrorHandler.dll" with "ClassErrorHandler" gives
		' "ErrorHandler.ClassErrorHandler".
		DllClassName = Name(0) & "." & DllClass
		ObjectPoint = Nothing
		
		Try
			Dim PluginAssembly As Assembly = Assembly.LoadFrom(DllPath)
			Dim Tp As Type = PluginAssembly.GetType(DllClassName)
			ObjectPoint = Activator.CreateInstance(Tp)
		Catch
			Try
				'retrieve reference to active instance (Object) of the Dll program
				Select Case NewInstance
					Case False
						ObjectPoint = GetObject("", Name(0) & "." & DllClass)
					Case True
						ObjectPoint = CreateObject(Name(0) & "." & DllClass)
				End Select
				' VBNetDll stays True only when the reflection route succeeded.
				VBNetDll = False
			Catch
				ObjectPoint = Nothing
				VBNetDll = False
			End Try
			
		End Try
		
		'return back a real reference to the object created, NOT an addr by ref
		LoadDll = ObjectPoint
		
	End Function
	
	Public Function DisplayData(ByVal DataToPrint As String, Optional ByVal PassFail As Integer = 0) As Integer
		
		PrintStatus(DataToPrint, PassFail)
		
	End Function
End Class
