Imports System.IO

''' <summary>
''' Helpers of the upgrade download.
''' </summary>
Module Funkcije
    ''' <summary>
    ''' A byte count with its prefix: 512 gives "512 B", 1536 "1.5 kB", 2621440 "2.5 MB".
    ''' </summary>
    Public Function AutoPredpona_Byte(ByVal Bytes As Double) As String
        Dim Prefixes() As String = {"B", "kB", "MB", "GB", "TB"}
        Dim i As Integer = 0
        While Bytes >= 1024 AndAlso i < Prefixes.Length - 1
            Bytes /= 1024
            i += 1
        End While
        Return Math.Round(Bytes, 1).ToString & " " & Prefixes(i)
    End Function

    ''' <summary>
    ''' A time left in seconds: 13 gives "13 s", 125 "2 min 5 s", 3725 "1 h 2 min".
    ''' </summary>
    Public Function FormatTimeStatus(ByVal Seconds As Integer) As String
        If Seconds < 60 Then Return Seconds & " s"
        If Seconds < 3600 Then Return Seconds \ 60 & " min " & Seconds Mod 60 & " s"
        Return Seconds \ 3600 & " h " & (Seconds Mod 3600) \ 60 & " min"
    End Function

    Public Sub Msg_NapakaInternetConnection()
        MessageBox.Show(ResLang.GetString("Res10_MDI_6"), "elSet2", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>Deletes the file if it is there.</summary>
    Public Sub DeleteFile(ByVal FileName As String)
        If File.Exists(FileName) Then File.Delete(FileName)
    End Sub
End Module
