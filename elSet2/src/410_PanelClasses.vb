' Builds the Windows Forms pieces of a gate diagram and a protection view: gate panels, diagram
' lines, chart holders and a two-tab protection summary, all resting on fill-docked, margin-free
' base panels and labels. Mouse events on each FmtLabel come out as its own events; a GatePanel
' re-raises them, shows its popup menu on double click and recolors itself on hover. Setting
' GatePanel.Type relabels the gate from the "cbx_GateFpc" combo settings and raises LineVisible
' with the gate number, for whoever shows or hides the matching DiagramLine.
' FmtTableLayoutPanel.DrawToBitmap paints a whole control tree by recursing through visible
' children.
Imports System.Collections.Generic
Imports System.Math
Imports System.Drawing
Imports System.Resources

Friend Class GatePanel
    Inherits FmtPanel

    ''' <summary>
    ''' Raised by the Type setter with the gate number, the new type and whether that gate's line
    ''' should show; types 0, 7, 10 and every timer type (above 10) hide it.
    ''' </summary>
    Friend Event LineVisible(ByVal GateNo As Byte, ByVal GateType As Byte, ByVal Visible As Boolean)
    ''' <summary>
    ''' Re-raises a label's mouse down, so sender is the label rather than this panel; it is only
    ''' raised when editing is enabled.
    ''' </summary>
    Friend Event GatePanel_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)

    Friend WithEvents Label_Name As FmtLabel
    Friend WithEvents Label_I1 As FmtLabel
    Friend WithEvents Label_I2 As FmtLabel
    ''' <summary>
    ''' Holds one item per "cbx_GateFpc" entry, each named "Value_" plus the entry key, which
    ''' PopupMenu_Click reads back.
    ''' </summary>
    Dim PopupMenu As New ContextMenuStrip
    ''' <summary>
    ''' Copied from EnableEdit; when False, every mouse handler below returns at once, leaving the
    ''' gate read-only.
    ''' </summary>
    Dim EventsEnabled As Boolean
    Dim _GateNumper As Byte
    Dim _Type As Short

    Friend Sub New(ByVal BorderSize As Byte, ByVal GateNumber As Byte, ByVal EnableEdit As Boolean, ByVal myColor As Color)
        MyBase.New(myColor)
        EventsEnabled = EnableEdit
        ' The "Gate" tag makes FmtLabel forward hover events to this panel instead of recoloring
        ' only itself.
        Label_Name = New FmtLabel("Opr" & GateNumber & "_A", "Gate", ContentAlignment.MiddleCenter, EnableEdit, myColor, "")
        Label_I1 = New FmtLabel("Opr" & GateNumber & "_B", "Gate", ContentAlignment.MiddleLeft, EnableEdit, myColor, "")
        Label_I2 = New FmtLabel("Opr" & GateNumber & "_C", "Gate", ContentAlignment.MiddleLeft, EnableEdit, myColor, "")
        ' The equal padding leaves a BorderSize-wide strip of this panel's BackColor around the
        ' white inner panel; that strip is the border the hover handlers recolor.
        MyBase.Padding = New Padding(BorderSize, BorderSize, BorderSize, BorderSize)
        ' Three rows of 100 percent each, so the name and the two input labels share the height
        ' equally.
        Dim t As New FmtTableLayoutPanel(3, 1)
        t.Controls.Add(Label_Name, 0, 0)
        t.Controls.Add(Label_I1, 0, 1)
        t.Controls.Add(Label_I2, 0, 2)
        Dim P As New FmtPanel(SystemColors.Window)
        P.Controls.Add(t)
        MyBase.Controls.Add(P)
        _GateNumper = GateNumber
        ' Entries are read late-bound as key/value pairs: Key becomes the menu item name suffix
        ' and value.Text its caption.
        For Each val As Object In MyRENMENO.ComboSettings.Item("cbx_GateFpc")
            Dim Key As Byte = val.Key

            PopupMenu.Items.Add(New ToolStripMenuItem(val.value.Text, Nothing, AddressOf PopupMenu_Click, "Value_" & Key))
        Next
        PopupMenu.ShowImageMargin = False
        ' Set last, because the setter writes all three labels and reads _GateNumper; the
        ' LineVisible it raises here reaches no handler, as none can be attached before the
        ' constructor returns.
        Type = 0
    End Sub
    Private Sub PopupMenu_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' A name such as "Value_3" splits into "Value" and "3", and "3" converts to the Byte
        ' passed on to SelectCombo.
        Dim str = sender.Name.split("_")
        Dim FuncIndex As Byte = str(1)
        frmNastavitve.SelectCombo(FuncIndex)
    End Sub
    ''' <summary>
    ''' Takes the entry text up to its first "-" (text "XY-rest" gives "XY"), except that 11 and 12
    ''' become "tON" and "tOFF", then clears both input labels so nothing from an earlier type
    ''' remains.
    ''' </summary>
    Friend WriteOnly Property Type As Short
        Set(ByVal value As Short)
            _Type = value
            Dim str As String = MyRENMENO.ComboSettings.Item("cbx_GateFpc").Item(value).Text
            str = str.Split("-")(0)

            If value = 11 Then str = "tON"
            If value = 12 Then str = "tOFF"

            Label_Name.Text = str
            Label_I1.Text = ""
            Label_I2.Text = ""
            Label_I1.TextAlign = ContentAlignment.MiddleLeft
            Label_I2.TextAlign = ContentAlignment.MiddleLeft
            ' For types 8 and 9 the first two characters of the name go one to each input label; a
            ' name shorter than two characters makes Substring throw.
            If value = 8 Or value = 9 Then
                Label_I1.Text = str.Substring(0, 1)
                Label_I2.Text = str.Substring(1, 1)
            End If
            If value = 10 Then
                Label_I1.Text = "T"
            End If
            ' For timers the lower two rows read blank over "ms", aligned toward each other at the
            ' center.
            If IsTimer() Then
                Label_I2.Text = "ms"
                Label_I1.TextAlign = ContentAlignment.BottomCenter
                Label_I2.TextAlign = ContentAlignment.TopCenter
            End If

            ' Example: type 5 keeps the line; 7 hides it, and so does 11 because IsTimer is then
            ' true.
            Dim LineVisible As Boolean = True
            If value = 0 Or value = 7 Or value = 10 Or IsTimer() = True Then
                LineVisible = False
            End If
            RaiseEvent LineVisible(_GateNumper, value, LineVisible)

        End Set
    End Property
    ''' <summary>
    ''' True for any _Type above 10, so for 11, 12 and higher; before the first Type set, _Type is 0
    ''' and this gives False.
    ''' </summary>
    Friend Function IsTimer() As Boolean
        If _Type > 10 Then Return True
        Return False
    End Function

    Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Label_Name.MouseDownEvent, Label_I1.MouseDownEvent, Label_I2.MouseDownEvent
        If Not EventsEnabled Then Return

        RaiseEvent GatePanel_MouseDown(sender, e)
    End Sub
    Private Sub Control_DoubleClick() Handles Label_Name.DoubleClickEvent, Label_I1.DoubleClickEvent, Label_I2.DoubleClickEvent
        If Not EventsEnabled Then Return

        ' Opens the menu at the screen cursor position rather than relative to the label.
        PopupMenu.Show(Cursor.Position)
    End Sub

    Private Sub Control_MouseEnter() Handles Label_Name.MouseEnterEvent, Label_I1.MouseEnterEvent, Label_I2.MouseEnterEvent
        If Not EventsEnabled Then Return

        Label_Name.ForeColor = frmNastavitve.SelectionBackColor
        ' Recolors both the name text and the padding strip that forms the border.
        MyBase.BackColor = frmNastavitve.SelectionBackColor
    End Sub
    Private Sub Control_MouseLeave() Handles Label_Name.MouseLeaveEvent, Label_I1.MouseLeaveEvent, Label_I2.MouseLeaveEvent
        If Not EventsEnabled Then Return

        Label_Name.ForeColor = SystemColors.ControlText
        ' Both go to ControlText, not back to the color given to the constructor.
        MyBase.BackColor = SystemColors.ControlText
    End Sub
End Class
''' <summary>
''' Three rows: the text label on top, the colored line in the middle and a gap below.
''' </summary>
Friend Class DiagramLine
    Inherits FmtPanel

    Friend Event DiagramLine_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)

    Friend WithEvents TextLabel As FmtLabel
    Private WithEvents Table As FmtTableLayoutPanel

    Friend Sub New(ByVal BorderSize As Byte, ByVal Position As Byte, ByVal EnableEdit As Boolean, ByVal myColor As Color, Optional ByVal Text As String = "")
        MyBase.New(SystemColors.Window)
        Table = New FmtTableLayoutPanel(3, 1)
        TextLabel = New FmtLabel("Line", "Line", ContentAlignment.BottomLeft, EnableEdit, myColor, "")

        ' Rows 0 and 2 stay Percent, so these are relative weights: 50/50 centers the line, while
        ' Position 1 gives 84/16 and sets it low in the panel.
        Dim LineBorderSize As Byte = 50
        Dim LineGapSize As Byte = 50
        If Position = 1 Then
            LineBorderSize = 84
            LineGapSize = 16
        End If

        Table.RowStyles.Item(0).Height = LineBorderSize
        ' Only the middle row is absolute, so the line is exactly BorderSize pixels thick whatever
        ' the panel height.
        Table.RowStyles.Item(1).SizeType = System.Windows.Forms.SizeType.Absolute
        Table.RowStyles.Item(1).Height = BorderSize
        Table.RowStyles.Item(2).Height = LineGapSize

        ' The line itself is a plain colored panel, which forwards no mouse events.
        Table.Controls.Add(New FmtPanel(myColor), 0, 1)
        TextLabel.Margin = New Padding(0, 0, 0, 0)
        TextLabel.Text = Text
        Table.Controls.Add(TextLabel, 0, 0)

        MyBase.Controls.Add(Table)

    End Sub

    Friend WriteOnly Property LineVisible As Boolean
        Set(ByVal value As Boolean)
            ' Hides the whole control, label included.
            MyBase.Visible = value
        End Set
    End Property

    Friend WriteOnly Property LineText As String
        Set(ByVal value As String)
            TextLabel.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Fires for the label and for the table background, but not for the colored line panel.
    ''' </summary>
    Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TextLabel.MouseDownEvent, Table.MouseDownEvent
        RaiseEvent DiagramLine_MouseDown(sender, e)
    End Sub

End Class
''' <summary>
''' Base panel: double-buffered, zero margin, filling its parent, with the given back color.
''' </summary>
Friend Class FmtPanel
    Inherits Panel
    Friend Sub New(ByVal Color As Color)
        MyBase.New()
        MyBase.DoubleBuffered = True
        MyBase.Margin = New Padding(0, 0, 0, 0)
        MyBase.Dock = DockStyle.Fill

        MyBase.BackColor = Color
    End Sub

