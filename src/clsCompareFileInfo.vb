Imports System.IO

''' <summary>
''' Orders the saved flows newest first, by last write time, for the file list's Recent tab.
''' </summary>
Public Class clsCompareFileInfo
    Implements IComparer

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Return DirectCast(y, FileInfo).LastWriteTime.CompareTo(DirectCast(x, FileInfo).LastWriteTime)
    End Function

End Class
