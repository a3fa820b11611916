''' <summary>
''' The settings editor: the groups as a tree, the chosen group's settings as a list (name, value
''' text) and below it the group's graphic.
''' </summary>
Public Class frmNastavitve
    Inherits Form

    ''' <summary>
    ''' Each node's Name is a group key from MyApp.Nodes, and AfterSelect lists the settings whose
    ''' Group equals it. HideSelection off keeps the chosen group marked while the grid has focus.
    ''' </summary>
    Friend WithEvents tvwGroups As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False}
    ''' <summary>
    ''' Each row's Tag holds its setting's key, which SelectedSetting, SelectSetting and
    ''' SettingChanged use to tie rows back to MySettings.
    ''' </summary>
    Friend WithEvents grdSettings As New DataGridView With {.Dock = DockStyle.Fill}
    Friend pnlGraphic As New Panel With {.Dock = DockStyle.Fill, .BackColor = SystemColors.Window}
    Friend WithEvents ComboMenu As New ContextMenuStrip With {.ShowImageMargin = False}
    Private splMain As New SplitContainer With {.Dock = DockStyle.Fill, .FixedPanel = FixedPanel.Panel1}
    Private splRight As New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal}

    Public Sub New()
        Name = "frmNastavitve"
        Tag = "Res10_MDI_M3"
        Text = "Settings"
        Size = New Size(900, 620)
        With grdSettings
            .ColumnCount = 2
            .Columns(0).Tag = "Res10_MDI_L1"
            .Columns(0).Width = 260
            .Columns(0).ReadOnly = True
            .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .MultiSelect = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Cells never enter edit mode on their own. Edits start only through
            ' StartEditFromGraphic, so combo and signal settings get their menu or dialog instead
            ' of free typing.
            .EditMode = DataGridViewEditMode.EditProgrammatically
        End With
        splRight.Panel1.Controls.Add(grdSettings)
        splRight.Panel2.Controls.Add(pnlGraphic)
        splMain.Panel1.Controls.Add(tvwGroups)
        splMain.Panel2.Controls.Add(splRight)
        Controls.Add(splMain)
    End Sub

    Public ReadOnly Property SelectionBackColor As Color
        Get
            Return SystemColors.Highlight
        End Get
    End Property

    Private Sub frmNastavitve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadResStrings(Me)
        grdSettings.Columns(0).HeaderText = ResLang.GetString("Res10_MDI_L1")
        grdSettings.Columns(1).HeaderText = ResLang.GetString("Res10_MDI_L2")
        tvwGroups.Nodes.Clear()
        ' Nodes come in data file order and each parent is found by its key, so a parent line must
        ' come before its children; otherwise Find returns an empty array and indexing it throws.
        ' A text that is no resource key makes GetString return Nothing, and the text is then
        ' shown as written.
        For Each n As String() In MyApp.Nodes
            Dim Tx As String = If(ResLang.GetString(n(2)), n(2))
            Dim Parent As TreeNodeCollection = tvwGroups.Nodes
            If n(1) <> "" Then Parent = tvwGroups.Nodes.Find(n(1), True)(0).Nodes
            Parent.Add(n(0), Tx)
        Next
        tvwGroups.ExpandAll()
        splMain.SplitterDistance = 240
        splRight.SplitterDistance = 230
        ' Selecting the first root raises AfterSelect, which fills the grid and the graphic for
        ' that group. A data file with no N lines makes this throw.
        tvwGroups.SelectedNode = tvwGroups.Nodes(0)
    End Sub

    ''' <summary>The key of the setting in the selected row, or Nothing.</summary>
    Friend ReadOnly Property SelectedSetting As String
        Get
            If grdSettings.CurrentRow Is Nothing Then Return Nothing
            Return grdSettings.CurrentRow.Tag
        End Get
    End Property

    ''' <summary>The diagram shown for the chosen logic, or Nothing.</summary>
    Friend Diagram As LogFunDiagram

    ''' <summary>
    ''' A logic's diagram, the logic summary, the inputs/outputs summary or the protection summary,
    ''' as the node asks; other nodes have no graphic.
    ''' </summary>
    Private Sub ShowGraphic(ByVal NodeKey As String)
        ' Diagram is cleared first so that, on any node that is not a logic, the Copy menu and
        ' SettingChanged find no diagram.
        pnlGraphic.Controls.Clear()
        Diagram = Nothing
        Dim Graphic As Control = Nothing
        ' "Pr_LogSummary" does not match this prefix, because the character after "Pr_Log" is "S",
        ' not an underscore. So only single-logic nodes get a diagram, and the summary is handled
        ' by the Select Case below.
        If NodeKey.StartsWith("Pr_Log_") Then
            Diagram = New LogFunDiagram(NodeKey, True)
            Graphic = Diagram
        End If
        Select Case NodeKey
            Case "Pr_LogSummary"
                Graphic = New LogFunSummary
            Case "Pr_InOutSummary"
                Graphic = New InOutSummary(MySettings)
            Case "Pr_ProtSummary"
                Graphic = New ProtectionSummary(MySettings)
        End Select
        If Graphic IsNot Nothing Then pnlGraphic.Controls.Add(Graphic)
    End Sub

    Private Sub tvwGroups_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvwGroups.AfterSelect
        ShowGraphic(e.Node.Name)
        grdSettings.Rows.Clear()
        ' Rows follow MySettings order, which is data file order. Settings with Visible false stay
        ' in MySettings but get no row.
        For Each s As objSetting In MySettings.Settings.Values
            If s.Group = e.Node.Name AndAlso s.Visible Then
                Dim i As Integer = grdSettings.Rows.Add(s.Name, s.Text)
                grdSettings.Rows(i).Tag = s.Key
            End If
        Next
        splRight.Panel1Collapsed = (grdSettings.Rows.Count = 0)
    End Sub

    ''' <summary>
    ''' Selects the named setting's row, first choosing its group in the tree when another group is
    ''' shown.
    ''' </summary>
    Public Sub SelectSetting(ByVal SettingName As String)
        If Not MySettings.Settings.ContainsKey(SettingName) Then Exit Sub
        Dim Group As String = MySettings.Settings(SettingName).Group
        ' Setting SelectedNode raises AfterSelect at once, so the grid already holds the new
        ' group's rows when the loop below runs. If the group has no tree node, or the setting is
        ' not visible, no row matches and nothing is selected.
        If tvwGroups.SelectedNode Is Nothing OrElse tvwGroups.SelectedNode.Name <> Group Then
            Dim Found() As TreeNode = tvwGroups.Nodes.Find(Group, True)
            If Found.Length > 0 Then tvwGroups.SelectedNode = Found(0)
        End If
        For Each Row As DataGridViewRow In grdSettings.Rows
            If Row.Tag = SettingName Then
                ' Making a cell of the row current is what moves CurrentRow, and with it
                ' SelectedSetting, to this setting.
                grdSettings.CurrentCell = Row.Cells(1)
                Row.Selected = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts editing the selected setting: a text or number in its cell, a choice from the
    ''' setting's list.
    ''' </summary>
    Public Sub StartEditFromGraphic()
        Dim Key As String = SelectedSetting
        If Key Is Nothing Then Exit Sub
        Dim s As objSetting = MySettings.Settings(Key)
        Select Case s.EditType
            Case "Text", "Number"
                grdSettings.CurrentCell = grdSettings.CurrentRow.Cells(1)
                grdSettings.BeginEdit(True)
            Case "Combo"
                ComboMenu.Items.Clear()
                For Each Item As KeyValuePair(Of Integer, ComboItem) In MyRENMENO.ComboSettings(s.ComboKey)
                    ' Each item's Name is "Value_" plus its list key, e.g. "Value_3", which
                    ' ComboMenu_Click splits to get 3 back.
                    ComboMenu.Items.Add(New ToolStripMenuItem(Item.Value.Text, Nothing, AddressOf ComboMenu_Click, "Value_" & Item.Key))
                Next
                ComboMenu.Show(Cursor.Position)
            Case "Signal"
                Using Dialog As New EditFpcSignal With {.SettKey = Key, .Location = Cursor.Position}
                    If Dialog.ShowDialog(Me) = DialogResult.OK Then SettingChanged(Key)
                End Using
        End Select
    End Sub

    Private Sub grdSettings_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdSettings.CellDoubleClick
        If e.RowIndex >= 0 Then StartEditFromGraphic()
    End Sub

    Private Sub ComboMenu_Click(sender As Object, e As EventArgs)
        SelectCombo(sender.Name.Split("_")(1))
    End Sub

    ''' <summary>
    ''' Sets the selected combo setting to the list item with this key.
    ''' </summary>
    Public Sub SelectCombo(ByVal Index As Integer)
        Dim Key As String = SelectedSetting
        ' The setting is read at click time, so if the selected row is no longer a combo setting,
        ' the click does nothing.
        If Key Is Nothing OrElse MySettings.Settings(Key).EditType <> "Combo" Then Exit Sub
        ' Reg(1) holds the chosen list key, which UpdateText looks up in the setting's
        ' ComboSettings list to get its text.
        MySettings.Settings(Key).Reg(1).New_ValueDec = Index
        SettingChanged(Key)
    End Sub

    Private Sub grdSettings_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdSettings.CellEndEdit
        Dim Key As String = grdSettings.Rows(e.RowIndex).Tag
        Dim s As objSetting = MySettings.Settings(Key)
        Dim Value As String = If(grdSettings.Rows(e.RowIndex).Cells(1).Value, "").ToString
        If s.EditType = "Text" Then
            s.Text = Value
        ElseIf IsNumeric(Value) Then
            s.Reg(1).New_ValueDec = CLng(Value)
        End If
        SettingChanged(Key)
    End Sub

    ''' <summary>
    ''' Brings the setting's text and its row up to date after its value changed.
    ''' </summary>
    Friend Sub SettingChanged(ByVal Key As String)
        Dim s As objSetting = MySettings.Settings(Key)
        s.UpdateText()
        For Each Row As DataGridViewRow In grdSettings.Rows
            If Row.Tag = Key Then Row.Cells(1).Value = s.Text
        Next
        If Diagram Is Nothing OrElse Not Key.StartsWith("PF_LG") Then Exit Sub

        ' PF_LG<n>_Tit, _In<k>, _Tim<k> or _Opr<i>: the diagram shows the shown logic's settings.
        Dim Logic As String = Key.Split("_")(1).Replace("LG", "")
        ' For "PF_LG2_Opr3" the split gives "PF", "LG2" and "Opr3", so Logic is "2" and Part is
        ' "Opr3".
        Dim Part As String = Key.Split("_")(2)
        If Part = "Tit" Then
            Diagram.SetTitle(s.Text, Logic)
        ElseIf Part.StartsWith("Opr") Then
            ' "Opr3" gives gate 3, which is Gates(2). A gate decides the text of the input one
            ' higher, so its type change redraws input 4, which may switch between signal and
            ' timer.
            Dim i As Integer = Part.Substring(3)
            Diagram.Gates(i - 1).Type = s.Reg(1).New_ValueDec
            ShowInputText(Logic, i + 1)
        ElseIf Part.StartsWith("In") Or Part.StartsWith("Tim") Then
            ShowInputText(Logic, Part.Replace("In", "").Replace("Tim", ""))
        End If
    End Sub

    ''' <summary>
    ''' Input k (2 to 6) shows its gate's timer when gate k-1 is a timer, else its signal.
    ''' </summary>
    Private Sub ShowInputText(ByVal Logic As String, ByVal InputNo As Integer)
        Dim Kind As String = "_In"
        ' Input 1 always shows a signal. For InputNo 4 on logic 2 the key is "PF_LG2_Tim4" when
        ' Gates(2) is a timer, else "PF_LG2_In4". A key missing from the data leaves the input's
        ' text as it is.
        If InputNo > 1 AndAlso Diagram.Gates(InputNo - 2).GatePanel.IsTimer Then Kind = "_Tim"
        Dim Key As String = "PF_LG" & Logic & Kind & InputNo
        If MySettings.Settings.ContainsKey(Key) Then Diagram.SetInputText(InputNo, MySettings.Settings(Key).Text.Trim)
    End Sub
End Class