End Class
Friend Class FmtTableLayoutPanel
    Inherits TableLayoutPanel

    Friend Event MouseDownEvent(ByVal sender As Object, ByVal e As MouseEventArgs)

    ''' <summary>
    ''' Each row and column starts at Percent 100, giving equal shares; callers such as DiagramLine
    ''' change styles afterwards.
    ''' </summary>
    Friend Sub New(ByVal Rows As Byte, ByVal Cols As Byte)
        MyBase.New()

        MyBase.DoubleBuffered = True
        MyBase.Margin = New Padding(0, 0, 0, 0)
        MyBase.Dock = DockStyle.Fill
        MyBase.RowCount = Rows
        MyBase.ColumnCount = Cols
        For i = 1 To Rows
            MyBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Next
        For i = 1 To Cols
            MyBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Next
    End Sub
    Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        RaiseEvent MouseDownEvent(sender, e)
    End Sub
    ' Mono's DrawToBitmap paints no child controls, and a diagram is made of nothing else:
    ' paint the panel and each visible child at its place.
    Friend Shadows Sub DrawToBitmap(ByVal bitmap As Bitmap, ByVal targetBounds As Rectangle)
        ' Clips to targetBounds and moves the origin to its corner, so the control paints at that
        ' place in the bitmap; the Using disposes the Graphics. Being Shadows, this runs only when
        ' called through a FmtTableLayoutPanel reference.
        Using g As Graphics = Graphics.FromImage(bitmap)
            g.SetClip(targetBounds)
            g.TranslateTransform(targetBounds.X, targetBounds.Y)
            PaintControl(Me, g)
        End Using
    End Sub
    ''' <summary>
    ''' Paints Ctrl's background, then its foreground at its own origin, then recurses into the
    ''' children.
    ''' </summary>
    Private Sub PaintControl(ByVal Ctrl As Control, ByVal g As Graphics)
        Dim Area As New Rectangle(Point.Empty, Ctrl.Size)
        InvokePaintBackground(Ctrl, New PaintEventArgs(g, Area))
        InvokePaint(Ctrl, New PaintEventArgs(g, Area))
        ' Goes backward so index 0, the front of the z-order, paints last and lies on top;
        ' invisible children are skipped along with their descendants.
        For i = Ctrl.Controls.Count - 1 To 0 Step -1
            Dim Child As Control = Ctrl.Controls(i)
            If Not Child.Visible Then Continue For
            ' Each child is painted at its Left/Top, clipped to its own size, and the saved state
            ' is restored so the next sibling starts from the parent's transform; a child at
            ' (10,20) in a parent at (5,5) paints at (15,25).
            Dim State As Drawing2D.GraphicsState = g.Save()
            g.TranslateTransform(Child.Left, Child.Top)
            g.IntersectClip(New Rectangle(Point.Empty, Child.Size))
            PaintControl(Child, g)
            g.Restore(State)
        Next
    End Sub
