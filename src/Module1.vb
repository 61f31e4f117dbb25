' Shared helpers: getSerialNumber reads the operating system's serial number through WMI, two
' functions return MD5 hashes as hex text in different formats, and two more round to two or three
' decimal places.
Imports System.Management
Imports System.Text
Imports System.Security.Cryptography

Module Module1

    ''' <summary>
    ''' Returns the SerialNumber of the last Win32_OperatingSystem object, or an empty string when
    ''' the query yields none.
    ''' </summary>
    Public Function getSerialNumber() As String
        Dim ret As String = String.Empty
        Dim moc As ManagementObjectCollection
        Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_OperatingSystem")
        moc = searcher.Get()

        Dim mo As ManagementObject
        For Each mo In moc
            ret = mo("SerialNumber").ToString()
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Hashes the UTF-16 bytes of the text and returns upper-case hex pairs joined by hyphens.
    ''' </summary>
    Public Function md5sum(ByVal SourceText As String) As String
        Dim ByteSourceText As Byte() = Encoding.Unicode.GetBytes(SourceText)
        Dim md5Provider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim ByteHash As Byte() = md5Provider.ComputeHash(ByteSourceText)

        Return BitConverter.ToString(ByteHash)
    End Function

    ''' <summary>
    ''' Hashes the ASCII bytes, not UTF-16 as md5sum does, and returns 32 lowercase hex digits with
    ''' no separators.
    ''' </summary>
    Public Function md5hex(ByVal inputPassword As String) As String

        Dim encoder As New System.Text.ASCIIEncoding

        Dim inputBytes() As Byte = encoder.GetBytes(inputPassword)

        Dim md5Provider As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim hashedBytes() As Byte = md5Provider.ComputeHash(inputBytes)

        Dim b As Byte
        Dim hashedPassword As New System.Text.StringBuilder

        For Each b In hashedBytes
            hashedPassword.Append(b.ToString("x2").ToUpper)
        Next

        Return hashedPassword.ToString.ToLower

    End Function

    ''' <summary>
    ''' Adds half a hundredth, then floors with Int: 1.236 becomes 1.241, then 124.1, then 124,
    ''' giving 1.24.
    ''' </summary>
    Public Function round2Digits(ByVal value As Double) As Double
        Return Int((value + 0.005) * 100) / 100
    End Function

    Public Function round3Digits(ByVal value As Double) As Double
        Return Int((value + 0.0005) * 1000) / 1000
    End Function

End Module
