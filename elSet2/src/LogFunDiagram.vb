''' <summary>
''' Draws one logic function as a grid: a title, five logic gates placed diagonally, and a line and
''' text label for each of six inputs, with all text and gate types read from settings keyed
''' PF_LG&lt;number&gt;_. Gates report through LineVisible which extra input to show, and
''' ImputLineVisible toggles the matching line and label and renames the label as a timer or a plain
''' input. When editing is enabled, a click on an element turns the control's name back into its
''' setting key and passes it to frmNastavitve, so label names must match the keys GetSettingText
''' reads. The diagram can also be copied to the clipboard as a bordered bitmap.
''' </summary>
Friend Class LogFunDiagram
    Inherits FmtTableLayoutPanel
    Private WithEvents TitleLabel As FmtLabel
    Private WithEvents Gate As LogicGate
    Friend Gates As New List(Of LogicGate)
    Private BorderSize As Byte = 1
    ''' <summary>
    ''' TextLabels and Lines are indexed by input number minus one, and Gates by gate number minus
    ''' one, so gate k controls entry k of both lists, which is input k+1.
    ''' </summary>
    Private TextLabels As New List(Of FmtLabel)
    Private Lines As New List(Of DiagramLine)
    Private PopupMenu As New ContextMenuStrip
    Private LogicNumber As Byte
    ''' <summary>
    ''' When False, the click handlers return at once and the popup menu never opens.
    ''' </summary>
    Private EventsEnabled As Boolean

    Friend Sub New(SelectedNode As String, EnableEdit As Boolean)
        MyBase.New(7, 7)

        'shranimo podatke
        EventsEnabled = EnableEdit


        Padding = New Padding(3, 10, 3, 5)
        ' Column 0 holds the input labels, column 1 the start of the input lines, and columns 2 to
        ' 6 one gate each at width 10.
        ColumnStyles(0).Width = 43 'gledé na merilo diagrama
        ColumnStyles(1).Width = 3

        Dim MyColor As Color

        'ugotovimo številko logike
        LogicNumber = SelectedNode.Replace("Pr_Log_", "")

        'Naslov
        MyColor = SystemColors.ControlText
        If Not EventsEnabled And Not CBool(MySettings.Settings("PF_LG" & LogicNumber & "_Act").Reg(1).New_ValueDec) Then 'Če je disabled ali nadomeščen izpis logike, pobarvamo siv
            MyColor = SystemColors.GrayText
        End If
        ' The name Tit makes a click on the title select PF_LG<n>_Tit, which is the key
        ' GetSettingText reads for input 0.
        TitleLabel = New FmtLabel("Tit", "Title", ContentAlignment.MiddleCenter, EventsEnabled, MyColor, GetSettingText(LogicNumber, 0, 0))

        'prikaž vhoda
        Dim MyLine As New DiagramLine(BorderSize, 0, EnableEdit, MyColor, "I1")
        AddHandler MyLine.DiagramLine_MouseDown, AddressOf Control_MouseDown
        Lines.Add(MyLine)
        Controls.Add(MyLine, 1, 1) 'Dodam vodilno črto na začetek logike
        Dim MyLabel As New FmtLabel("In1", "Input", ContentAlignment.MiddleRight, EventsEnabled, MyColor, GetSettingText(LogicNumber, 1, 0))
        AddHandler MyLabel.MouseDownEvent, AddressOf Control_MouseDown
        AddHandler MyLabel.DoubleClickEvent, AddressOf Control_DoubleClick
        TextLabels.Add(MyLabel)
        Controls.Add(MyLabel, 0, 1)

        'Vrata
        For i As Integer = 1 To 5
            ColumnStyles(i + 1).Width = 10
            Gate = New LogicGate(BorderSize, i, EventsEnabled, MyColor)
            AddHandler Gate.LineVisible, AddressOf ImputLineVisible
            AddHandler Gate.LogicGate_MouseDown, AddressOf Control_MouseDown
            Gates.Add(Gate)
            ' Gate i covers column i+1, rows i-1 to i+1, and input line i+1 covers columns 1 to i
            ' of row i+1, so the line ends at the gate's bottom row; e.g. gate 2 is at column 3,
            ' rows 1 to 3, and meets line I3 in row 3.
            Controls.Add(Gate, i + 1, i - 1) 'dodam Vrata
            SetRowSpan(Gate, 3)

            MyLine = New DiagramLine(BorderSize, 0, EnableEdit, MyColor, "I" & (i + 1))
            AddHandler MyLine.DiagramLine_MouseDown, AddressOf Control_MouseDown
            Lines.Add(MyLine)
            Controls.Add(MyLine, 1, i + 1)
            SetColumnSpan(MyLine, i)

            Dim GateTypeValue As Byte = GetSettingValue(LogicNumber, i)  'Dobim pripadajočo številčno vrednost vrat
            MyLabel = New FmtLabel("In" & (i + 1), "Input", ContentAlignment.MiddleRight, EventsEnabled, MyColor, GetSettingText(LogicNumber, i + 1, GateTypeValue))
            AddHandler MyLabel.MouseDownEvent, AddressOf Control_MouseDown
            AddHandler MyLabel.DoubleClickEvent, AddressOf Control_DoubleClick
            TextLabels.Add(MyLabel)
            Controls.Add(MyLabel, 0, i + 1)

            ' Each extra input starts hidden, and Type is assigned afterwards so that any
            ' LineVisible event the gate raises in response decides the final visibility.
            ImputLineVisible(i, 0, False) 'skrijemo vse vhode
            Gate.Type = GateTypeValue
        Next

        Controls.Add(TitleLabel, 4, 0)
        SetColumnSpan(TitleLabel, 3)

        'Podesimo Popupmenu
        PopupMenu.Items.Add(New ToolStripMenuItem(ResLang.GetString("Res10_MDI_B20"), MDIForm1.mnuCopy.Image, AddressOf PopupMenu_Click, "Copy"))
    End Sub

    ''' <summary>
    ''' GateNo must be 1 to 5 because Gates is read at GateNo-1. A timer label gets a Tim name so
    ''' that clicking it selects the _Tim setting, and its text is copied into the gate. E.g. GateNo
    ''' 2 changes gate 2 and index 2 of the lines and labels, which is input 3.
    ''' </summary>
    Private Sub ImputLineVisible(GateNo As Byte, GateType As Byte, Visible As Boolean)
        Lines(GateNo).LineVisible = Visible
        If Gates(GateNo - 1).GatePanel.IsTimer Then 'Če je časovnik
            TextLabels(GateNo).Name = "Tim" & (GateNo + 1)
            Gates(GateNo - 1).GatePanel.Label_I1.Text = TextLabels(GateNo).Text
        Else
            TextLabels(GateNo).Name = "In" & (GateNo + 1)
            Lines(GateNo).LineText = "I" & (GateNo + 1)
        End If
        TextLabels(GateNo).Visible = Visible
    End Sub

    Friend Sub SetInputText(InputNo As Byte, Text As String)
        TextLabels(InputNo - 1).Text = Text
        ' Inputs 1 and 2 both check the first gate. From input 3 up, input n checks gate n-1, the
        ' gate its label feeds.
        Dim i As Short = InputNo - 2
        If i < 0 Then i = 0
        If Gates(i).GatePanel.IsTimer Then 'Če je časovnik
            Gates(i).GatePanel.Label_I1.Text = Text
        End If
    End Sub
    Friend Sub SetTitle(Title As String, LogicNo As Byte)
        TitleLabel.Text = FormatTitle(Title, LogicNo)
    End Sub
    Private Function FormatTitle(Title As String, LogicNo As Byte) As String
        ' A blank title falls back to the Res95_Logic text followed by the number, so an empty
        ' title for logic 4 becomes that text and 4, wrapped in angle brackets.
        If Title.Trim = "" Then
            Title = ResLang.GetString("Res95_Logic") & LogicNo
        End If
        Return "< " & Title.Trim & " >"
    End Function

    Private Function GetSettingText(LogicNo As Byte, InputNo As Byte, GateType As Byte) As String
        'sestavim setting
        Dim ParName As String = "PF_LG"
        If InputNo = 0 Then 'input@title
            ParName &= LogicNo & "_Tit"
        Else
            Dim Inp As String = "_In"
            ' Gate types 11 to 13 read the timer key instead, e.g. logic 2, input 3, type 12 gives
            ' PF_LG2_Tim3.
            If GateType = 11 Or GateType = 12 Or GateType = 13 Then
                Inp = "_Tim"
            End If
            ParName &= LogicNo & Inp & InputNo
        End If
        'dobim tekst iz setinga
        Dim SetText As String = ""
        ' A missing key leaves the text empty, and for the title this produces the default name.
        If MySettings.Settings.ContainsKey(ParName) Then
            SetText = MySettings.Settings(ParName).Text.Trim
        End If
        If InputNo = 0 Then
            SetText = FormatTitle(SetText, LogicNo)
        End If
        Return SetText
    End Function
    Private Function GetSettingValue(LogicNo As Byte, InputNo As Byte) As Byte
        'sestavim setting
        Dim ParName As String = "PF_LG" & LogicNo & "_Opr" & InputNo
        If MySettings.Settings.ContainsKey(ParName) Then
            ' A missing operator key gives 0, which becomes the gate type.
            Return MySettings.Settings(ParName).Reg(1).New_ValueDec
        End If
        Return 0
    End Function

#Region "Uporabnik klikne na parameter"
    Private Sub Control_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, TitleLabel.MouseDown
        If Not EventsEnabled Then Exit Sub

        If e.Button = Windows.Forms.MouseButtons.Right Then
            PopupMenu.Show(Cursor.Position)
            Exit Sub
        End If

        'Uporabnik je kliknil na element diagrama
        Dim SettingName As String = "PF_LG" & LogicNumber & "_" 'Ustvarimo ime setinga
        ' A label named In4 gives PF_LG<n>_In4. A gate uses only the part of its name before the
        ' first underscore. Senders with any other Tag are ignored.
        Select Case sender.Tag
            Case "Gate" 'Izbrana so vrata
                SettingName &= sender.name.split("_")(0)
            Case "Title", "Input" 'Izbran je naslov logike ali vhoda, pretvorimo ga v ime setinga
                SettingName &= sender.name
            Case Else
                Exit Sub
        End Select

        frmNastavitve.SelectSetting(SettingName)
    End Sub
    Private Sub Control_DoubleClick() Handles TitleLabel.DoubleClickEvent
        If Not EventsEnabled Then Exit Sub

        frmNastavitve.StartEditFromGraphic()
    End Sub
#End Region

#Region "MyMenu"
    Private Sub PopupMenu_Click(sender As Object, e As System.EventArgs)
        Select Case sender.Name
            Case "Copy"
                CopyDiagram()
        End Select
    End Sub

    Friend Sub CopyDiagram()
        Cursor = Cursors.WaitCursor

        'gledé na to, da je border velikostiye eno, ustvarimo bitmapo za ena večjo od panela
        Dim MyBitmap As New Bitmap(Width + 2, Height + 6)
        Using g As Graphics = Graphics.FromImage(MyBitmap)
            'belo podlago
            g.Clear(SystemColors.Window) 'White
            'Narišem rob
            Using BorderPen As New Pen(SystemColors.WindowText, 1)
                g.DrawRectangle(BorderPen, 0, 0, MyBitmap.Width - 1, MyBitmap.Height - 1)
            End Using

        End Using
        DrawToBitmap(MyBitmap, New Rectangle(1, 1, Width + 1, Height + 5))

        Clipboard.Clear()
        Clipboard.SetData(DataFormats.Bitmap, MyBitmap)
        Cursor = Cursors.Default
    End Sub
#End Region

End Class
