Imports System.Windows.Forms

' Phone answers for 018's FileSystem.dll as an applet (019, 025) loaded it.
Public Module FileSystemReplies

    ' The phone answers a paged FSAC command (Sub_ = its subcommand hex) with Pages, one per request,
    ' then with Last: each answer is set as soon as FileSystem.dll reports sending its request.
    Public Sub Paged(ByVal Sub_ As String, ByVal Last As String, ByVal ParamArray Pages() As String)
        Dim Sends As Integer = 0
        Dim Lib018 As Type = ModuleType(AppDomain.CurrentDomain.GetAssemblies().Last(Function(A) A.GetName().Name = "FileSystem"), "ModuleGlobalVars")
        Dim Status As RichTextBox = GetMember(GetMember(Lib018, "FormMainPtr"), "txtStatus")
        AddHandler Status.TextChanged, Sub()
                                           If Status.Text.EndsWith("with data '" & Sub_ & "' to the radio...") Then
                                               Sends += 1
                                               Reply("OPCODE=004A", Sub_, 8, If(Sends <= Pages.Length, Pages(Sends - 1), Last))
                                           End If
                                       End Sub
    End Sub

End Module
