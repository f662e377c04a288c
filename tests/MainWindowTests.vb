Imports System.IO
Imports Xunit

Public Class MainWindowTests
    Inherits MainWindowTest

    <Fact>
    Public Sub StartShowsTheWindowWithTheTrayIconHidden()
        Assert.Equal("Simple Key", _window.Text)
        Assert.True(_window.Visible)
        Assert.False(_window.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub SaveAppendsTheTextToTheChosenFileAndCancelWritesNothing()
        Dim file As String = Path.Combine(Folder, "keys.txt")
        ' The second time, the dialog asks whether to replace the file that is there: Yes.
        Dim save = Function(replace As Boolean) _
            Sub(dialog As Form)
                Dim saveDialog As Object = Field(dialog, "owner")
                CType(Field(saveDialog, "fileNameComboBox"), ComboBox).Text = file
                Dim saveButton As Button = Field(saveDialog, "openSaveButton")
                If replace Then
                    Assert.Contains("keys.txt", AnswerMessage(AddressOf saveButton.PerformClick, DialogResult.Yes))
                Else
                    saveButton.PerformClick()
                End If
            End Sub
        _window.TextBox1.Text = "Windows: KEY" & vbCrLf
        AnswerDialog(AddressOf _window.Button1.PerformClick, save(False))
        AnswerDialog(AddressOf _window.Button1.PerformClick, save(True))
        Assert.Equal("Windows: KEY" & vbCrLf & "Windows: KEY" & vbCrLf, IO.File.ReadAllText(file))

        _window.TextBox1.Text = "more"
        AnswerDialog(AddressOf _window.Button1.PerformClick, Sub(dialog) CType(Field(Field(dialog, "owner"), "cancelButton"), Button).PerformClick())
        Assert.Equal("Windows: KEY" & vbCrLf & "Windows: KEY" & vbCrLf, IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub SendToTrayHidesTheWindowAndOpenSimpleKeyBringsItBack()
        _window.UpdateToolStripMenuItem1.PerformClick()
        Assert.False(_window.Visible)
        Assert.True(_window.NotifyIcon1.Visible)
        Assert.Equal("Simple Key 2.0.0.4", _window.NotifyIcon1.Text)

        _window.ToolStripMenuItem1.PerformClick()
        Assert.True(_window.Visible)
        Assert.False(_window.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub ExitButtonAndTrayExitHideTheIconAndCloseTheProgram()
        _window.NotifyIcon1.Visible = True
        _window.Button3.PerformClick()
        Application.DoEvents()
        Assert.False(_window.NotifyIcon1.Visible)
        Assert.True(_window.IsDisposed)

        Dim second As Form1 = StartMainWindow()
        second.UpdateToolStripMenuItem1.PerformClick()
        second.ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.False(second.NotifyIcon1.Visible)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub LoadFromNetworkSaysComingSoon()
        Assert.Equal("Sorry, Comming Soon.", AnswerMessage(AddressOf _window.LoadHiveToolStripMenuItem.PerformClick, DialogResult.OK))
    End Sub

    <Fact>
    Public Sub AboutAndEulaOpenTheirWindowsAndOkClosesThem()
        _window.AboutToolStripMenuItem1.PerformClick()
        Dim about As About = Application.OpenForms.OfType(Of About)().Single()
        Assert.Equal("About Simple Key", about.Text)
        Assert.Equal("Simple Key" & vbCrLf & "Version 2.0.0.4", about.Label1.Text)
        about.OK.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of About)())

        _window.EULAToolStripMenuItem1.PerformClick()
        Dim licence As eula = Application.OpenForms.OfType(Of eula)().Single()
        Assert.Equal("E.U.L.A", licence.Text)
        Assert.True(licence.TextBox1.ReadOnly)
        Assert.Contains("without warranty", licence.TextBox1.Text)
        licence.OK.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of eula)())
    End Sub

End Class
