Public Class Form2
    ''' <summary>
    ''' Lists the backups that Form1's save leaves in the program's folder. Their names end in a
    ''' yyyy年MM月dd日HH时mm分ss秒 stamp, so sorting the names puts them in time order.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim backups As New List(Of String)
        For Each file In IO.Directory.GetFiles(My.Application.Info.DirectoryPath, "c9.cfg.bak.*")
            backups.Add(IO.Path.GetFileName(file))
        Next
        backups.Sort()
        backups.Reverse()
        ListBox1.Items.AddRange(backups.ToArray())
    End Sub

    ''' <summary>
    ''' Copies the chosen backup over c9.cfg, the file Form1 reads and writes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedItem Is Nothing Then
            MsgBox("请先选择一个备份。")
            Exit Sub
        End If
        IO.File.Copy(My.Application.Info.DirectoryPath & "\" & ListBox1.SelectedItem, My.Application.Info.DirectoryPath & "\c9.cfg", True)
        MsgBox("还原成功！" + vbCrLf + "已用 " & ListBox1.SelectedItem & " 覆盖 c9.cfg。")
    End Sub
End Class
