''' <summary>
''' Checks Form2's restore window, opened from Form1's Button3, against two backups written beside
''' c9.cfg. OpenRestoreWindow writes them after Prepare has removed older backups, so the list holds
''' just these two. Each restore test then compares c9.cfg with its earlier content to see whether
''' it was overwritten.
''' </summary>
Public Class Form2Tests
    ''' <summary>
    ''' The two names differ only in the last second, so descending name order puts Newer first.
    ''' </summary>
    Private Const Older As String = "c9.cfg.bak.2026年01月02日03时04分05秒"
    Private Const Newer As String = "c9.cfg.bak.2026年01月02日03时04分06秒"

    ''' <summary>Writes two backups of different content and opens Form2 as 还原配置 does.</summary>
    Private Function OpenRestoreWindow(form1 As C9AdvConfig.Form1) As C9AdvConfig.Form2
        ' Different Width values let the final comparison tell which backup was copied.
        File.WriteAllText(Path.Combine(Folder, Older), "[CFG]" & vbCrLf & "Width= 800" & vbCrLf)
        File.WriteAllText(Path.Combine(Folder, Newer), "[CFG]" & vbCrLf & "Width= 1920" & vbCrLf)
        Find(Of Button)(form1, "Button3").PerformClick()
        Return Application.OpenForms.OfType(Of C9AdvConfig.Form2)().Single()
    End Function

    <Fact>
    Public Sub RestoreCopiesTheChosenBackupOverTheConfig()
        Prepare("Width=1280")
        Using form1 = OpenForm1(), form2 = OpenRestoreWindow(form1)
            Dim list = Find(Of ListBox)(form2, "ListBox1")
            Assert.Equal({Newer, Older}, list.Items.Cast(Of String)())
            list.SelectedItem = Older
            Assert.Equal(1, ClickThroughMessages(Find(Of Button)(form2, "Button1")))
        End Using
        Assert.Equal(File.ReadAllText(Path.Combine(Folder, Older)), File.ReadAllText(ConfigFile))
    End Sub

    <Fact>
    Public Sub RestoreWithNothingChosenSaysSoAndKeepsTheConfig()
        Prepare("Width=1280")
        Dim old = File.ReadAllText(ConfigFile)
        Using form1 = OpenForm1(), form2 = OpenRestoreWindow(form1)
            Assert.Equal(1, ClickThroughMessages(Find(Of Button)(form2, "Button1")))
        End Using
        Assert.Equal(old, File.ReadAllText(ConfigFile))
    End Sub
End Class
