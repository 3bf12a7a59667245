Option Strict Off
Public Class ClassLaunchApplication
	Public DllPointer As Object
	Public EnginePointer As Object
	
	'Function  : LaunchApplication
	'Purpose   : This function attempts to launch the application that is assigned to the dll (requested by nlCaller).
	'            This function only remains in memory thread long enough to load the requested threaded app.
	Public Sub LaunchApplication()
		
		' Initialize receives the engine as its only argument. Any error, including a missing
		' Initialize, is ignored, and the result is discarded.
		Dim Params(0) As Object
		Dim DllResult As Double
		
		Try
			Params(0) = EnginePointer 'args(0) = reference to Dll "parent/daddy"
			
			DllResult = DllPointer.GetType.InvokeMember("Initialize", System.Reflection.BindingFlags.InvokeMethod, Nothing, DllPointer, Params)
		Catch
		End Try
		
	End Sub
End Class
