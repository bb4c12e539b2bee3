''' <summary>
''' Loads a configuration file into a settings form, lets the user edit it, and writes it back
''' through the Windows profile-string API, always under the section "CFG". Form1_Load checks that
''' the expected executable sits beside the program, stores the config file path in Path, and fills
''' text boxes, check boxes and numeric spinners from the file. The numeric spinners show two-digit
''' percentages, while the file holds fractions such as 0.500000, so loading and saving each convert
''' between the two. Button1_Click uses the same Path, so saving depends on Load having set it
''' first. Button2 applies a preset to the check boxes, and the remaining handlers open web pages or
''' another form.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' ANSI profile-string reader. It copies the value, or lpDefault when the key is missing, into
    ''' the caller-supplied buffer lpReturnedString, ending it with a NUL.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" _
        (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
        ByVal lpDefault As String, ByVal lpReturnedString As String, _
        ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' ANSI profile-string writer. It creates the file, section or key as needed, and returns
    ''' nonzero on success.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" _
            (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
            ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Reads one key as a string. Every load step in Form1_Load goes through it, and a missing key
    ''' or file yields lpDefault.
    ''' </summary>
    Function GetINI(Section As String, KeyName As String, lpDefault As String, FileName As String) As String
        Dim strValue As String
        On Error Resume Next
        ' Pads the uninitialised string to 256 spaces, so the API has a 256-character buffer to
        ' write into. Longer values come back cut to the buffer size.
        strValue = LSet(strValue, 256)
        ' The API's return count is ignored, and the value is recovered from the NUL terminator on
        ' the next line.
        GetPrivateProfileString(Section, KeyName, lpDefault, strValue, Len(strValue), FileName)
        ' Keeps everything before the first NUL. For example, a buffer holding "1024" followed by
        ' NUL and padding gives "1024".
        GetINI = Strings.Left(strValue, InStr(strValue, Chr(0)) - 1)
    End Function
    ''' <summary>
    ''' Writes one key and passes the API result back. Every caller in this form discards that
    ''' result, so a failed write shows no error.
    ''' </summary>
    Function WriteINI(Section As String, KeyName As String, Value As String, FileName As String) As Long
        On Error Resume Next
        ' The value is written exactly as given, so the leading space the callers add ends up in
        ' the file.
        WriteINI = WritePrivateProfileString(Section, KeyName, Value, FileName)
    End Function
    ''' <summary>
    ''' Full path of the config file, set once in Form1_Load and used by every later GetINI and
    ''' WriteINI call.
    ''' </summary>
    Dim Path As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the form before the check below, so the message box appears over a visible window.
        Me.Show()
        WebBrowser1.Navigate("http://tools.example/linfeng/index.html")
        ' If the expected executable is not in the program's own directory, a message is shown and
        ' End stops the whole application. Path then stays unset.
        If Not IO.File.Exists(My.Application.Info.DirectoryPath & "\c9.exe") Then
            MsgBox("将本程序放到C9安装目录下再运行╮(╯▽╰)╭")
            End
        End If
        Path = My.Application.Info.DirectoryPath & "\c9.cfg"

        ' Text values are copied through unchanged. The defaults ("-1", "1024", "768") are used
        ' only when a key is absent.
        TextBox5.Text = GetINI("CFG", "ShaderVersion", "-1", Path)

        TextBox1.Text = GetINI("CFG", "Width", "1024", Path)
        TextBox2.Text = GetINI("CFG", "Height", "768", Path)
        TextBox4.Text = GetINI("CFG", "FullScreenWidth", "1024", Path)
        TextBox3.Text = GetINI("CFG", "FullScreenHeight", "768", Path)
        ' Each flag counts as on only when its text is exactly "1". A missing key uses the
        ' default, so window mode starts checked and every other flag starts unchecked.
        If GetINI("CFG", "Windowmode", "1", Path) = "1" Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If GetINI("CFG", "InverseMouse", "0", Path) = "1" Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If GetINI("CFG", "MuteVolume", "0", Path) = "1" Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If GetINI("CFG", "ListenerMode", "0", Path) = "1" Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If GetINI("CFG", "PixelMotionBlur", "0", Path) = "1" Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If GetINI("CFG", "AntiAliasing", "0", Path) = "1" Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If GetINI("CFG", "TextureFilter", "0", Path) = "1" Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If

        If GetINI("CFG", "IndirectIllumination", "0", Path) = "1" Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If GetINI("CFG", "LightVolume", "0", Path) = "1" Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If GetINI("CFG", "DepthOfField", "0", Path) = "1" Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If
        If GetINI("CFG", "AmbientOcclusion", "0", Path) = "1" Then
            CheckBox11.Checked = True
        Else
            CheckBox11.Checked = False
        End If
        If GetINI("CFG", "EnableShadow", "0", Path) = "1" Then
            CheckBox14.Checked = True
        Else
            CheckBox14.Checked = False
        End If
        If GetINI("CFG", "EnableGrass", "0", Path) = "1" Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        If GetINI("CFG", "FrameSync", "0", Path) = "1" Then
            CheckBox15.Checked = True
        Else
            CheckBox15.Checked = False
        End If
        If GetINI("CFG", "Softshadow", "0", Path) = "1" Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If
        If GetINI("CFG", "CreateShaderFromObj", "0", Path) = "1" Then
            CheckBox16.Checked = True
        Else
            CheckBox16.Checked = False
        End If

        ' Fractions are stored as eight characters, such as "0.500000". Any other length falls
        ' back to 50.
        Dim value As String = GetINI("CFG", "ScreenGamma", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            ' Takes the two digits after "0.". For example, "0.500000" gives "50", and "0.050000"
            ' gives "05", which Int turns into 5.
            value = Mid(value, 3, 2)
        End If

        ' Setting Value fires the shared ValueChanged handler, which clamps the result to 1–99. A
        ' stored "0.000000" therefore shows as 1.
        NumericUpDown1.Value = Int(value)

        value = GetINI("CFG", "ScreenBrightness", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown2.Value = Int(value)

        value = GetINI("CFG", "ScreenContrast", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown3.Value = Int(value)

        value = GetINI("CFG", "ScreenSaturation", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown4.Value = Int(value)
        value = GetINI("CFG", "EffectBrightness", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If
        NumericUpDown8.Value = Int(value)

        value = GetINI("CFG", "MouseSensitivityX", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown10.Value = Int(value)

        value = GetINI("CFG", "MouseSensitivityY", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown9.Value = Int(value)

        value = GetINI("CFG", "MasterVolume", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown7.Value = Int(value)

        value = GetINI("CFG", "2DSoundGroupVolume", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown6.Value = Int(value)
        value = GetINI("CFG", "3DSoundGroupVolume", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If
        NumericUpDown5.Value = Int(value)
        value = GetINI("CFG", "StreamGroupVolume", "0.500000", Path)
        If Len(value) <> 8 Then
            value = "50"
        Else
            value = Mid(value, 3, 2)
        End If

        NumericUpDown12.Value = Int(value)
        ' Unlike the fraction keys, this count is stored as a plain integer. Any non-numeric text
        ' falls back to 20.
        value = GetINI("CFG", "MaxRenderCharacter", "20", Path)
        If Not IsNumeric(value) Then
            value = "20"
        End If
        ' Runs through the separate NumericUpDown11 handler, so the same 1–99 clamp applies.
        NumericUpDown11.Value = Int(value)


    End Sub
    ''' <summary>
    ''' Shared by every fraction spinner except NumericUpDown11. Keeping values between 1 and 99
    ''' keeps them at one or two digits, which the save formatting in Button1_Click depends on.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown7.ValueChanged, NumericUpDown8.ValueChanged, NumericUpDown9.ValueChanged, NumericUpDown10.ValueChanged, NumericUpDown12.ValueChanged
        ' The sender is late-bound, so .value resolves at run time to the spinner that raised the
        ' event. Assigning it raises the event again, but the clamped value then passes both
        ' checks.
        If sender.value <= 0 Then
            sender.value = 1
        End If
        If sender.value >= 100 Then
            sender.value = 99
        End If
    End Sub

    ''' <summary>
    ''' Applies the same 1–99 clamp to the spinner that holds the plain-integer count.
    ''' </summary>
    Private Sub NumericUpDown11_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown11.ValueChanged
        If sender.value <= 0 Then
            sender.value = 1
        End If
        If sender.value >= 100 Then
            sender.value = 99
        End If
    End Sub

    ''' <summary>
    ''' Preset button. In all five group boxes it turns every check box off, except two that it
    ''' turns on and five it leaves as the user set them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '一键低配
        For Each ctr In GroupBox1.Controls
            If TypeOf ctr Is CheckBox Then
                Dim name = ctr.name
                ' These five are skipped, so window mode, inverse mouse, mute, listener mode and
                ' CheckBox17 keep their current state.
                If name = "CheckBox1" OrElse name = "CheckBox17" OrElse name = "CheckBox2" OrElse name = "CheckBox3" OrElse name = "CheckBox4" Then
                    Continue For
                End If
                ' Texture filtering (CheckBox5) and CreateShaderFromObj (CheckBox16) are the only
                ' boxes the preset turns on.
                If name = "CheckBox5" OrElse name = "CheckBox16" Then
                    ctr.checked = True
                Else
                    ctr.checked = False
                End If
            End If
        Next
        ' Repeats the same rule for the next group, because each group box holds its own check
        ' boxes in its Controls collection.
        For Each ctr In GroupBox2.Controls
            If TypeOf ctr Is CheckBox Then
                Dim name = ctr.name
                If name = "CheckBox1" OrElse name = "CheckBox17" OrElse name = "CheckBox2" OrElse name = "CheckBox3" OrElse name = "CheckBox4" Then
                    Continue For
                End If
                If name = "CheckBox5" OrElse name = "CheckBox16" Then
                    ctr.checked = True
                Else
                    ctr.checked = False
                End If
            End If
        Next
        For Each ctr In GroupBox3.Controls
            If TypeOf ctr Is CheckBox Then
                Dim name = ctr.name
                If name = "CheckBox1" OrElse name = "CheckBox17" OrElse name = "CheckBox2" OrElse name = "CheckBox3" OrElse name = "CheckBox4" Then
                    Continue For
                End If
                If name = "CheckBox5" OrElse name = "CheckBox16" Then
                    ctr.checked = True
                Else
                    ctr.checked = False
                End If
            End If
        Next
        For Each ctr In GroupBox4.Controls
            If TypeOf ctr Is CheckBox Then
                Dim name = ctr.name
                If name = "CheckBox1" OrElse name = "CheckBox17" OrElse name = "CheckBox2" OrElse name = "CheckBox3" OrElse name = "CheckBox4" Then
                    Continue For
                End If
                If name = "CheckBox5" OrElse name = "CheckBox16" Then
                    ctr.checked = True
                Else
                    ctr.checked = False
                End If
            End If
        Next
        For Each ctr In GroupBox5.Controls
            If TypeOf ctr Is CheckBox Then
                Dim name = ctr.name
                If name = "CheckBox1" OrElse name = "CheckBox17" OrElse name = "CheckBox2" OrElse name = "CheckBox3" OrElse name = "CheckBox4" Then
                    Continue For
                End If
                If name = "CheckBox5" OrElse name = "CheckBox16" Then
                    ctr.checked = True
                Else
                    ctr.checked = False
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each label or link click opens its web address with the shell's default handler.
    ''' </summary>
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        Process.Start("http://microblog.example/linfeng")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://group.example/pinebrook")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://microblog.example/linfeng")
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Process.Start("http://jx3.duowan.com/")
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Process.Start("http://c9.duowan.com")
    End Sub

    ''' <summary>
    ''' Backs up the config file, then writes every control's value back to it in one pass. Nothing
    ''' is checked before writing, so text boxes are saved exactly as typed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The backup is taken before any key is written. Its name is stamped to the second, so a
        ' second save within the same second keeps the backup already taken in that second.
        Dim backup As String = My.Application.Info.DirectoryPath & "\c9.cfg.bak." & Now.ToString("yyyy年MM月dd日HH时mm分ss秒")
        ' Makes no backup when the config file does not exist yet. WritePrivateProfileString then
        ' creates it on the first write.
        If IO.File.Exists(My.Application.Info.DirectoryPath & "\c9.cfg") AndAlso Not IO.File.Exists(backup) Then
            IO.File.Copy(My.Application.Info.DirectoryPath & "\c9.cfg", backup)
        End If
        ' Every value is written with one leading space, so each line is stored as "Key= value".
        WriteINI("CFG", "ShaderVersion", " " & TextBox5.Text, Path)

        WriteINI("CFG", "Width", " " & TextBox1.Text, Path)
        WriteINI("CFG", "Height", " " & TextBox2.Text, Path)
        WriteINI("CFG", "FullScreenWidth", " " & TextBox4.Text, Path)
        WriteINI("CFG", "FullScreenHeight", " " & TextBox3.Text, Path)
        ' Flags are always written explicitly as " 1" or " 0", so a key missing before the save is
        ' present afterwards.
        If CheckBox1.Checked = True Then
            WriteINI("CFG", "Windowmode", " 1", Path)
        Else
            WriteINI("CFG", "Windowmode", " 0", Path)
        End If
        If CheckBox2.Checked = True Then
            WriteINI("CFG", "InverseMouse", " 1", Path)
        Else
            WriteINI("CFG", "InverseMouse", " 0", Path)
        End If
        If CheckBox3.Checked = True Then
            WriteINI("CFG", "MuteVolume", " 1", Path)
        Else
            WriteINI("CFG", "MuteVolume", " 0", Path)
        End If
        If CheckBox4.Checked = True Then
            WriteINI("CFG", "ListenerMode", " 1", Path)
        Else
            WriteINI("CFG", "ListenerMode", " 0", Path)
        End If
        If CheckBox7.Checked = True Then
            WriteINI("CFG", "PixelMotionBlur", " 1", Path)
        Else
            WriteINI("CFG", "PixelMotionBlur", " 0", Path)
        End If
        If CheckBox6.Checked = True Then
            WriteINI("CFG", "AntiAliasing", " 1", Path)
        Else
            WriteINI("CFG", "AntiAliasing", " 0", Path)
        End If
        If CheckBox5.Checked = True Then
            WriteINI("CFG", "TextureFilter", " 1", Path)
        Else
            WriteINI("CFG", "TextureFilter", " 0", Path)
        End If

        If CheckBox8.Checked = True Then
            WriteINI("CFG", "IndirectIllumination", " 1", Path)
        Else
            WriteINI("CFG", "IndirectIllumination", " 0", Path)
        End If
        If CheckBox9.Checked = True Then
            WriteINI("CFG", "LightVolume", " 1", Path)
        Else
            WriteINI("CFG", "LightVolume", " 0", Path)
        End If
        If CheckBox10.Checked = True Then
            WriteINI("CFG", "DepthOfField", " 1", Path)
        Else
            WriteINI("CFG", "DepthOfField", " 0", Path)
        End If
        If CheckBox11.Checked = True Then
            WriteINI("CFG", "AmbientOcclusion", " 1", Path)
        Else
            WriteINI("CFG", "AmbientOcclusion", " 0", Path)
        End If

        If CheckBox14.Checked = True Then
            WriteINI("CFG", "EnableShadow", " 1", Path)
        Else
            WriteINI("CFG", "EnableShadow", " 0", Path)
        End If
        If CheckBox12.Checked = True Then
            WriteINI("CFG", "EnableGrass", " 1", Path)
        Else
            WriteINI("CFG", "EnableGrass", " 0", Path)
        End If
        If CheckBox15.Checked = True Then
            WriteINI("CFG", "FrameSync", " 1", Path)
        Else
            WriteINI("CFG", "FrameSync", " 0", Path)
        End If
        If CheckBox13.Checked = True Then
            WriteINI("CFG", "Softshadow", " 1", Path)
        Else
            WriteINI("CFG", "Softshadow", " 0", Path)
        End If
        If CheckBox16.Checked = True Then
            WriteINI("CFG", "CreateShaderFromObj", " 1", Path)
        Else
            WriteINI("CFG", "CreateShaderFromObj", " 0", Path)
        End If

        ' Turns a 1–99 percentage back into a fraction. A two-digit value gives nine characters,
        ' for example 50 gives " 0.500000". A single digit gives eight, for example 5 gives "
        ' 0.50000", which the next step fixes.
        Dim value As String = " 0." & NumericUpDown1.Value.ToString & "0000"
        If Len(value) <> 9 Then
            ' Puts a zero after " 0.", so " 0.50000" becomes " 0.050000". Reading this back gives
            ' "05", which is 5 again.
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "ScreenGamma", value, Path)
        value = " 0." & NumericUpDown2.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "ScreenBrightness", value, Path)

        value = " 0." & NumericUpDown3.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "ScreenContrast", value, Path)

        value = " 0." & NumericUpDown4.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "ScreenSaturation", value, Path)
        value = " 0." & NumericUpDown8.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "EffectBrightness", value, Path)

        value = " 0." & NumericUpDown10.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "MouseSensitivityX", value, Path)

        value = " 0." & NumericUpDown9.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "MouseSensitivityY", value, Path)

        value = " 0." & NumericUpDown7.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "MasterVolume", value, Path)

        value = " 0." & NumericUpDown12.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "StreamGroupVolume", value, Path)

        value = " 0." & NumericUpDown6.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "2DSoundGroupVolume", value, Path)

        value = " 0." & NumericUpDown5.Value.ToString & "0000"
        If Len(value) <> 9 Then
            value = Strings.Left(value, 3) & "0" & Mid(value, 4)
        End If
        WriteINI("CFG", "3DSoundGroupVolume", value, Path)

        ' The render count is written as a plain integer with no padding, matching the IsNumeric
        ' check used when loading.
        value = " " & NumericUpDown11.Value.ToString
        WriteINI("CFG", "MaxRenderCharacter", value, Path)



        ' Confirms the save and tells the user that the files in the game directory ending in a
        ' timestamp are backups they can restore by hand.
        MsgBox("修改成功！" + vbCrLf + "PS：游戏目录下以时间结尾的文件是备份，出现问题可以手动恢复。")

    End Sub

    ''' <summary>
    ''' Any loaded page whose title does not match the expected one is treated as a failed
    ''' connection.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If WebBrowser1.DocumentTitle <> "林风工具" Then
            If Not WebBrowser1.Document Is DBNull.Value Then
                ' Replaces the page content with a short error line and a link that reloads the
                ' same address as Form1_Load.
                WebBrowser1.Document.Write("<p>连接异常，<a href=""http://tools.example/linfeng/index.html"">点击刷新</a></p>")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every click creates and shows a new modeless Form2, so several copies can be open at once.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim RestoreForm As Form2 = New Form2
        RestoreForm.Show()
    End Sub
End Class
