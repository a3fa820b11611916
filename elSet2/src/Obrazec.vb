''' <summary>
''' Form helpers.
''' </summary>
Module Obrazec
    ''' <summary>
    ''' Sets the Text of the form, each control and each menu item whose Tag is a ResLang key
    ''' (e.g. Res11_Button_01) to that key's text; other Tags are left alone.
    ''' </summary>
    Public Sub LoadResStrings(ByVal MyControl As Object)
        Dim Tx As String = Nothing
        If TypeOf MyControl.Tag Is String Then Tx = ResLang.GetString(MyControl.Tag)
        If Tx IsNot Nothing Then MyControl.Text = Tx
        If TypeOf MyControl Is Control Then
            For Each c As Control In MyControl.Controls
                LoadResStrings(c)
            Next
        End If
        If TypeOf MyControl Is ToolStrip Then
            For Each i As ToolStripItem In MyControl.Items
                LoadResStrings(i)
            Next
        End If
        If TypeOf MyControl Is ToolStripMenuItem Then
            For Each i As ToolStripItem In MyControl.DropDownItems
                LoadResStrings(i)
            Next
        End If
    End Sub
End Module
