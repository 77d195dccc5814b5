' Test helper: one UI thread for the program's forms (its default instance frmStart), a closer
' for the message boxes they show, and the controller stand-in (socat joining a pseudo-terminal
' to stubs/ModbusSlave) that the program's port opens.
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    Public ReadOnly Port As String = Path.Combine(Path.GetTempPath(), "ttyITC-" & Process.GetCurrentProcess().Id)
    ' The documents handed to the desktop's opener, one a line.
    Public ReadOnly Opened As String = Path.Combine(Path.GetTempPath(), "itc-opener-" & Process.GetCurrentProcess().Id, "opened")
    ' The stand-in's start values: version 0002.0011, status 0100h, outputs 3, nominal values,
    ' temperatures 23/27, fans, valve 55, error code 5, inputs 5.
    Public Const StartValues As String = "2D=2 2E=17 28=256 2A=3 30=10 31=20 32=30 33=40 34=50 " &
        "3D=23 3E=27 3F=1000 40=1100 41=1200 42=1300 43=55 44=5 45=5"
    ' The text of every message box shown, and the button that closes the next ones.
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    ' The file that the next open or save dialog is given.
    Public DialogFile As String
    Private host As Control
    Private controller As Process

    ' Mono's own SetEnvironmentVariable leaves the native environment, where Mono looks for xdg-open.
    <Runtime.InteropServices.DllImport("libc")>
    Private Function setenv(name As String, value As String, overwrite As Integer) As Integer
    End Function

    ' The default instance, loaded (its Load handler run) on the UI thread as the program shows it.
    Public ReadOnly Property Main As IT_Solrirel.frmStart
        Get
            Start()
            Dim f As IT_Solrirel.frmStart = Nothing
            Run(Sub()
                    f = IT_Solrirel.My.MyProject.Forms.frmStart
                    If Not f.Visible Then f.Show()
                End Sub)
            Return f
        End Get
    End Property

    Public Sub Run(action As Action)
        Start()
        Dim err As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ' Waits, with the UI thread free to run its timers, until the condition holds there.
    Public Function WaitFor(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do
            Dim ok As Boolean
            Run(Sub() ok = condition())
            If ok Then Return True
            Thread.Sleep(100)
        Loop While Now < until
        Return False
    End Function

    ' Runs the action on the UI thread and returns the messages it showed.
    Public Function Shown(action As Action) As List(Of String)
        Messages.Clear()
        Run(action)
        Return New List(Of String)(Messages)
    End Function

    Private Sub Start()
        If host IsNot Nothing Then Return
        Dim slave As String = Path.Combine(AppContext.BaseDirectory, "ModbusSlave.exe")
        ' The shell stops socat (and with it the slave) when this process, and so its pipe, ends;
        ' the field keeps the pipe from being collected before.
        controller = Process.Start(New ProcessStartInfo("sh", "-c ""socat pty,raw,echo=0,link=" & Port & " 'EXEC:mono " & slave & " " &
            StartValues & "' & read x; kill $!""") With {.UseShellExecute = False, .RedirectStandardInput = True})
        For i As Integer = 1 To 100
            If File.Exists(Port) Then Exit For
            Thread.Sleep(50)
        Next
        SaveSetting("IT-Cooling", "Startup", "Portname", Port)
        ' Stand-in for the desktop's document opener (a desktop program, not rebuilt): Mono opens a
        ' document with xdg-open; this one notes the document if it exists.
        Dim opener As String = Path.GetDirectoryName(Opened)
        Directory.CreateDirectory(opener)
        File.WriteAllText(Path.Combine(opener, "xdg-open"), "#!/bin/sh" & vbLf & "[ -f ""$1"" ] && echo ""$1"" >> " & Opened & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(opener, "xdg-open")).WaitForExit()
        setenv("PATH", opener & ":" & Environment.GetEnvironmentVariable("PATH"), 1)
        Directory.SetCurrentDirectory(AppContext.BaseDirectory)
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Control()
                                Dim handle As IntPtr = host.Handle
                                Dim closer As New Windows.Forms.Timer With {.Interval = 100}
                                AddHandler closer.Tick, AddressOf CloseMessageBoxes
                                closer.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                Dim fields() As Control = Controls(f).ToArray()
                fields.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = DialogFile
                fields.OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
            End If
        Next
    End Sub

    Private Iterator Function Controls(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each grandChild As Control In Controls(child)
                Yield grandChild
            Next
        Next
    End Function
End Module
