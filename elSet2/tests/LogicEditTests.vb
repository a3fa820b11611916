' Drives the logic editing screens directly and checks both what they show and what they store in
' MySettings. EditFpcSignal is opened for one setting key, and its module button and signal list
' are read. OK writes the picked signal's code into that setting's registers. The form
' frmNastavitve is driven through SelectSetting, SelectCombo and StartEditFromGraphic, and the
' tests then check that its Diagram redraws gates, pins and titles from the new values.
Imports elSet2

''' <summary>
''' Editing a logic from its diagram: the signal dialog, gate types and the title.
''' </summary>
Public Class LogicEditTests
    ''' <summary>
    ''' xUnit builds a fresh instance for each test, so StartProgram runs before every one of them.
    ''' </summary>
    Public Sub New()
        StartProgram()
    End Sub

    <Fact>
    Public Sub TheSignalDialogShowsTheModuleSelectsTheSignalAndOkStoresTheCode()
        Using Dialog As New EditFpcSignal With {.SettKey = "PF_LG1_In2"}
            Dialog.Show()
            Assert.Equal("Digital inputs", Dialog.btnModule.Text)
            Assert.Equal("Digital input 2", Dialog.lstSignals.SelectedItem.Text)
            Assert.Equal(10, Dialog.lstSignals.Items.Count)
            ' Index 3 is the fourth entry in the list, which the last check expects to read
            ' "Digital input 4" once the stored code is turned back into text.
            Dialog.lstSignals.SelectedIndex = 3
            Dialog.OK_Button.PerformClick()
        End Using
        ' 2359296003: low word in Reg(1), high word in Reg(2).
        Assert.Equal(2359296003L And 65535, MySettings.Settings("PF_LG1_In2").Reg(1).New_ValueDec)
        Assert.Equal(36000L, MySettings.Settings("PF_LG1_In2").Reg(2).New_ValueDec)
        ' UpdateText is called so that Text is rebuilt from the new register values before it is
        ' read.
        MySettings.Settings("PF_LG1_In2").UpdateText()
        Assert.Equal("Digital input 4", MySettings.Settings("PF_LG1_In2").Text)
    End Sub

    <Fact>
    Public Sub ALogicLampDoesNotOfferItsOwnLogic()
        Using Dialog As New EditFpcSignal With {.SettKey = "PF_LG2_In2"}
            Dialog.Show()
            Assert.Equal("Logic", Dialog.btnModule.Text)
            Dim Texts = Dialog.lstSignals.Items.Cast(Of ComboItem).Select(Function(c) c.Text).ToList()
            Assert.Equal(15, Texts.Count)
            ' The dialog is opened for an input of logic 2, so logic 2 must be left out of the 15
            ' entries offered, while logic 1 is still offered and selected.
            Assert.DoesNotContain("Logic 2", Texts)
            Assert.Equal("Logic 1", Dialog.lstSignals.SelectedItem.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnknownCodeLeavesTheDialogOnNone()
        ' Logic 1 input 6 holds code 0, which no module's signal gives.
        Using Dialog As New EditFpcSignal With {.SettKey = "PF_LG1_In6"}
            Dialog.Show()
            Assert.Equal("None", Dialog.btnModule.Text)
            Assert.Equal(0, Dialog.lstSignals.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SelectComboOnAGateChangesTheSettingAndTheGate()
        ' This is the VB default form instance; closing it at the end disposes it, and the next
        ' access through My.Forms gets a new one.
        Dim f As frmNastavitve = Global.elSet2.My.MyProject.Forms.frmNastavitve
        f.Show()
        f.SelectSetting("PF_LG1_Opr1")
        Assert.True(f.Diagram.Controls.Find("In2", True)(0).Visible)
        ' Combo item 7 is expected to store 7 and show a NOT gate, and the NOT gate's second input
        ' pin In2 is hidden.
        f.SelectCombo(7)
        Assert.Equal(7L, MySettings.Settings("PF_LG1_Opr1").Reg(1).New_ValueDec)
        Assert.Equal("NOT", f.Diagram.Gates(0).GatePanel.Label_Name.Text)
        Assert.False(f.Diagram.Controls.Find("In2", True)(0).Visible)
        ' A timer gate shows its timer value on the gate.
        f.SelectSetting("PF_LG1_Opr2")
        ' Item 12 on the second gate is expected to show the value 300 in the gate's first label.
        f.SelectCombo(12)
        Assert.Equal("300", f.Diagram.Gates(1).GatePanel.Label_I1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ATitleEditReachesTheDiagram()
        Dim f As frmNastavitve = Global.elSet2.My.MyProject.Forms.frmNastavitve
        f.Show()
        f.SelectSetting("PF_LG4_Tit")
        f.StartEditFromGraphic()
        f.grdSettings.EditingControl.Text = "Fan"
        f.grdSettings.EndEdit()
        Assert.Equal("Fan", MySettings.Settings("PF_LG4_Tit").Text)
        ' The diagram shows the title text between angle brackets.
        Assert.Equal("< Fan >", f.Diagram.Controls.Find("Tit", True)(0).Text)
        f.Close()
    End Sub
End Class
