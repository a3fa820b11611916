''' <summary>
''' Combines one gate panel and a short output line into a two-column cell of the logic diagram,
''' with widths split 90 to 10. It passes the gate type to GatePanel and re-raises the panel's
''' LineVisible event and the mouse-down events of both parts, keeping the original sender so the
''' diagram can read that control's Tag and name.
''' </summary>
Friend Class LogicGate
    Inherits FmtTableLayoutPanel
    Friend WithEvents GatePanel As GatePanel
    Private WithEvents DiagramLine As DiagramLine

    Friend Event LineVisible(ByVal GateNo As Byte, ByVal GateValue As Byte, ByVal Visible As Boolean)
    Friend Event LogicGate_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Friend Sub New(BorderSize As Byte, GateNumber As Byte, EnableEdit As Boolean, MyColor As Color)
        MyBase.New(1, 2)
        ColumnStyles(0).Width = 90
        ColumnStyles(1).Width = 10

        GatePanel = New GatePanel(BorderSize, GateNumber, EnableEdit, MyColor)
        Controls.Add(GatePanel, 0, 0)

        DiagramLine = New DiagramLine(BorderSize, 1, EnableEdit, MyColor, "")
        Controls.Add(DiagramLine, 1, 0)
    End Sub

    ''' <summary>
    ''' Write-only, because only GatePanel keeps the type.
    ''' </summary>
    Friend WriteOnly Property Type As Byte
        Set(value As Byte)
            GatePanel.Type = value
        End Set
    End Property

    Private Sub ImputLineVisible(ByVal GateNo As Byte, ByVal GateType As Byte, ByVal Visible As Boolean) Handles GatePanel.LineVisible
        RaiseEvent LineVisible(GateNo, GateType, Visible)
    End Sub

    Private Sub Control_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GatePanel.GatePanel_MouseDown, DiagramLine.DiagramLine_MouseDown
        RaiseEvent LogicGate_MouseDown(sender, e)
    End Sub
End Class
