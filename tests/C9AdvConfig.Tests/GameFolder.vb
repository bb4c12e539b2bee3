''' <summary>
''' The program's folder in the test output, where C9AdvConfig.exe looks for c9.exe and c9.cfg.
''' </summary>
Module GameFolder
    Public ReadOnly Folder As String = Path.GetDirectoryName(GetType(C9AdvConfig.Form1).Assembly.Location)
    Public ReadOnly ConfigFile As String = Path.Combine(Folder, "c9.cfg")

    ''' <summary>Writes c9.exe and the given c9.cfg lines, and removes backups of earlier tests.</summary>
    Public Sub Prepare(ParamArray lines As String())
        File.WriteAllText(Path.Combine(Folder, "c9.exe"), "stand-in")
        File.WriteAllText(ConfigFile, "[CFG]" & vbCrLf & String.Join(vbCrLf, lines) & vbCrLf)
        For Each backup In Directory.GetFiles(Folder, "c9.cfg.bak.*")
            File.Delete(backup)
        Next
    End Sub

    ''' <summary>Opens Form1 as the program does: shown, so that its Load reads c9.cfg.</summary>
    Public Function OpenForm1() As C9AdvConfig.Form1
        Dim form As New C9AdvConfig.Form1()
        form.Show()
        Return form
    End Function

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Clicks the button and closes each message box it shows; returns how many there were.
    ''' </summary>
    Public Function ClickThroughMessages(button As Button) As Integer
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim boxes = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                           box.Close()
                                           boxes += 1
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return boxes
    End Function
End Module
