Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' What the tests share: a machine of their own (a registry folder, the stand-ins of the Windows
''' tools on PATH, and the stand-in of the program's site behind http_proxy), the main window as the
''' program creates it, and the hand that answers its dialogs.
''' </summary>
Module TestMachine

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "SimpleKey.Tests." & Process.GetCurrentProcess().Id)
    Public ReadOnly StubsLog As String = Path.Combine(Folder, "stubs.log")
    Public ReadOnly SiteVersionFile As String = Path.Combine(Folder, "site", "simpleKey", "file", "fileversion.txt")
    Private _site As Process

    Private Sub Prepare()
        If _site IsNot Nothing Then Return
        Directory.CreateDirectory(Path.GetDirectoryName(SiteVersionFile))
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Folder, "registry"))
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("STUBS_LOG", StubsLog)

        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        _site = Process.Start("python3", String.Format("""{0}"" ""{1}"" {2}", Path.Combine(stubs, "site.py"), Path.Combine(Folder, "site"), port))
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             _site.Kill()
                                                             Directory.Delete(Folder, True)
                                                         End Sub
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        For tries As Integer = 1 To 50
            Try
                Using client As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Shows the main window that the program's start creates (My.Forms.Form1).
    ''' </summary>
    Function StartMainWindow() As Form1
        Prepare()
        Dim window As Form1 = Global.SimpleKey.My.MyProject.Forms.Form1
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>
    ''' Runs click while a timer waits for the modal dialog that it opens and hands it to answer,
    ''' which must close it. Returns the dialog, or Nothing when none opened.
    ''' </summary>
    Function AnswerDialog(click As Action, answer As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        Dim openBefore As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not openBefore.Contains(f))
                                       If dialog Is Nothing Then Return
                                       timer.Stop()
                                       answer(dialog)
                                   End Sub
            timer.Start()
            click()
        End Using
        Return dialog
    End Function

    ''' <summary>
    ''' Runs click, answers the message box that it opens as its button of that result would, and
    ''' returns the box's message (Nothing when none opened).
    ''' </summary>
    Function AnswerMessage(click As Action, answer As DialogResult) As String
        Dim box As Form = AnswerDialog(click, Sub(dialog) dialog.DialogResult = answer)
        Return If(box Is Nothing, Nothing, Field(box, "msgbox_text"))
    End Function

    ''' <summary>
    ''' A private field of Mono's own dialogs, which the tests read and fill as a user would.
    ''' </summary>
    Function Field(target As Object, name As String) As Object
        Dim type As Type = target.GetType()
        Do Until type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance) IsNot Nothing
            type = type.BaseType
        Loop
        Return type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

End Module

''' <summary>
''' A test of the main window: the window is shown before each test and closed after it.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Protected ReadOnly _window As Form1 = StartMainWindow()

    Public Sub Dispose() Implements IDisposable.Dispose
        _window.Close()
    End Sub

End Class
