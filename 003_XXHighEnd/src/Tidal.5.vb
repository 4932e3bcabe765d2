' Writes AlbumType.txt holding the type, only when it is "album" in any letter case.
Imports System.IO

Partial Public NotInheritable Class Tidal

    Public Sub CheckAlbumType(ByVal FormedPathVolumes As String, ByVal AlbumType As String)
        If AlbumType.ToLower = "album" Then
            ' Plain concatenation: the path must already end with a separator.
            Dim Filename = FormedPathVolumes & "AlbumType.txt"
            Dim SW As StreamWriter = File.CreateText(Filename)
            SW.WriteLine(AlbumType)
            SW.Close()
        End If
    End Sub

End Class
