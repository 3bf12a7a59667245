' Test helpers: RadioComm's own ClassEngine set up as Start.Main sets it up, the PhoneComm
' stand-in it loads, and reflection helpers to reach forms, controls and module globals.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Harness

    Private Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.IgnoreCase
    Private EngineObject As Object

    ' out/: the folder that holds RadioComm's layout (the tests are built into out/tests/...).
    Public ReadOnly Property OutDir() As String
        Get
            Dim Folder As String = IO.Path.GetDirectoryName(GetType(Harness).Assembly.Location)
            While Not IO.File.Exists(IO.Path.Combine(Folder, "PhoneComm.dll"))
                Folder = IO.Path.GetDirectoryName(Folder)
            End While
            Return Folder
        End Get
    End Property

    Public ReadOnly Property AppsDir() As String
        Get
            Return IO.Path.Combine(OutDir, "Applications")
        End Get
    End Property

    ' RadioComm's ClassEngine with the globals Start.Main sets before any applet runs.
    Public ReadOnly Property Engine() As Object
        Get
            If EngineObject Is Nothing Then
                Dim RC As Assembly = Assembly.LoadFrom(IO.Path.Combine(OutDir, "RadioComm.exe"))
                Dim Globals As Type = RC.GetType("RadioComm.ModuleGlobalVariables")
                SetMember(Globals, "RCAppPath", OutDir)
                EngineObject = Activator.CreateInstance(RC.GetType("RadioComm.ClassEngine"))
                SetMember(Globals, "EnginePtr", EngineObject)
                SetMember(Globals, "CommP2KPtr", EngineObject.LoadDll(OutDir, "PhoneComm.dll", "CommP2K"))
                SetMember(Globals, "CommQCPtr", EngineObject.LoadDll(OutDir, "PhoneComm.dll", "CommQC"))
            End If
            Return EngineObject
        End Get
    End Property

    Public ReadOnly Property Phone() As Object
        Get
            Return Engine.GetObjectReference("COMMP2K")
        End Get
    End Property

    Public ReadOnly Property PhoneQC() As Object
        Get
            Return Engine.GetObjectReference("COMMQC")
        End Get
    End Property

    ' Loads an applet from out/Applications and starts it as RadioComm's ClassLaunchApplication does.
    Public Function StartApplet(ByVal DllName As String) As Assembly
        Dim StartUp As Object = Engine.LoadDll(AppsDir, DllName, "ClassStartUp")
        Assert.NotNull(StartUp)
        StartUp.Initialize(Engine)
        Return StartUp.GetType().Assembly
    End Function

    Public Sub Reply(ByVal Cmd As String, ByVal HexInPrefix As String, ByVal Status As Integer, ByVal HexOut As String)
        Phone.AddReply(Cmd, HexInPrefix, Status, HexOut)
    End Sub

    ' The simulated phone's reply file (out/PhoneCommReplies.txt) as a user writes it, one reply a
    ' line "Cmd|HexInPrefix|Status|HexOut"; with no lines the file is removed.
    Public Sub ReplyFile(ByVal ParamArray Lines() As String)
        Dim FileName As String = IO.Path.Combine(OutDir, "PhoneCommReplies.txt")
        If Lines.Length = 0 Then IO.File.Delete(FileName) Else IO.File.WriteAllLines(FileName, Lines)
    End Sub

    Private ReadOnly Property LogFile() As String
        Get
            Return IO.Path.Combine(OutDir, "PhoneComm.log")
        End Get
    End Property

    Public Sub ClearLog()
        IO.File.WriteAllText(LogFile, "")
    End Sub

    ' What the phone received since ClearLog: "P2K|Cmd|HexIn", "QC|Cmd|HexIn", "P2K|Member|args".
    Public Function Sent() As String()
        If Not IO.File.Exists(LogFile) Then Return New String() {}
        Return IO.File.ReadAllLines(LogFile)
    End Function

    Public Function ModuleType(ByVal Asm As Assembly, ByVal ShortName As String) As Type
        Return Asm.GetTypes().First(Function(T) T.Name = ShortName)
    End Function

    ' A field or property, public or not; pass a Type for Shared and module members.
    Public Function GetMember(ByVal Target As Object, ByVal Name As String) As Object
        Dim T As Type = If(TypeOf Target Is Type, DirectCast(Target, Type), Target.GetType())
        Dim Instance As Object = If(TypeOf Target Is Type, Nothing, Target)
        Dim P As PropertyInfo = T.GetProperty(Name, Flags)
        If P IsNot Nothing AndAlso P.GetIndexParameters().Length = 0 Then Return P.GetValue(Instance, Nothing)
        Return T.GetField(Name, Flags).GetValue(Instance)
    End Function

    Public Sub SetMember(ByVal Target As Object, ByVal Name As String, ByVal Value As Object)
        Dim T As Type = If(TypeOf Target Is Type, DirectCast(Target, Type), Target.GetType())
        Dim Instance As Object = If(TypeOf Target Is Type, Nothing, Target)
        Dim P As PropertyInfo = T.GetProperty(Name, Flags)
        If P IsNot Nothing AndAlso P.CanWrite Then
            P.SetValue(Instance, Value, Nothing)
        Else
            T.GetField(Name, Flags).SetValue(Instance, Value)
        End If
    End Sub

    Public Function Ctl(ByVal Form As Object, ByVal Name As String) As Object
        Return GetMember(Form, Name)
    End Function

    Public Sub Click(ByVal Form As Object, ByVal Name As String)
        Ctl(Form, Name).PerformClick()
    End Sub

    ' The name the last file dialog answered by AnswerFileDialog had offered.
    Public OfferedFileName As String

    ' Answers the next file dialog as a user would: the name it offers is kept in OfferedFileName,
    ' FileName is typed in its place and the dialog's Save/Open button pressed.
    Public Sub AnswerFileDialog(ByVal FileName As String)
        Dim Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim Watcher As New Windows.Forms.Timer With {.Interval = 10}
        ' The dialog opens in the folder it used last: the answer's own here, which holds no
        ' pictures for it to be making thumbnails of while it closes.
        GetType(Windows.Forms.Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", IO.Path.GetDirectoryName(FileName)})
        AddHandler Watcher.Tick, Sub()
                                     Dim Dialog As Windows.Forms.Form = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).FirstOrDefault(Function(F) F.GetType.FullName.StartsWith("System.Windows.Forms.CommonDialog"))
                                     If Dialog Is Nothing Then Exit Sub
                                     Watcher.Stop()
                                     Try
                                         Dim Owner As Object = Dialog.GetType.GetField("owner", Hidden).GetValue(Dialog)
                                         Dim NameBox As Windows.Forms.Control = GetType(Windows.Forms.FileDialog).GetField("fileNameComboBox", Hidden).GetValue(Owner)
                                         OfferedFileName = NameBox.Text
                                         NameBox.Text = FileName
                                         DirectCast(GetType(Windows.Forms.FileDialog).GetField("openSaveButton", Hidden).GetValue(Owner), Windows.Forms.Button).PerformClick()
                                     Finally
                                         ' A dialog that did not take the name is cancelled, so nothing hangs.
                                         If Dialog.Visible Then Dialog.Close()
                                     End Try
                                 End Sub
        Watcher.Start()
    End Sub

    Public Function Invoke(ByVal Target As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Dim T As Type = If(TypeOf Target Is Type, DirectCast(Target, Type), Target.GetType())
        Dim Instance As Object = If(TypeOf Target Is Type, Nothing, Target)
        Dim M As MethodInfo = T.GetMethods(Flags).First(Function(X) String.Equals(X.Name, Name, StringComparison.OrdinalIgnoreCase) AndAlso X.GetParameters().Length = Args.Length)
        Return M.Invoke(Instance, Args)
    End Function

End Module
