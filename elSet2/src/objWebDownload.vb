' Downloads files from the configured upgrade URL with a WebClient in one of three ways. The UGI
' file and history files download synchronously with no status form, through a MyWebClient that
' applies a timeout. The history file is then opened in Notepad. Upgrades download asynchronously
' with a progress form driven by ProgressChanged, and DownloadCompleted closes it, then either
' removes the partial file or opens the Upgrades folder. The file name, folder, stopwatch and
' status form are shared fields that DownloadUpgrade sets and the event handlers read.
Imports System.Net
Public Class objWebDownload
    Dim Client As New WebClient
    Dim SpeedTimer As New Stopwatch
    Dim objStatus As frmStatusDownloadWeb
    Dim strFileName, strFolder As String

    ''' <summary>
    ''' Blocks until the file is saved in the startup folder. A timeout of 0 leaves the request's
    ''' default timeout in place.
    ''' </summary>
    Public Sub DownloadUgiFile(ByVal MyLinkTimeout As Short)
        DownloadFile(MyOptions.UpgradeURL & MyApp.UgiFileName, Application.StartupPath & "\" & MyApp.UgiFileName, False, False, MyLinkTimeout)
    End Sub

    Public Sub DownloadHistoryFile(ByVal FileName As String)
        If Dir(Application.StartupPath & "\Upgrades\Temp") = "" Then

            CreateDirectory(Application.StartupPath & "\Upgrades\Temp")

        End If


        DownloadFile(MyOptions.UpgradeURL & FileName, Application.StartupPath & "\Upgrades\Temp\" & FileName, False, False, 5000)

        Process.Start("notepad.exe", Application.StartupPath & "\Upgrades\Temp\" & FileName)

    End Sub


    Public Sub DownloadUpgrade(ByVal FileName As String)
        strFileName = FileName
        strFolder = Application.StartupPath & "\Upgrades\"

        If Dir(Application.StartupPath & "\Upgrades") = "" Then
            CreateDirectory(Application.StartupPath & "\Upgrades")
        End If


        ' The stopwatch feeds the time-left estimate in ProgressChanged.
        SpeedTimer.Start()

        DownloadFile(MyOptions.UpgradeURL & FileName, Application.StartupPath & "\Upgrades\" & FileName, True, True, 0)


    End Sub

    ''' <summary>
    ''' The synchronous path swaps in a MyWebClient carrying the timeout. The asynchronous path
    ''' keeps the current client, so MyLinkTimeout has no effect there. Any existing destination
    ''' file is deleted before downloading.
    ''' </summary>
    Private Sub DownloadFile(ByVal SourceFileName As String, ByVal DestFileName As String, ByVal ShowStatus As Boolean, ByVal Async As Boolean, ByVal MyLinkTimeout As Short)

        If Async = False Then
            Client = New MyWebClient(MyLinkTimeout)
        End If

        If ShowStatus Then
            objStatus = New frmStatusDownloadWeb(0, strFileName, Me)
            objStatus.Show()
        Else
            ' Cleared so ProgressChanged returns at once when no status form is shown.
            objStatus = Nothing
        End If

        ' Handlers are attached on every call.
        AddHandler Client.DownloadProgressChanged, AddressOf ProgressChanged
        AddHandler Client.DownloadFileCompleted, AddressOf DownloadCompleted

        DeleteFile(DestFileName)

        If Async = True Then
            Client.DownloadFileAsync(New Uri(SourceFileName), DestFileName)
        Else
            Client.DownloadFile(New Uri(SourceFileName), DestFileName)
        End If

        Client.InitializeLifetimeService()
    End Sub

    ''' <summary>
    ''' DownloadCompleted then runs with Cancelled set and deletes the partial file.
    ''' </summary>
    Public Sub CancelDownload()
        Client.CancelAsync()

    End Sub

    Private Sub ProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        ' Static, so the count keeps growing across progress events and across downloads on this
        ' object.
        Static iBytesReceivedCtr As Short

        If IsNothing(objStatus) = True Then Exit Sub

        Dim TotalBytesReceived As Double
        Dim TotalBytesToReceive As Double
        Dim PercentageCompleted As Double

        TotalBytesReceived = Double.Parse(e.BytesReceived.ToString)
        TotalBytesToReceive = Double.Parse(e.TotalBytesToReceive.ToString)

        ' WebClient reports -1 when the server sends no length, so only the message pump runs.
        If TotalBytesToReceive <= 0 Then
            Application.DoEvents()
            Exit Sub
        End If

        ' For example, 512000 of 2048000 bytes gives 25, shown as "name (25%)" and bar value 25.
        PercentageCompleted = (TotalBytesReceived / TotalBytesToReceive) * 100

        objStatus.Text = strFileName & " (" & Integer.Parse(Math.Truncate(PercentageCompleted).ToString) & "%)"
        objStatus.Bar1.Value = Integer.Parse(Math.Truncate(PercentageCompleted).ToString)
        objStatus.lblStatus1.Text = ResLang.GetString("Res10_MDI_5_FileSize") & " " & AutoPredpona_Byte(TotalBytesToReceive)


        Dim ElapsedTime As Integer

        iBytesReceivedCtr = iBytesReceivedCtr + 1

        ' The estimate waits for ten events, then projects the remaining time linearly. For
        ' example, 4000 ms elapsed with a quarter received gives 4000 × 4 − 4000 = 12000 ms, shown
        ' as 13 seconds.
        If iBytesReceivedCtr >= 10 Then
            ElapsedTime = CInt((SpeedTimer.ElapsedMilliseconds * TotalBytesToReceive / TotalBytesReceived - SpeedTimer.ElapsedMilliseconds) / 1000 + 1)
            objStatus.lblTimeLeft.Text = ResLang.GetString("Res10_MDI_5_TimeLeft") & " " & FormatTimeStatus(ElapsedTime)
        End If


        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Raised only for the asynchronous download, which always has a status form. The path is built
    ''' from the fields set by DownloadUpgrade.
    ''' </summary>
    Private Sub DownloadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

        objStatus.Close()
        objStatus.Dispose()

        SpeedTimer.Stop()

        If e.Cancelled = True Then
            DeleteFile(strFolder & strFileName)
            Exit Sub
        End If

        If Not IsNothing(e.Error) Then
            DeleteFile(strFolder & strFileName)
            Msg_NapakaInternetConnection()
            Exit Sub
        Else
            ' Opens the Upgrades folder only after a download that finished without error or
            ' cancellation.
            Process.Start("explorer.exe", strFolder)

        End If
    End Sub


End Class


''' <summary>
''' WebClient whose requests use a fixed timeout in milliseconds.
''' </summary>
Public Class MyWebClient : Inherits WebClient
    Private TimeoutMS As Integer = 0

    Public Sub New(ByVal MyTimeoutMS As Integer)
        TimeoutMS = MyTimeoutMS

    End Sub

    Protected Overloads Overrides Function GetWebRequest(ByVal address As System.Uri) As WebRequest
        Dim request As WebRequest
        request = MyBase.GetWebRequest(address)

        ' An Integer compared to Nothing means 0, so a timeout of 0 keeps the request's default.
        If TimeoutMS <> Nothing Then
            request.Timeout = TimeoutMS
        End If

        Return request
    End Function
End Class
