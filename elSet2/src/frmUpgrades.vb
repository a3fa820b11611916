Imports System.IO

''' <summary>
''' The upgrades that the upgrade-info file lists; the chosen one is downloaded, or its history
''' shown. A click on a column header sorts the rows by that column.
''' </summary>
Public Class frmUpgrades
    Inherits Form

    Friend WithEvents lvwUpgrades As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}
    Friend WithEvents btnDownload As New Button With {.Dock = DockStyle.Right, .Width = 110, .Tag = "Res10_MDI_5_4"}
    Friend WithEvents btnHistory As New Button With {.Dock = DockStyle.Right, .Width = 110, .Tag = "Res10_MDI_5_5"}

    Public Sub New()
        Tag = "Res10_MDI_5_6"
        ClientSize = New Size(520, 260)
        lvwUpgrades.Columns.Add("", 200).Tag = "Res10_MDI_5_1"
        lvwUpgrades.Columns.Add("", 140).Tag = "Res10_MDI_5_2"
        lvwUpgrades.Columns.Add("", 160).Tag = "Res10_MDI_5_3"
        Dim Buttons As New Panel With {.Dock = DockStyle.Bottom, .Height = 28}
        Buttons.Controls.AddRange(New Control() {btnDownload, btnHistory})
        Controls.AddRange(New Control() {lvwUpgrades, Buttons})
        LoadResStrings(Me)
        For Each Column As ColumnHeader In lvwUpgrades.Columns
            Column.Text = ResLang.GetString(Column.Tag)
        Next
    End Sub

    ''' <summary>
    ''' Lines of file name, date (yyyy-MM-dd HH:mm) and history file, tab-separated; the date is
    ''' shown as this machine writes dates.
    ''' </summary>
    Public Sub LoadUgiFile(ByVal FileName As String)
        lvwUpgrades.Items.Clear()
        For Each Line As String In File.ReadAllLines(FileName)
            If Line.Trim = "" OrElse Line.StartsWith("#") Then Continue For
            Dim f() As String = Line.Split(vbTab)
            Dim Released As Date = Date.ParseExact(f(1), "yyyy-MM-dd HH:mm", Globalization.CultureInfo.InvariantCulture)
            lvwUpgrades.Items.Add(New ListViewItem(New String() {f(0), Released.ToString, f(2)}))
        Next
    End Sub

    Private Sub lvwUpgrades_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles lvwUpgrades.ColumnClick
        SortWrapper.SortList(lvwUpgrades, e.Column)
    End Sub

    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        If lvwUpgrades.SelectedItems.Count = 0 Then Exit Sub
        Call New objWebDownload().DownloadUpgrade(lvwUpgrades.SelectedItems(0).Text)
    End Sub

    Private Sub btnHistory_Click(sender As Object, e As EventArgs) Handles btnHistory.Click
        If lvwUpgrades.SelectedItems.Count = 0 Then Exit Sub
        Try
            Call New objWebDownload().DownloadHistoryFile(lvwUpgrades.SelectedItems(0).SubItems(2).Text)
        Catch ex As Net.WebException
            Msg_NapakaInternetConnection()
        End Try
    End Sub
End Class
