Imports Microsoft.Win32
Imports Xunit

Public Class ScanTests
    Inherits MainWindowTest

    Private Const Windows As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion"

    Public Sub New()
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE", False)
    End Sub

    ''' <summary>
    ''' Writes a product's entry: its name, and a DigitalProductId of size bytes holding the 15 key
    ''' bytes (hex, lowest first) at offset.
    ''' </summary>
    Private Sub SetProduct(path As String, name As String, size As Integer, offset As Integer, keyBytes As String)
        Dim digitalProductId(size - 1) As Byte
        For i As Integer = 0 To 14
            If offset + i < size Then digitalProductId(offset + i) = Convert.ToByte(keyBytes.Substring(2 * i, 2), 16)
        Next
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(path)
            key.SetValue("ProductName", name)
            key.SetValue("DigitalProductId", digitalProductId)
        End Using
    End Sub

    <Fact>
    Public Sub ScanListsTheWindowsAndOfficeKeysOfEachLayout()
        SetProduct(Windows, "Windows 7 Ultimate", 164, 52, "70185c737bd7bf577467415339ef00")
        SetProduct("SOFTWARE\Microsoft\Office\15.0\Registration\{A}", "Office 2013", 164, 52, "f4f19b15ab4db202fa4f9be0aea008")
        SetProduct("SOFTWARE\Microsoft\Office\14.0\Registration\{B}", "Office 2010", 1272, 808, "7c36638f7be2e11c3884fe6601c803")

        _window.Scan1.PerformClick()

        Dim lines As String() = _window.TextBox1.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Windows 7 Ultimate: FXKQ2-8MRTB-9YHJ6-PW3VC-D7GXM", lines(0))
        Assert.Equal({"Office 2010: W2KDT-6QHJ8-YVPMX-4RCB9-G7F3T", "Office 2013: QXNRT-8KJ2W-9DMF6-HPY4V-B7C3G"}, lines.Skip(1).OrderBy(Function(line) line))
    End Sub

    <Fact>
    Public Sub TooShortIdsArePassedOverAndANewScanReplacesTheText()
        SetProduct(Windows, "Windows 7 Ultimate", 164, 52, "70185c737bd7bf577467415339ef00")
        _window.Scan1.PerformClick()
        Assert.Equal("Windows 7 Ultimate: FXKQ2-8MRTB-9YHJ6-PW3VC-D7GXM", _window.TextBox1.Text)

        SetProduct(Windows, "Windows 7 Ultimate", 60, 52, "70185c737bd7bf577467415339ef00")
        SetProduct("SOFTWARE\Microsoft\Office\14.0\Registration\{B}", "Office 2010", 164, 808, "7c36638f7be2e11c3884fe6601c803")
        SetProduct("SOFTWARE\Microsoft\Office\15.0\Registration\{A}", "Office 2013", 164, 52, "f4f19b15ab4db202fa4f9be0aea008")
        _window.Scan1.PerformClick()
        Assert.Equal("Office 2013: QXNRT-8KJ2W-9DMF6-HPY4V-B7C3G", _window.TextBox1.Text)
    End Sub

End Class
