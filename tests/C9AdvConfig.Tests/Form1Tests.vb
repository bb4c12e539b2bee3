''' <summary>
''' Drives Form1 through its controls against a c9.cfg written by Prepare, then checks what the
''' controls show and what the file holds afterwards. Each test rewrites c9.cfg and deletes earlier
''' backups first, so no test sees another's files. The checks tie CheckBox1 to Windowmode,
''' CheckBox2 to InverseMouse, NumericUpDown1 and NumericUpDown2 to ScreenGamma and ScreenBrightness
''' as hundredths, and NumericUpDown11 to MaxRenderCharacter.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub LoadShowsTheFileValuesAndDefaultsForMissingOrOddOnes()
        ' No second size line is given, so TextBox2 should fall back to 768, and two values carry
        ' the leading space that saving writes.
        Prepare("Width=1280", "Windowmode=0", "InverseMouse= 1", "ScreenGamma= 0.750000", "ScreenBrightness=0.050000", "ScreenContrast=0.5")
        Using form = OpenForm1()
            Assert.Equal("1280", Find(Of TextBox)(form, "TextBox1").Text)
            Assert.Equal("768", Find(Of TextBox)(form, "TextBox2").Text)
            Assert.False(Find(Of CheckBox)(form, "CheckBox1").Checked)
            Assert.True(Find(Of CheckBox)(form, "CheckBox2").Checked)
            ' Fractions load as hundredths: 0.750000 gives 75, 0.050000 gives 5 and 0.5 gives 50;
            ' NumericUpDown4 and NumericUpDown11 have no line in the file and are expected at 50
            ' and 20.
            Assert.Equal(75D, Find(Of NumericUpDown)(form, "NumericUpDown1").Value)
            Assert.Equal(5D, Find(Of NumericUpDown)(form, "NumericUpDown2").Value)
            Assert.Equal(50D, Find(Of NumericUpDown)(form, "NumericUpDown3").Value)
            Assert.Equal(50D, Find(Of NumericUpDown)(form, "NumericUpDown4").Value)
            Assert.Equal(20D, Find(Of NumericUpDown)(form, "NumericUpDown11").Value)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheControlsAfterABackupAndTheyLoadBack()
        Prepare("Width=1280", "Windowmode=1", "InverseMouse=0")
        Dim old = File.ReadAllText(ConfigFile)
        Using form = OpenForm1()
            Find(Of TextBox)(form, "TextBox1").Text = "1600"
            Find(Of CheckBox)(form, "CheckBox1").Checked = False
            Find(Of CheckBox)(form, "CheckBox2").Checked = True
            Find(Of NumericUpDown)(form, "NumericUpDown1").Value = 5
            Find(Of NumericUpDown)(form, "NumericUpDown2").Value = 75
            Find(Of NumericUpDown)(form, "NumericUpDown11").Value = 42
            ' Saving is expected to show exactly one message box, which ClickThroughMessages
            ' closes so the click can return.
            Assert.Equal(1, ClickThroughMessages(Find(Of Button)(form, "Button1")))
        End Using

        Dim lines = File.ReadAllLines(ConfigFile)
        ' Saved lines take the form key, equals sign, space, value, with fractions at six
        ' decimals: spinner 5 becomes ScreenGamma= 0.050000.
        Assert.Contains("Width= 1600", lines)
        Assert.Contains("Windowmode= 0", lines)
        Assert.Contains("InverseMouse= 1", lines)
        Assert.Contains("ScreenGamma= 0.050000", lines)
        Assert.Contains("ScreenBrightness= 0.750000", lines)
        Assert.Contains("MaxRenderCharacter= 42", lines)
        ' Prepare removed earlier backups, so exactly one should exist, stamped to the second and
        ' holding the file as it was before the save.
        Dim backup = Directory.GetFiles(Folder, "c9.cfg.bak.*").Single()
        Assert.Matches("c9\.cfg\.bak\.\d{4}年\d\d月\d\d日\d\d时\d\d分\d\d秒$", backup)
        Assert.Equal(old, File.ReadAllText(backup))

        Using form = OpenForm1()
            Assert.Equal("1600", Find(Of TextBox)(form, "TextBox1").Text)
            Assert.False(Find(Of CheckBox)(form, "CheckBox1").Checked)
            Assert.True(Find(Of CheckBox)(form, "CheckBox2").Checked)
            Assert.Equal(5D, Find(Of NumericUpDown)(form, "NumericUpDown1").Value)
            Assert.Equal(75D, Find(Of NumericUpDown)(form, "NumericUpDown2").Value)
            Assert.Equal(42D, Find(Of NumericUpDown)(form, "NumericUpDown11").Value)
        End Using
    End Sub

    <Fact>
    Public Sub LowestPresetClearsGraphicsAndKeepsWindowMouseAndSound()
        ' All fourteen flags start at 1, so every checkbox is checked and the preset's effect on
        ' each shows.
        Dim flags = {"Windowmode", "InverseMouse", "MuteVolume", "ListenerMode", "PixelMotionBlur", "AntiAliasing",
                     "IndirectIllumination", "LightVolume", "DepthOfField", "AmbientOcclusion", "EnableShadow",
                     "EnableGrass", "FrameSync", "Softshadow"}
        Prepare(flags.Select(Function(flag) flag & "=1").ToArray())
        Dim old = File.ReadAllText(ConfigFile)
        Using form = OpenForm1()
            Find(Of Button)(form, "Button2").PerformClick()
            ' CheckBox1 to CheckBox5 and CheckBox16 are expected to survive the preset, and
            ' CheckBox6 to CheckBox15 to be cleared.
            For Each kept In {"CheckBox1", "CheckBox2", "CheckBox3", "CheckBox4", "CheckBox5", "CheckBox16"}
                Assert.True(Find(Of CheckBox)(form, kept).Checked, kept)
            Next
            For Each cleared In {6, 7, 8, 9, 10, 11, 12, 13, 14, 15}
                Assert.False(Find(Of CheckBox)(form, "CheckBox" & cleared).Checked, "CheckBox" & cleared)
            Next
        End Using
        ' The preset only changes controls, so without a save c9.cfg stays exactly as written.
        Assert.Equal(old, File.ReadAllText(ConfigFile))
    End Sub

    <Fact>
    Public Sub SpinnersStayWithinOneTo99()
        Prepare()
        Using form = OpenForm1()
            For Each name In {"NumericUpDown1", "NumericUpDown11"}
                Dim spinner = Find(Of NumericUpDown)(form, name)
                spinner.Value = 0
                Assert.Equal(1D, spinner.Value)
                spinner.Value = 100
                Assert.Equal(99D, spinner.Value)
            Next
        End Using
    End Sub
End Class
