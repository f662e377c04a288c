Imports System.IO
Imports Xunit

Public Class ToolsAndUpdateTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Clicks item and returns the name that the tool's stand-in reports when it starts.
    ''' </summary>
    Private Function ToolStartedBy(item As ToolStripMenuItem) As String
        File.Delete(StubsLog)
        item.PerformClick()
        For tries As Integer = 1 To 100
            If File.Exists(StubsLog) AndAlso File.ReadAllText(StubsLog).EndsWith(vbLf) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return File.ReadAllText(StubsLog).Trim()
    End Function

    <Fact>
    Public Sub ToolItemsStartTheirTools()
        Assert.Equal("regedt32.exe", ToolStartedBy(_window.RegistryEditorToolStripMenuItem))
        Assert.Equal("taskmgr.exe", ToolStartedBy(_window.TaskManagerToolStripMenuItem1))
        Assert.Equal("taskmgr.exe", ToolStartedBy(_window.TaskManagerToolStripMenuItem2))
        Assert.Equal("regedt32.exe", ToolStartedBy(_window.RegeditToolStripMenuItem1))
        Assert.Equal("notepad.exe", ToolStartedBy(_window.NotePadToolStripMenuItem1))
    End Sub

    <Fact>
    Public Sub UpdateComparesTheSiteVersionWithItsOwn()
        File.WriteAllText(SiteVersionFile, "2.0.0.4")
        Assert.Equal("There is no new version available!", AnswerMessage(AddressOf _window.UpdateToolStripMenuItem2.PerformClick, DialogResult.OK))

        File.WriteAllText(SiteVersionFile, "2.0.0.4" & vbLf)
        Assert.Equal("There is no new version available!", AnswerMessage(AddressOf _window.UpdateToolStripMenuItem2.PerformClick, DialogResult.OK))

        File.WriteAllText(SiteVersionFile, "2.0.0.5")
        Assert.Contains("Would you like to download the latest update?", AnswerMessage(AddressOf _window.UpdateToolStripMenuItem2.PerformClick, DialogResult.No))

        File.WriteAllText(SiteVersionFile, "2.0.0.10")
        Assert.Contains("Would you like to download the latest update?", AnswerMessage(AddressOf _window.UpdateToolStripMenuItem2.PerformClick, DialogResult.No))
    End Sub

    <Fact>
    Public Sub UpdateTellsWhenTheSiteHasNoVersion()
        File.Delete(SiteVersionFile)
        Assert.StartsWith("The latest version could not be checked.", AnswerMessage(AddressOf _window.UpdateToolStripMenuItem2.PerformClick, DialogResult.OK))
    End Sub

End Class