End Class
''' <summary>
''' Fill-docked label whose Tag steers hover: "Gate" forwards enter and leave, "Title" and "Input"
''' recolor their own text.
''' </summary>
Friend Class FmtLabel
    Inherits Label

    Dim EventsEnabled As Boolean

    Friend Event MouseDownEvent(ByVal sender As Object, ByVal e As MouseEventArgs)
    Friend Event DoubleClickEvent()
    Friend Event MouseEnterEvent()
    Friend Event MouseLeaveEvent()

    Friend Sub New(ByVal myName As String, ByVal myTag As String, ByVal Align As ContentAlignment, ByVal EnableEdit As Boolean, ByVal myColor As Color, Optional ByVal Text As String = "")
        MyBase.new()
        EventsEnabled = EnableEdit
        MyBase.Text = Text
        MyBase.Name = myName
        MyBase.Tag = myTag
        MyBase.ForeColor = myColor
        MyBase.Dock = DockStyle.Fill
        MyBase.TextAlign = Align
    End Sub

    ''' <summary>
    ''' Mouse down and double click are forwarded whatever EventsEnabled is; the owner decides
    ''' whether to act.
    ''' </summary>
    Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        RaiseEvent MouseDownEvent(sender, e)
    End Sub
    Private Sub Control_DoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.DoubleClick
        RaiseEvent DoubleClickEvent()
    End Sub
    Private Sub FmtLabel_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseEnter
        If Not EventsEnabled Then Return

        ' sender is this label, read late-bound; tags other than the three named ones do nothing
        ' on enter.
        Dim CtlTag = sender.Tag
        If CtlTag = "Gate" Then
            RaiseEvent MouseEnterEvent()
        ElseIf CtlTag = "Title" OrElse CtlTag = "Input" Then
            MyBase.ForeColor = frmNastavitve.SelectionBackColor
        End If
    End Sub
    Private Sub Control_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave
        If Not EventsEnabled Then Return

        ' Resets the text color for every tag, then also forwards the leave for "Gate" labels.
        MyBase.ForeColor = SystemColors.ControlText
        If sender.Tag = "Gate" Then
            RaiseEvent MouseLeaveEvent()
        End If

    End Sub
