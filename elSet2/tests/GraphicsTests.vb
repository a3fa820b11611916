' Checks the graphics that the settings editor and the summary controls build from the device
' data, against values that data file holds. The constructor runs StartProgram, so each test
' starts from globals freshly loaded from the data file beside the test binaries. Diagram tests
' show the editor's default instance and select a logic's title setting, which picks that logic's
' tree node and so builds its diagram. Summary tests construct the summary controls directly from
' MySettings.
Imports elSet2

''' <summary>
''' The graphics the settings editor shows for a node, built from the device data.
''' </summary>
Public Class GraphicsTests
    Public Sub New()
        StartProgram()
    End Sub

    <Fact>
    Public Sub ALogicDiagramShowsFlipFlopLabelsAndHidesTheInputOfAOneInputGate()
        Dim f As frmNastavitve = Global.elSet2.My.MyProject.Forms.frmNastavitve
        f.Show()
        ' Choosing the title's group node goes through AfterSelect and ShowGraphic, so f.Diagram
        ' is the diagram now held in pnlGraphic.
        f.SelectSetting("PF_LG2_Tit")
        Dim d As LogFunDiagram = f.Diagram
        Assert.Same(d, f.pnlGraphic.Controls(0))
        ' Logic 2: gate 1 NOT (one input), gate 3 RS flip-flop, gate 5 tOFF.
        Assert.False(d.Controls.Find("In2", True)(0).Visible)
        Assert.True(d.Controls.Find("In3", True)(0).Visible)
        ' Gates is zero-based: Gates(2) is gate 3 and Gates(4) is gate 5.
        Assert.Equal("R", d.Gates(2).GatePanel.Label_I1.Text)
        Assert.Equal("S", d.Gates(2).GatePanel.Label_I2.Text)
        Assert.Equal("tOFF", d.Gates(4).GatePanel.Label_Name.Text)
        Assert.Equal("ms", d.Gates(4).GatePanel.Label_I2.Text)
        Assert.Equal("< Alarm reset >", d.Controls.Find("Tit", True)(0).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CopyingADiagramLeavesAPictureOfItsGatesAndLines()
        Dim f As frmNastavitve = Global.elSet2.My.MyProject.Forms.frmNastavitve
        f.Show()
        f.SelectSetting("PF_LG1_Tit")
        Dim d As LogFunDiagram = f.Diagram
        d.CopyDiagram()
        Assert.True(Clipboard.ContainsImage())
        ' The same drawing call as the copy; a process under Mono cannot read its own clipboard back.
        Dim Picture As New Bitmap(d.Width + 2, d.Height + 6)
        d.DrawToBitmap(Picture, New Rectangle(1, 1, d.Width + 1, d.Height + 5))
        Dim Frame As Control = d.Gates(0).GatePanel
        Dim Line As Control = d.Controls.OfType(Of DiagramLine)().First().Controls(0).Controls(0)
        For Each Spot In {New With {.Ctrl = Frame, .Dark = True, .X = Frame.Width \ 2, .Y = 0},
                          New With {.Ctrl = Frame, .Dark = False, .X = 2, .Y = Frame.Height - 3},
                          New With {.Ctrl = Line, .Dark = True, .X = Line.Width \ 2, .Y = 0}}
            ' Each spot is mapped from its control through the screen into diagram coordinates,
            ' then shifted by one pixel because the drawing starts at (1, 1) in the bitmap.
            Dim At As Point = d.PointToClient(Spot.Ctrl.PointToScreen(New Point(Spot.X + 1, Spot.Y + 1)))
            ' A frame's border and a line are dark, and the inside of a frame is light; a
            ' brightness below 0.5 counts as dark.
            Assert.Equal(Spot.Dark, Picture.GetPixel(At.X, At.Y).GetBrightness() < 0.5)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub AnInactiveLogicIsDrawnGreyInTheSummary()
        Dim Summary As New LogFunSummary
        Dim Active As Control = Summary.Controls(0).Controls(0).Controls(0).Controls.Find("Tit", True)(0)
        ' In the test data, child 0 holds an active logic and child 5 an inactive one.
        Dim Inactive As Control = Summary.Controls(0).Controls(5).Controls(0).Controls.Find("Tit", True)(0)
        Assert.Equal(SystemColors.ControlText, Active.ForeColor)
        Assert.Equal(SystemColors.GrayText, Inactive.ForeColor)
    End Sub

    <Fact>
    Public Sub TheInOutSummaryHasTheGridsAndRowsTheIOTypesAndGroupsGive()
        Dim Summary As New InOutSummary(MySettings)
        Dim Table As Control = Summary.Controls(0)
        ' Analogue outputs, digital inputs, variables, then a label and a grid for each of the 8 outputs.
        Assert.Equal(3 + 8 * 2, Table.Controls.Count)
        Dim AnaOut As objSummaryGrid = Table.Controls(0)
        Assert.Equal(4, AnaOut.Rows.Count)
        Assert.Equal("U1", AnaOut.Rows(1).Cells(1).Value)
        Dim DigInp As objSummaryGrid = Table.Controls(1)
        Assert.Equal(11, DigInp.Rows.Count)
        Dim Vari As objSummaryGrid = Table.Controls(2)
        Assert.Equal(New Object() {"Variable 1", "Logic", "Logic 2"}, Vari.Rows(1).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray())
        Assert.Equal("Digital output - Relay 1", Table.Controls(3).Text)
        Dim Relay1 As objSummaryGrid = Table.Controls(4)
        Assert.Equal("Overcurrent 1 - Trip", Relay1.Rows(1).Cells(1).Value)
        ' Output k's label sits at index 3 + 2 × (k − 1), so index 11 is the label of output 5,
        ' whose text names LED 1.
        Assert.Equal("LED - LED 1", Table.Controls(11).Text)
        ' The table is as tall as its rows and padding, so the last grid is not cut off.
        Dim Last As Control = Table.Controls(Table.Controls.Count - 1)
        Assert.Equal(Table.DisplayRectangle.Bottom, Last.Bottom)
    End Sub

    <Fact>
    Public Sub TheProtectionSummaryHasGroupsAAndB()
        Dim Summary As New ProtectionSummary(MySettings)
        Assert.Equal(2, Summary.TabPages.Count)
        Assert.Equal("Setting group B", Summary.TabPages(1).Text)
        Dim GroupA As ProtectionGroup = Summary.TabPages(0).Controls(0)
        Dim GroupB As ProtectionGroup = Summary.TabPages(1).Controls(0)
        ' ProtectionGroup adds one grid per protection instance, so 4 means four instances in the
        ' data. FirstControl is the first instance's grid because the grids are added in reverse.
        Assert.Equal(4, GroupA.Controls.Count)
        Assert.Equal("Overcurrent 1", GroupA.FirstControl.Rows(0).Cells(0).Value)
        Assert.Equal("120", GroupA.FirstControl.Rows(2).Cells(1).Value)
        ' The same row holds 120 in group A and 130 in group B, showing that each tab reads its
        ' own PR_…_A_ or _B_ settings.
        Assert.Equal("130", GroupB.FirstControl.Rows(2).Cells(1).Value)
    End Sub
End Class
