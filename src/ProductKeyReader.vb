Imports Microsoft.Win32

Public Class ProductKeyReader

    ' The 24 characters a product key is written in, in the order of their digit values.
    Private Const KeyChars As String = "BCDFGHJKMPQRTVWXY2346789"

    ''' <summary>
    ''' The product keys found in Registry.LocalMachine, one "product name: key" line a product:
    ''' Windows first, then each Office registration. A missing key or value, or a DigitalProductId
    ''' too short to hold its key, is passed over.
    ''' </summary>
    Public Function ProductKeys() As List(Of String)
        Dim keys As New List(Of String)
        AddProductKey(keys, Registry.LocalMachine, "SOFTWARE\Microsoft\Windows NT\CurrentVersion", 52)
        Using office As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Office")
            If office IsNot Nothing Then
                For Each version As String In office.GetSubKeyNames()
                    Using registration As RegistryKey = office.OpenSubKey(version & "\Registration")
                        If registration IsNot Nothing Then
                            ' Office 2010 keeps its key further into the value.
                            For Each id As String In registration.GetSubKeyNames()
                                AddProductKey(keys, registration, id, If(version = "14.0", 808, 52))
                            Next
                        End If
                    End Using
                Next
            End If
        End Using
        Return keys
    End Function

    Private Sub AddProductKey(keys As List(Of String), parent As RegistryKey, path As String, offset As Integer)
        Using key As RegistryKey = parent.OpenSubKey(path)
            If key Is Nothing Then Return
            Dim productName As Object = key.GetValue("ProductName")
            Dim digitalProductId As Byte() = TryCast(key.GetValue("DigitalProductId"), Byte())
            If productName Is Nothing OrElse digitalProductId Is Nothing OrElse digitalProductId.Length < offset + 15 Then Return
            keys.Add(productName & ": " & DecodeProductKey(digitalProductId, offset))
        End Using
    End Sub

    ''' <summary>
    ''' The 15 bytes at offset are a little-endian number: its 25 base-24 digits, most significant
    ''' first, are the key's characters, in five groups of five.
    ''' </summary>
    Private Function DecodeProductKey(digitalProductId As Byte(), offset As Integer) As String
        Dim number(14) As Byte
        Array.Copy(digitalProductId, offset, number, 0, 15)
        ' Windows 8 and later mark their layout with bit 3 of the last byte.
        Dim isWindows8 As Boolean = (number(14) And 8) <> 0
        number(14) = number(14) And Not CByte(8)

        Dim key As String = ""
        For digit As Integer = 1 To 25
            Dim remainder As Integer = 0
            For i As Integer = 14 To 0 Step -1
                remainder = remainder * 256 + number(i)
                number(i) = CByte(remainder \ 24)
                remainder = remainder Mod 24
            Next
            key = KeyChars(remainder) & key
        Next

        If isWindows8 Then
            ' The first digit tells where the N stands among the 24 that follow it.
            key = key.Substring(1).Insert(KeyChars.IndexOf(key(0)), "N")
        End If
        For group As Integer = 20 To 5 Step -5
            key = key.Insert(group, "-")
        Next
        Return key
    End Function

End Class
