Public Class STREditor

    Private Blocks As List(Of Byte())

    ''' <summary>
    ''' Takes the content of a multi file (Zlib Editor's level 0) and lists its subfiles as blocks.
    ''' </summary>
    Public Sub ReadSTR_bytes(ByVal source As Byte())
        Blocks = New List(Of Byte())
        ComboBoxBlock.Items.Clear()
        For Each entry As Integer() In ZlibEditor.Table_Multi(source)
            Blocks.Add(source.Skip(entry(0)).Take(entry(1)).ToArray())
            ComboBoxBlock.Items.Add("Block " & Blocks.Count - 1)
        Next
    End Sub

    ''' <summary>
    ''' Shows the strings of the chosen block: after "STR" and a zero byte, UTF-8 strings each ended by
    ''' a zero byte. A block of another type shows none.
    ''' </summary>
    Private Sub ComboBoxBlock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBlock.SelectedIndexChanged
        ListBoxStrings.Items.Clear()
        If ComboBoxBlock.SelectedIndex < 0 Then Exit Sub
        Dim block As Byte() = Blocks(ComboBoxBlock.SelectedIndex)
        If ZlibEditor.Type_SubFile(block) <> "String File" Then Exit Sub
        ListBoxStrings.Items.AddRange(System.Text.Encoding.UTF8.GetString(block, 4, block.Length - 4).TrimEnd(ChrW(0)).Split(ChrW(0)))
    End Sub

End Class
