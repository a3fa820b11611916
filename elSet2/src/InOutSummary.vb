' Builds a scrolling, read-only summary of the configured I/O. It counts analogue outputs and
' digital inputs from the installed module types, then stacks a one-column table with grids for
' those, a fixed 16-row variables grid, and a label plus FpcDigOutGrid for each of eight digital
' outputs or LEDs. PanelAddRow grows the table by each control's height, so the table fits its
' rows exactly and the outer panel does the scrolling. Each objSummaryGrid fills its rows in order
' through the RowText setter: first the header, then one row per setting group found by AddValues.
' LogFunSummary stacks 16 logic-function diagrams the same way.
Imports System.Windows.Forms

Friend Class InOutSummary : Inherits Panel
    ''' <summary>
    ''' Set to the first control passed to PanelAddRow. Grids start disabled, and this is the only
    ''' control PanelAddRow enables.
    ''' </summary>
    Public FirstControl As objSummaryGrid = Nothing
    Private TablePanel As New TableLayoutPanel
    ''' <summary>
    ''' These counters are Bytes, so a module list whose total passes 255 raises an overflow during
    ''' counting.
    ''' </summary>
    Private AnaOutCount As Byte
    Private DigInpCount As Byte
    Private DigOutCount As Byte
    Private GridAnaOut As objSummaryGrid
    Private GridDigInp As objSummaryGrid
    Private GridVari As objSummaryGrid
    ''' <summary>
    ''' Fixed, so the variables grid is always built with 16 data rows, whatever modules are
    ''' installed.
    ''' </summary>
    Private VariCount As Byte = 16

    Friend Sub New(ByVal SettObject As ObjMainSettings)
        Me.Dock = DockStyle.Fill
        ' Starts at its padding, set below, and grows by each row's height in PanelAddRow. The
        ' top-docked table then fits its rows exactly, and this panel scrolls.
        TablePanel.Height = 0

        Me.AutoScroll = True

        With TablePanel
            .Dock = DockStyle.Top
            .Padding = New Padding(3, 3, 3, 3)
            .Height = .Padding.Vertical
            .ColumnCount = 1
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        End With


        ' Each installed module adds its channel count by type text. For example, one
        ' "RelayOutput_6" and one "Digital_I10_O2" give 8 digital outputs and 10 digital inputs.
        ' Unknown types add nothing.
        For Each item As KeyValuePair(Of String, ComboItem) In SettObject.IO_Types.Items
            Select Case item.Value.Text
                Case "RelayOutput_6"
                    DigOutCount += 6
                Case "AnalogueOutput_2"
                    AnaOutCount += 3 'AnalogueOutput_2 = 2 anre izhodi + infoGrid, kjer izpisujemo še polariteto in primarni/sekundarni
                Case "Digital_I10_O2"
                    DigInpCount += 10
                    DigOutCount += 2
            End Select
        Next

        ' Must run after the counting loop, because the counts decide which grids exist and how
        ' many rows they get.
        AddModules(SettObject)


        ' Added only after every row is in place, so the table's height is final when it is
        ' docked.
        Me.Controls.Add(TablePanel)
    End Sub

    ''' <summary>
    ''' Adds rows in a fixed order: analogue-output grid, digital-input grid, variables grid, then a
    ''' label and a grid for each name below. AddValues runs between these steps so it can fill the
    ''' three grids before the output rows follow.
    ''' </summary>
    Private Sub AddModules(ByVal SettObject As ObjMainSettings)
        Dim Names() As String = {"PF_DO_SRT", "PF_DO_SRP", "PF_DO_SRV", "PF_DO_SRL", "PF_DO_SLT", "PF_DO_SLP", "PF_DO_SLV", "PF_DO_SLL"}

        If AnaOutCount > 0 Then
            GridAnaOut = New objSummaryGrid(AnaOutCount, New String() {ResLang.GetString("Res81_IO_AnalogueOutput_2"), ResLangRENMENO.GetString("Sett_PF_DI_Sig")}, 150)
            PanelAddRow(GridAnaOut)
        End If

        If DigInpCount > 0 Then
            GridDigInp = New objSummaryGrid(DigInpCount, New String() {ResLang.GetString("Res96_DIGI1"), ResLangRENMENO.GetString("Sett_PF_DI_Sig")}, 150)
            PanelAddRow(GridDigInp)
        End If


        If VariCount > 0 Then
            GridVari = New objSummaryGrid(VariCount, _
                    New String() {ResLang.GetString("Res80_Pr_Variables"), ResLangRENMENO.GetString("Sett_PF_DI_Src"), ResLangRENMENO.GetString("Sett_PF_DI_Sig")}, 150)
            PanelAddRow(GridVari)
        End If

        ' Needs the grids above to exist, with their header rows already written, so AddValues'
        ' rows land from row 1 onward.
        AddValues(SettObject)

        'Digitalni izhodi
        For Each DigOut As String In Names
            Dim str As String = ResLangRENMENO.GetString("Sett_DigOut")
            ' Names containing "_SL", such as "PF_DO_SLT", get the LED caption. The others, such
            ' as "PF_DO_SRT", get the digital-output caption.
            If DigOut.Contains("_SL") Then str = ResLangRENMENO.GetString("Sett_LED")
            PanelAddRow(New objSummaryLabel(str & " - " & SettObject.Settings(DigOut).Name))
            PanelAddRow(New FpcDigOutGrid(DigOut, DigOut, False))
        Next
    End Sub

    ''' <summary>
    ''' Appends one row sized to the control's current height and adds that height to the table. The
    ''' control is taken As Object, so Height and Enabled are resolved at run time.
    ''' </summary>
    Private Sub PanelAddRow(ByVal Control As Object)
        TablePanel.RowCount += 1
        TablePanel.RowStyles.Add(New RowStyle(SizeType.Absolute, Control.Height))
        TablePanel.Controls.Add(Control, 0, TablePanel.RowCount - 1)
        TablePanel.Height += Control.Height

        ' Only the first control ever added is stored and enabled. Later calls leave FirstControl
        ' unchanged.
        If IsNothing(FirstControl) Then
            FirstControl = Control
            FirstControl.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Walks the settings in enumeration order. A setting whose Action2 is "GroupName" starts a new
    ''' row with its Name in the first cell. A later key in the same group fills the value cell and
    ''' commits the row to that group's grid. So each group's GroupName entry must come before its
    ''' value keys.
    ''' </summary>
    Private Sub AddValues(ByVal SettObject As ObjMainSettings)
        Dim RowText() As String = Nothing

        For Each item As KeyValuePair(Of String, objSetting) In SettObject.Settings
            If item.Value.Group = "IOmodule_02" And item.Value.Visible = True Then
                If item.Value.Action2 = "GroupName" Then RowText = New String() {item.Value.Name, ""}
                If item.Key.EndsWith("_Src") Then
                    RowText(1) = item.Value.Text
                    GridAnaOut.RowText = RowText
                End If
            End If
            If item.Value.Group = "IOmodule_03" And item.Value.Visible = True Then
                If item.Value.Action2 = "GroupName" Then RowText = New String() {item.Value.Name, ""}
                If item.Key.EndsWith("_Inp") Then
                    RowText(1) = item.Value.Text
                    GridDigInp.RowText = RowText
                End If
            End If
            ' Variable rows have three cells. The "_Sig" value is stored first, and the "_Src"
            ' value completes and commits the row, so a "_Sig" entry seen after its "_Src" does
            ' not appear.
            If item.Value.Group = "Pr_Variables" And item.Value.Visible = True Then
                If item.Value.Action2 = "GroupName" Then RowText = New String() {item.Value.Name, "", ""}
                If item.Key.EndsWith("_Sig") Then RowText(2) = item.Value.Text
                If item.Key.EndsWith("_Src") Then
                    RowText(1) = item.Value.Text
                    GridVari.RowText = RowText
                End If
            End If
        Next
    End Sub
End Class


''' <summary>
''' Read-only grid without headers. Row 0 shows HeaderText, and the RowText or GrayedText setters
''' fill the following rows one at a time.
''' </summary>
Public Class objSummaryGrid : Inherits DataGridView

    Friend Sub New(ByVal Rows As Byte, ByVal HeaderText() As String, ByVal FirstColWidth As Short)
        ' Starts disabled. Only the control that PanelAddRow stores in FirstControl is re-enabled.
        Me.Enabled = False
        Me.SuspendLayout()
        GridIni()

        Me.ColumnCount = HeaderText.Length
        ' One extra row holds the header. Rows = 10 adds 11 rows, and the height is 20 × 12 = 240
        ' pixels, one row taller than the content.
        Me.Rows.Add(Rows + 1)
        Me.Height = RowTemplate.Height * (Rows + 2)
        Me.Width = 626
        Dim ColWidth() As Short = {Me.Width}
        Dim ContentAlign As Short = DataGridViewContentAlignment.MiddleLeft
        ' This cell is overwritten when HeaderText is written into row 0 below.
        Me.Rows(0).Cells(0).Value = Me.Text

        ' Column widths depend on the column count. With two columns and FirstColWidth 150, the
        ' widths are 150 and 476, together the full 626. The three-column widths are fixed at 150
        ' + 288 + 188 = 626. Any other count keeps the single full-width entry.
        Select Case HeaderText.Length
            Case 2
                ColWidth = New Short() {FirstColWidth, Me.Width - FirstColWidth}
            Case 3
                ColWidth = New Short() {150, 288, 188}
            Case 4
                ColWidth = New Short() {230 - FirstColWidth, 100, 216, 80}
        End Select

        ' Value columns get left-middle alignment. The first column's header cell gets the
        ' selection colour in bold.
        For Col As Byte = 0 To HeaderText.Length - 1
            Me.Columns(Col).Width = ColWidth(Col)
            If Col > 0 Then
                Me.Columns(Col).DefaultCellStyle.Alignment = ContentAlign
            Else
                Me.Rows(0).Cells(Col).Style.ForeColor = frmNastavitve.SelectionBackColor
                Me.Rows(0).Cells(Col).Style.Font = New Font(MyBase.Font.Name, MyBase.Font.Size, FontStyle.Bold)
            End If
        Next

        ' Fills row 0 and moves RowIndex to 1, so the first later RowText call writes the first
        ' data row.
        Me.RowText = HeaderText

        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' The index of the next row either setter will write. It is initialised before the constructor
    ''' body runs.
    ''' </summary>
    Private RowIndex As Short = 0

    ''' <summary>
    ''' Writes the array into the next unused row and advances. Once every row is filled, further
    ''' calls are ignored.
    ''' </summary>
    Friend WriteOnly Property RowText As String()
        Set(value As String())
            If Me.Rows.Count - 1 < RowIndex Then Exit Property
            Me.Rows(RowIndex).SetValues(value)
            RowIndex += 1
        End Set
    End Property

    ''' <summary>
    ''' Same as RowText, but the row's text is shown in the system gray text colour.
    ''' </summary>
    Friend WriteOnly Property GrayedText As String()
        Set(value As String())
            If Me.Rows.Count - 1 < RowIndex Then Exit Property
            Me.Rows(RowIndex).SetValues(value)
            Me.Rows(RowIndex).DefaultCellStyle.ForeColor = SystemColors.GrayText
            RowIndex += 1
        End Set
    End Property

    Private Sub objSummaryGrid_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

    End Sub

    ''' <summary>
    ''' Clearing every selection keeps any cell from ever looking highlighted.
    ''' </summary>
    Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs) Handles Me.SelectionChanged
        Me.ClearSelection()
    End Sub

    Private Sub GridIni()
        Me.RowTemplate.Height = 20
        Me.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        Me.Dock = DockStyle.Top
        Me.BackgroundColor = SystemColors.Window
        Me.BorderStyle = Windows.Forms.BorderStyle.None
        Me.Margin = New Padding(0, 0, 0, 0)
        ' Blocks user editing, and the Allow flags below block adding, deleting and resizing, so
        ' the grid only displays what the setters write.
        Me.EditMode = DataGridViewEditMode.EditProgrammatically

        Me.MultiSelect = False
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToResizeColumns = False
        Me.AllowUserToResizeRows = False
        Me.RowHeadersVisible = False
        Me.ColumnHeadersVisible = False
        Me.ScrollBars = ScrollBars.None

    End Sub

End Class


''' <summary>
''' Bold section caption styled like a grid header, 18 pixels tall, placed above each digital-output
''' grid.
''' </summary>
Friend Class objSummaryLabel : Inherits Label
    Friend Sub New(ByVal Text As String)
        MyBase.Text = Text
        Me.Height = 18
        Me.Dock = DockStyle.Top
        Me.ForeColor = frmNastavitve.SelectionBackColor
        Me.Font = New Font(MyBase.Font.Name, MyBase.Font.Size, FontStyle.Bold)

    End Sub
End Class


' ######################################################################
' ##                        LogFunSummary                             ##  
' ######################################################################

Friend Class LogFunSummary : Inherits Panel
    ''' <summary>
    ''' Set to the PictureBox in the first row.
    ''' </summary>
    Public FirstControl As PictureBox
    Const RowHeight As Integer = 205
    Private TablePanel As New FmtTableLayoutPanel(16, 1)

    Friend Sub New()
        Me.Dock = DockStyle.Fill

        Me.AutoScroll = True
        TablePanel = New FmtTableLayoutPanel(16, 1)

        With TablePanel
            .Dock = DockStyle.Top
            ' Sixteen rows of 205 pixels plus one pixel each for the single cell borders, plus 10
            ' for padding and the outer border: 16 × 206 + 10 = 3306.
            .Height = 16 * (RowHeight + 1) + 10
            .Padding = New Padding(3, 3, 3, 3)
            .CellBorderStyle = TableLayoutPanelCellBorderStyle.Single

            For i As Integer = 0 To TablePanel.RowCount - 1
                .RowStyles(i).SizeType = SizeType.Absolute
                .RowStyles(i).Height = RowHeight
                Dim pic As New PictureBox
                With pic
                    .Dock = DockStyle.Fill
                    ' VB's & binds more loosely than +, so i + 1 is added first. For i = 0 the key
                    ' is "Pr_Log_1", and for i = 15 it is "Pr_Log_16".
                    .Controls.Add(New LogFunDiagram("Pr_Log_" & i + 1, False))
                End With
                .Controls.Add(pic, 0, i)
                If i = 0 Then FirstControl = pic
            Next
        End With

        Me.Controls.Add(TablePanel)
    End Sub


End Class