End Class
''' <summary>
''' Top-docked panel of fixed 225-pixel height that keeps the key it was built for and exposes lists
''' of chart instances and curves for callers to fill.
''' </summary>
Friend Class objProtChart
    Inherits Panel
    Dim ProtKey As String
    Friend Instances As New List(Of objChartInstance)
    Friend Curves As New List(Of objChartCurve)
    Friend Sub New(ByVal myProtKey As String)
        MyBase.New()
        MyBase.Height = 225
        MyBase.Dock = DockStyle.Top
        ProtKey = myProtKey

    End Sub
    Friend Sub RefreshChart()

    End Sub
End Class
''' <summary>
''' Holds the InstanceProperties object it is given as Prop.
''' </summary>
Friend Class objChartInstance
    Friend Prop As InstanceProperties
    Friend Sub New(ByVal Properties As InstanceProperties)
        Prop = Properties
    End Sub
End Class

''' <summary>
''' Holds the CurveProperties object it is given as Prop.
''' </summary>
Friend Class objChartCurve
    Friend Prop As CurveProperties
    Friend Sub New(ByVal Properties As CurveProperties)
        Prop = Properties
    End Sub
End Class
''' <summary>
''' Two tabs, titled from the language resources, each holding a ProtectionGroup built from the same
''' settings object with group number 1 or 2.
''' </summary>
Friend Class ProtectionSummary
    Inherits TabControl
    Public FirstControl As Object

    Dim GroupA As ProtectionGroup
    Dim GroupB As ProtectionGroup

    Friend Sub New(ByVal SettObject As ObjMainSettings)
        MyBase.New()
        MyBase.Dock = DockStyle.Fill
        ' Clearing first makes the two added pages sit at indexes 0 and 1, which the code below
        ' addresses directly.
        MyBase.TabPages.Clear()
        MyBase.TabPages.Add(xb_Deklaracije.ResLang.GetString("Res90_424_Grp_A"))
        MyBase.TabPages.Add(xb_Deklaracije.ResLang.GetString("Res90_424_Grp_B"))
        GroupA = New ProtectionGroup(SettObject, 1)
        GroupB = New ProtectionGroup(SettObject, 2)

        MyBase.TabPages.Item(0).Controls.Add(GroupA)
        MyBase.TabPages.Item(0).BackColor = SystemColors.Window
        MyBase.TabPages.Item(1).Controls.Add(GroupB)
        MyBase.TabPages.Item(1).BackColor = SystemColors.Window
        ' Exposes group A's FirstControl as this summary's own.
        FirstControl = GroupA.FirstControl
    End Sub
    Private Sub TabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MyBase.SelectedIndexChanged
        ' Relies on each page's ProtectionGroup being its first control.
        Dim SelectedTabPageGroup As ProtectionGroup = MyBase.TabPages.Item(sender.selectedindex).Controls(0)
        SelectedTabPageGroup.Focus()
    End Sub


End Class
