''' <summary>
''' The status of an upgrade download: its size, progress and time left; Cancel stops it.
''' </summary>
Public Class frmStatusDownloadWeb
    Inherits Form

    Friend lblStatus1 As New Label With {.Location = New Point(12, 12), .Size = New Size(360, 20)}
    Friend Bar1 As New ProgressBar With {.Location = New Point(12, 36), .Size = New Size(360, 20)}
    Friend lblTimeLeft As New Label With {.Location = New Point(12, 62), .Size = New Size(260, 20)}
    Friend WithEvents btnCancel As New Button With {.Location = New Point(297, 60), .Size = New Size(75, 23), .Tag = "Res11_Button_02", .Text = "Cancel"}
    Private Downloader As objWebDownload

    ''' <summary>StatusType 0 is an upgrade download, the only kind there is.</summary>
    Public Sub New(ByVal StatusType As Integer, ByVal FileName As String, ByVal MyDownloader As objWebDownload)
        Downloader = MyDownloader
        Text = FileName
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(384, 94)
        Controls.AddRange(New Control() {lblStatus1, Bar1, lblTimeLeft, btnCancel})
        LoadResStrings(Me)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Downloader.CancelDownload()
    End Sub
End Class
