Imports System.Reflection
Imports System.Diagnostics

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the real form as the program shows it, and a drive stand-in on its own virtual line.
Module Harness

    Function Start() As TordaRio.frm_WelletraTool
        Dim form As New TordaRio.frm_WelletraTool()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Member(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    Sub SetMember(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance, Nothing,
            Array.ConvertAll(args, Function(a) a.GetType()), Nothing).Invoke(target, args)
    End Function

    ' Raises a control's protected event method, as a mouse press or release does.
    Sub Raise(ByVal control As Control, ByVal method As String)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control,
            New Object() {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    ' A left mouse click as the window system delivers it: button down and up at one point.
    Sub MouseClick(ByVal control As Control)
        Dim wndProc As MethodInfo = control.GetType().GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each code As Integer In {&H201, &H202}
            wndProc.Invoke(control, New Object() {Message.Create(control.Handle, code, New IntPtr(If(code = &H201, 1, 0)), New IntPtr((5 << 16) Or 5))})
        Next
    End Sub

    ' One refresh tick of the real timer handler.
    Sub Tick(ByVal form As TordaRio.frm_WelletraTool)
        CallPrivate(form, "tim_RefreshValues_Tick", form, EventArgs.Empty)
    End Sub

    ' Runs the action and answers each message box it opens with OK; returns their texts.
    Function AnswerMessages(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                        If open.GetType().Name.Contains("MessageBox") Then
                                            Dim text As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            texts.Add(If(text Is Nothing, open.Text, CStr(text.GetValue(open))))
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return texts
    End Function

    ' The window connected to the stand-in, after its first refresh.
    Function Connected(ByVal line As DriveLine) As TordaRio.frm_WelletraTool
        Dim form = Start()
        Connect(form, line.Port)
        Tick(form)
        Return form
    End Function

    Function Connect(ByVal form As TordaRio.frm_WelletraTool, ByVal port As String) As List(Of String)
        form.ComboBox_Com_Port.Text = port
        form.ComboBox_BaudRate.Text = "38400"
        Return AnswerMessages(Sub() form.cbt_Serial_Connect.PerformClick())
    End Function

End Module

' A socat pty pair with the drive stand-in on its far end, fed from drive.dat with the given
' lines on top. The tool's end is Port; what the stand-in printed is Log.
Class DriveLine
    Implements IDisposable

    Public ReadOnly Port, FarEnd As String
    ReadOnly socat, drive As Process
    ReadOnly output As New Text.StringBuilder()
    Shared ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(DriveLine).Assembly.Location)

    Sub New(ByVal ParamArray extraLines() As String)
        Dim name As String = IO.Path.Combine(IO.Path.GetTempPath(), "tordario-test-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Port = name & "-tool"
        FarEnd = name & "-drive"
        Dim data As String = name & ".dat"
        IO.File.WriteAllLines(data, IO.File.ReadAllLines(IO.Path.Combine(Folder, "drive.dat")).Concat(extraLines))
        socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Port & " pty,raw,echo=0,link=" & name & "-drive") With {.UseShellExecute = False})
        Dim waited As Integer = 0
        Do Until (IO.File.Exists(Port) And IO.File.Exists(name & "-drive")) Or waited > 100
            Threading.Thread.Sleep(50) : waited += 1
        Loop
        drive = New Process() With {.StartInfo = New ProcessStartInfo("mono", IO.Path.Combine(Folder, "Drive.exe") & " " & name & "-drive " & data) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler drive.OutputDataReceived, Sub(s, e)
                                                 SyncLock output
                                                     output.AppendLine(e.Data)
                                                 End SyncLock
                                             End Sub
        drive.Start()
        drive.BeginOutputReadLine()
        Do Until Log.Contains("listening") Or waited > 200
            Threading.Thread.Sleep(50) : waited += 1
        Loop
    End Sub

    ' What the stand-in printed, once its output has come to rest.
    ReadOnly Property Log As String
        Get
            Dim seen As Integer = -1
            Do Until seen = output.Length
                seen = output.Length
                Threading.Thread.Sleep(100)
            Loop
            SyncLock output
                Return output.ToString()
            End SyncLock
        End Get
    End Property

    ' Stops the stand-in, so the line stays open but nothing answers.
    Sub StopDrive()
        If Not drive.HasExited Then drive.Kill() : drive.WaitForExit()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        StopDrive()
        If Not socat.HasExited Then socat.Kill()
    End Sub

End Class
