''' <summary>
''' The main window: its menu, and the settings editor inside it.
''' </summary>
Public Class MDIForm1
    Inherits Form

    Friend WithEvents MainMenu As New MenuStrip
    Friend WithEvents mnuFile As New ToolStripMenuItem With {.Name = "mnuFile", .Tag = "Res10_MDI_M1"}
    Friend WithEvents mnuExit As New ToolStripMenuItem With {.Name = "mnuExit", .Tag = "Res10_MDI_M10"}
    Friend WithEvents mnuEdit As New ToolStripMenuItem With {.Name = "mnuEdit", .Tag = "Res10_MDI_M2"}
    ''' <summary>The image is a blank placeholder.</summary>
    Friend WithEvents mnuHelp As New ToolStripMenuItem With {.Name = "mnuHelp", .Tag = "Res10_MDI_M5"}
    Friend WithEvents mnuUpgrade As New ToolStripMenuItem With {.Name = "mnuUpgrade", .Tag = "Res10_MDI_5"}
    Friend WithEvents mnuCopy As New ToolStripMenuItem With {.Name = "mnuCopy", .Tag = "Res10_MDI_B20", .Image = New Bitmap(16, 16), .ShortcutKeys = Keys.Control Or Keys.C}

    Public Sub New()
        Name = "MDIForm1"
        Text = "elSet2"
        IsMdiContainer = True
        Size = New Size(1000, 720)
        mnuFile.DropDownItems.Add(mnuExit)
        mnuEdit.DropDownItems.Add(mnuCopy)
        mnuHelp.DropDownItems.Add(mnuUpgrade)
        MainMenu.Items.AddRange(New ToolStripItem() {mnuFile, mnuEdit, mnuHelp})
        MainMenuStrip = MainMenu
        Controls.Add(MainMenu)
    End Sub

    Private Sub MDIForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadResStrings(MainMenu)
        frmNastavitve.MdiParent = Me
        frmNastavitve.WindowState = FormWindowState.Maximized
        frmNastavitve.Show()
    End Sub

    ''' <summary>
    ''' Puts the shown logic diagram on the clipboard as a bitmap.
    ''' </summary>
    Private Sub mnuCopy_Click(sender As Object, e As EventArgs) Handles mnuCopy.Click
        If frmNastavitve.Diagram IsNot Nothing Then frmNastavitve.Diagram.CopyDiagram()
    End Sub

    Private Sub mnuUpgrade_Click(sender As Object, e As EventArgs) Handles mnuUpgrade.Click
        CheckForUpgrades()
    End Sub

    ''' <summary>
    ''' Downloads the upgrade-info file from the upgrade site and lists its upgrades; when the site
    ''' cannot be reached, says so.
    ''' </summary>
    Friend Function CheckForUpgrades() As frmUpgrades
        Try
            Call New objWebDownload().DownloadUgiFile(3000)
        Catch ex As Exception
            Msg_NapakaInternetConnection()
            Return Nothing
        End Try
        Dim Upgrades As New frmUpgrades
        Upgrades.LoadUgiFile(Application.StartupPath & "\" & MyApp.UgiFileName)
        Upgrades.Show(Me)
        Return Upgrades
    End Function

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Close()
    End Sub
End Class
