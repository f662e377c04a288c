Imports System.Drawing
Imports System.Resources
Imports System.IO
Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Preparations before running the GUI"

#End Region

#Region "Coding"
    Private Sub Scan1_Click(sender As System.Object, e As System.EventArgs) Handles Scan1.Click
        TextBox1.Text = String.Join(vbCrLf, _ProductKeyReader.ProductKeys())
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim obj_Writer As StreamWriter

        Dim SaveFileDialog1 As New System.Windows.Forms.SaveFileDialog()
        SaveFileDialog1.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveFileDialog1.CheckPathExists = True
        SaveFileDialog1.Title = "Simple Key - Save Product Keys To File."
        If SaveFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            ' AppendText adds to an existing file, so saving twice to one file keeps the earlier keys.
            obj_Writer = File.AppendText(SaveFileDialog1.FileName)
            obj_Writer.Write(TextBox1.Text)
            obj_Writer.Flush()
            obj_Writer.Close()
        Catch ex As Exception
            MessageBox.Show("The product keys could not be saved." & vbCrLf & ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Shutdown()
    End Sub

    Private Sub DisclaimerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DisclaimerToolStripMenuItem.Click
        If File.Exists(_Info.AppDirectory & "\Disclaimer.txt") Then

            Try
                ' Starting a .txt path goes through the shell, so it opens in whatever program is
                ' associated with text files.
                Dim startInfo As New System.Diagnostics.ProcessStartInfo(_Info.AppDirectory & "/Disclaimer.txt")
                startInfo.WindowStyle = ProcessWindowStyle.Normal
                Process.Start(startInfo)
            Catch ex As IOException
                MessageBox.Show("cannot be found.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Else
            MessageBox.Show("The Disclaimer.txt file cannot be found.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub SupportedSoftwareToolStripMenuItem1_Click_1(sender As System.Object, e As System.EventArgs) Handles SupportedSoftwareToolStripMenuItem1.Click
        ' With the default shell execute of .NET Framework, a URL opens in the user's default
        ' browser.
        Process.Start("http://simplekey-site.example/simpleKey/supportedprograms.htm")
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        About.Show()
    End Sub

    Private Sub AntiSpamVirusPolicyToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        If File.Exists(_Info.AppDirectory & "\data\english\Docs\antisvp.txt") Then

            Try
                Dim startInfo As New System.Diagnostics.ProcessStartInfo(_Info.AppDirectory & "\data\english\Docs\antisvp.txt")
                startInfo.WindowStyle = ProcessWindowStyle.Normal
                Process.Start(startInfo)
            Catch ex As IOException
                MessageBox.Show("antisvp.txt cannot be found.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Else
            MessageBox.Show("The antisvp.txt file cannot be found.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub


    Private Sub RegeditToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RegeditToolStripMenuItem.Click
        ' Any failure to start the program is ignored without a message.
        On Error Resume Next
        Process.Start("regedt32.exe")
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Process.Start("http://simplekey-update.example")
    End Sub

    Protected Sub Shutdown()
        ' Hiding the icon before exit keeps a stale tray icon from staying in the notification
        ' area after the process ends.
        NotifyIcon1.Visible = False
        Application.Exit()
    End Sub

    Private Sub UpdateToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles UpdateToolStripMenuItem1.Click
        ' Tray mode shows only the icon while the form is hidden. Double-clicking the icon or
        ' ToolStripMenuItem1 brings the form back and hides the icon again.
        Hide()
        NotifyIcon1.Visible = True
        NotifyIcon1.Text = "Simple Key 2.0.0.4"
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The icon starts hidden and is shown only while the form is hidden.
        NotifyIcon1.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Shutdown()
    End Sub

    Private Sub NotifyIcon1_DoubleClick(sender As Object, e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        NotifyIcon1.Visible = False
        Show()
    End Sub

    Private Sub RegistryEditorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RegistryEditorToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("regedt32.exe")
    End Sub

    Private Sub TaskManagerToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles TaskManagerToolStripMenuItem1.Click
        On Error Resume Next
        Process.Start("taskmgr.exe")
    End Sub

    Private Sub TaskManagerToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles TaskManagerToolStripMenuItem2.Click
        On Error Resume Next
        Process.Start("taskmgr.exe")
    End Sub

    Private Sub RegeditToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RegeditToolStripMenuItem1.Click
        On Error Resume Next
        Process.Start("regedt32.exe")
    End Sub

    Private Sub NotePadToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles NotePadToolStripMenuItem1.Click
        On Error Resume Next
        Process.Start("notepad.exe")
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        Process.Start("http://simplekey-site.example/simpleKey/")
    End Sub

    Private Sub UpdateToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles UpdateToolStripMenuItem2.Click
        Dim programVersion As String
        Dim mbresult As DialogResult
        Dim newVersion As String
        Dim client As New WebClient

        ' This literal and the tray tooltip text in UpdateToolStripMenuItem1_Click carry the same
        ' version and must be changed together.
        programVersion = "2.0.0.4"
        ' Runs on the UI thread, so the window stays unresponsive until the download returns.
        Try
            newVersion = client.DownloadString("http://simplekey-site.example/simpleKey/file/fileversion.txt")
        Catch ex As WebException
            MessageBox.Show("The latest version could not be checked." & vbCrLf & ex.Message, "Simple Key Updater", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' Both sides are compared as versions, number by number, so a line break after the site's
        ' version or a two-digit part doesn't change the order.
        Dim latest As Version = Nothing
        If Version.TryParse(newVersion.Trim(), latest) AndAlso latest > New Version(programVersion) Then
            mbresult = MessageBox.Show("There is a new verison available." & vbCrLf &
                   "Would you like to download the latest update?", "Simple Key Updater",
                   MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If mbresult = DialogResult.Yes Then
                Process.Start("http://simplekey-site.example/simpleKey/file/SimpleKey.zip")
            Else
                Exit Sub
            End If
        Else
            MessageBox.Show("There is no new version available!", "Simple Key Updater", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        NotifyIcon1.Visible = False
        Show()
    End Sub

#End Region

    Private Sub LoadHiveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LoadHiveToolStripMenuItem.Click
        MsgBox("Sorry, Comming Soon.")
    End Sub

    Private Sub SuggestSoftwareToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SuggestSoftwareToolStripMenuItem.Click
        Process.Start("http://simplekey-site.example/simpleKey/suggest.htm")
    End Sub

    Private Sub EULAToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles EULAToolStripMenuItem1.Click
        eula.Show()
    End Sub

End Class
