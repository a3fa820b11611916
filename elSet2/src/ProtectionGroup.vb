''' <summary>
''' The protection settings of setting group A (1) or B (2): for each protection instance a read
''' only grid of its settings of that group (PR_&lt;instance&gt;_&lt;A|B&gt;_…).
''' </summary>
Friend Class ProtectionGroup
    Inherits Panel
    Public FirstControl As objSummaryGrid

    Friend Sub New(ByVal SettObject As ObjMainSettings, ByVal GroupNo As Byte)
        Dock = DockStyle.Fill
        AutoScroll = True
        Dim Prefix As String = "_" & If(GroupNo = 1, "A", "B") & "_"
        ' Top-docked controls stack from the last one added, so the instances go in reverse.
        For Each Instance As ComboItem In SettObject.ProtectionInstances.Items.Values.Reverse()
            Dim Rows As New List(Of String())
            For Each s As objSetting In SettObject.Settings.Values
                If s.Key.StartsWith("PR_" & Instance.Key & Prefix) Then Rows.Add(New String() {s.Name, s.Text})
            Next
            Dim Grid As New objSummaryGrid(Rows.Count, New String() {Instance.Text, ""}, 250)
            For Each Row As String() In Rows
                Grid.RowText = Row
            Next
            Controls.Add(Grid)
            FirstControl = Grid
        Next
        If FirstControl IsNot Nothing Then FirstControl.Enabled = True
    End Sub
End Class

''' <summary>
''' The signals that drive one digital output or LED (its settings SettKey_S1, _S2 …), read only.
''' </summary>
Friend Class FpcDigOutGrid
    Inherits objSummaryGrid

    Friend Sub New(ByVal SettKey As String, ByVal SignalPrefix As String, ByVal EnableEdit As Boolean)
        MyBase.New(SignalCount(SignalPrefix), New String() {ResLangRENMENO.GetString("Sett_PF_DI_Sig"), ""}, 150)
        For Each s As objSetting In MySettings.Settings.Values
            If s.Key.StartsWith(SignalPrefix & "_S") Then RowText = New String() {s.Name, s.Text}
        Next
        Enabled = EnableEdit
    End Sub

    Private Shared Function SignalCount(ByVal SignalPrefix As String) As Byte
        Return MySettings.Settings.Keys.Where(Function(k) k.StartsWith(SignalPrefix & "_S")).Count()
    End Function
End Class

''' <summary>Types only: nothing creates objProtChart, whose RefreshChart is empty.</summary>
Friend Class InstanceProperties
End Class

Friend Class CurveProperties
End Class
