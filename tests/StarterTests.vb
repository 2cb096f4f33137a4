''' <summary>
''' Drives the program through its own default form instances, in a scratch folder that holds the
''' logger and VSPE stand-ins (tests/run.sh), with a scratch HOME for the saved settings.
''' </summary>
Public Class StarterTests
    Implements IDisposable

    Private Const Radio1Txt As String = "c:\dx4w903\K8055_Starter\Radio1\config.txt"
    Private Const Radio1Dat As String = "c:\dx4w903\K8055_Starter\Radio1\config.datC"
    Private Const LiveTxt As String = "C:\dx4w903\config.txt"
    Private Const LiveDat As String = "C:\dx4w903\save\config.dat"

    ''' <summary>
    ''' Each test works on the same default form instances that the program itself reaches through
    ''' My.Forms, the ones Form2 uses when it writes Form1's captions. Setting an entry to Nothing
    ''' makes the next access build a fresh form.
    ''' </summary>
    Private ReadOnly Property Forms As DX4Win_Starter.My.MyProject.MyForms
        Get
            Return DX4Win_Starter.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' xUnit runs this constructor before each test. Relative names such as source.txt and
    ''' VSPEmulator.exe then resolve in the HOME folder.
    ''' </summary>
    Public Sub New()
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("HOME"))
        Try
            ' Deleting the whole application entry gives every test an empty set of saved
            ' settings. The ArgumentException thrown when nothing was saved yet is swallowed.
            DeleteSetting("DX4Win_Starter")
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>
    ''' This runs after each test and drops all four forms, so no boxes or captions carry over. It
    ''' also ends any logger or emulator left running, and WaitForExit makes the next test's Running
    ''' count start at zero.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
        Forms.AboutBox1 = Nothing
        For Each name In {"dx4win", "VSPEmulator"}
            For Each proc In Process.GetProcessesByName(name)
                proc.Kill()
                proc.WaitForExit()
            Next
        Next
    End Sub

    Private Shared Function Running(name As String) As Integer
        Return Process.GetProcessesByName(name).Length
    End Function

    <Fact>
    Public Sub Start_RestoresSavedStateAndCreatesFolders()
        ' Numbers are stored with a leading space, the same form that exit writes (see " 321"
        ' below). The VSP_Check key also carries that leading space in its name.
        SaveSetting("DX4Win_Starter", "Form_Settings", "frm_Top", " 150")
        SaveSetting("DX4Win_Starter", "Form_Settings", "frm_Left", " 250")
        SaveSetting("DX4Win_Starter", "Form_Settings", "frm_Height", " 300")
        SaveSetting("DX4Win_Starter", "Form_Settings", "frmh_Width", " 500")
        SaveSetting("DX4Win_Starter", "Form_Settings", " VSP_Check", " 1")
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox17", "IC-9700")
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox2", "radio1.txt")
        ' Radio4 is removed first so that the final assertion proves Show created the folder
        ' again.
        If Directory.Exists("c:\dx4w903\K8055_Starter\Radio4") Then Directory.Delete("c:\dx4w903\K8055_Starter\Radio4", True)

        Forms.Form1.Show()

        Assert.Equal({150, 250, 300, 500}, {Forms.Form1.Top, Forms.Form1.Left, Forms.Form1.Height, Forms.Form1.Width})
        Assert.True(Forms.Form1.EnableVirtualSerialPortToolStripMenuItem.Checked)
        ' Button1's caption comes from the saved TextBox17 through Form2's RadioName_TextChanged
        ' handler.
        Assert.Equal("IC-9700", Forms.Form1.Button1.Text)
        Assert.Equal("radio1.txt", Forms.Form2.TextBox2.Text)
        Assert.True(Directory.Exists("c:\dx4w903\K8055_Starter\Radio4"))
    End Sub

    <Fact>
    Public Sub Start_WithNothingSaved_ShowsTheDefaults()
        ' Nothing is saved here because the constructor deleted every setting.
        Forms.Form1.Show()

        Assert.False(Forms.Form1.EnableVirtualSerialPortToolStripMenuItem.Checked)
        Assert.Equal(Radio1Dat, Forms.Form2.TextBox4.Text)
        Assert.Equal("FT-991A", Forms.Form2.TextBox20.Text)
        Assert.Equal({"IC-7800", "IC-775", "IC_7100", "FT-991A"}, {Forms.Form1.Button1.Text, Forms.Form1.Button2.Text, Forms.Form1.Button3.Text, Forms.Form1.Button4.Text})
    End Sub

    <Fact>
    Public Sub Exit_SavesGeometryPathsAndNames()
        Forms.Form1.Show()
        ' Left is changed after Show, so exit must save the current geometry rather than the
        ' loaded one.
        Forms.Form1.Left = 321
        Forms.Form2.TextBox6.Text = "radio2.txt"

        Forms.Form1.ExitToolStripMenuItem1.PerformClick()

        Assert.Equal(" 321", GetSetting("DX4Win_Starter", "Form_Settings", "frm_Left"))
        Assert.Equal("radio2.txt", GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox6"))
        ' TextBox18 is never typed into here, yet its default name is still saved.
        Assert.Equal("IC-775", GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox18"))
    End Sub

    <Fact>
    Public Sub CreateDirectories_KeepsFoldersThatExist()
        Forms.Form1.Show()
        ' Radio1 already exists because Show creates the radio folders.
        Dim marker = Path.Combine("c:\dx4w903\K8055_Starter\Radio1", "marker")
        File.WriteAllText(marker, "kept")

        Forms.Form1.CreateDirectoriesToolStripMenuItem.PerformClick()

        Assert.Equal("kept", File.ReadAllText(marker))
    End Sub

    <Fact>
    Public Sub EnableVirtualSerialPort_FlipsTheSettingThatExitSaves()
        Forms.Form1.Show()

        Forms.Form1.EnableVirtualSerialPortToolStripMenuItem.PerformClick()
        ' VSP_Check is a module-level value that Form2's Starten and Stoppen read as well.
        Assert.Equal(1, DX4Win_Starter.VSP_Check)
        Forms.Form1.ExitToolStripMenuItem1.PerformClick()

        Assert.Equal(" 1", GetSetting("DX4Win_Starter", "Form_Settings", " VSP_Check"))
    End Sub

    <Fact>
    Public Sub Resize_CentresTheRadioButtons()
        Forms.Form1.Show()

        Forms.Form1.Width = 500

        ' The expected value uses the same CInt expression, for example a GroupBox4 width of 200
        ' gives (500 - 200 - 10) / 2 = 145.
        Assert.Equal(CInt((500 - Forms.Form1.GroupBox4.Width - 10) / 2), Forms.Form1.GroupBox4.Left)
    End Sub

    <Fact>
    Public Sub About_ShowsTheAssemblyTitle()
        ' This is the value My.Application.Info.Title returns to AboutBox1_Load.
        Dim title = GetType(DX4Win_Starter.Form1).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyTitleAttribute), False)(0).Title
        Forms.Form1.Show()

        Forms.Form1.AboutToolStripMenuItem.PerformClick()

        Assert.True(Forms.AboutBox1.Visible)
        Assert.Equal(title, Forms.AboutBox1.LabelTitle.Text)
    End Sub

    <Fact>
    Public Sub Befehle_OpensTheBenchWhoseCopyOverwritesTheTarget()
        File.WriteAllText("source.txt", "new")
        File.WriteAllText("target.txt", "old")
        File.WriteAllText("c:\Users\Admin\AppData\Local\Apps\2.0\44CCL9MZ.MG7\T7HYXVN8.836\alph..tion_8a2c47995e506fb6_0002.0000_1cc920a628ca5f52\Alpha_87a_Comm.ini", "ini")
        Forms.Form1.Show()

        Forms.Form1.BefehleToolStripMenuItem1.PerformClick()
        Forms.Form3.TextBox2.Text = "source.txt"
        Forms.Form3.TextBox3.Text = "target.txt"
        Forms.Form3.Button1.PerformClick()
        Forms.Form3.Button6.PerformClick()
        Forms.Form3.Button6.PerformClick()

        Assert.True(Forms.Form3.Visible)
        Assert.Equal("new", File.ReadAllText("target.txt"))
        Forms.Form3.TextBox2.Text = "missing.txt"
        ' A missing source raises FileNotFoundException out of the click. Copying target.txt onto
        ' itself must then leave its content "new".
        Assert.Throws(Of FileNotFoundException)(Sub() Forms.Form3.Button1.PerformClick())
        Forms.Form3.TextBox2.Text = "target.txt"
        Forms.Form3.Button1.PerformClick()
        Assert.Equal("new", File.ReadAllText("target.txt"))
    End Sub

    ''' <summary>
    ''' Both radio 1 copies must exist before the click, since starting copies them live and a
    ''' missing source throws.
    ''' </summary>
    Private Sub StartRadio1()
        Forms.Form1.Show()
        File.WriteAllText(Radio1Txt, "radio 1 txt")
        File.WriteAllText(Radio1Dat, "radio 1 dat")
        Forms.Form1.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub Radio1_PutsItsCopiesLiveAndStartsTheLogger()
        StartRadio1()

        Assert.Equal("radio 1 txt", File.ReadAllText(LiveTxt))
        Assert.Equal("radio 1 dat", File.ReadAllText(LiveDat))
        Assert.Equal(1, Running("dx4win"))
        ' While radio 1 runs, only its own stop button is enabled.
        Assert.Equal({True, False, False, False}, {Forms.Form1.Button5.Enabled, Forms.Form1.Button10.Enabled, Forms.Form1.Button11.Enabled, Forms.Form1.Button12.Enabled})
    End Sub

    <Fact>
    Public Sub Stop1_EndsTheLoggerAndCopiesTheLiveFilesBack()
        StartRadio1()
        ' This stands for the logger changing the live file, which stopping must carry back to the
        ' radio copy.
        File.WriteAllText(LiveTxt, "changed in the logger")
        ' Pointing radio 1's dat copy at the live dat makes Kopieren see one file and skip it, so
        ' LiveDat keeps "radio 1 dat".
        Forms.Form2.TextBox4.Text = LiveDat

        Forms.Form1.Button5.PerformClick()

        Assert.Equal(0, Running("dx4win"))
        Assert.Equal("changed in the logger", File.ReadAllText(Radio1Txt))
        Assert.Equal("radio 1 dat", File.ReadAllText(LiveDat))
        Assert.True(Forms.Form1.Button1.Enabled)
        File.Delete(Radio1Txt)
        ' With the radio copy gone, the first copy throws before anything is written, so the live
        ' txt stays unchanged.
        Assert.Throws(Of FileNotFoundException)(Sub() Forms.Form1.Button1.PerformClick())
        Assert.Equal("changed in the logger", File.ReadAllText(LiveTxt))
    End Sub

    <Fact>
    Public Sub Stop2_WithVirtualSerialPort_AlsoEndsVspeAndFillsRadio2()
        Forms.Form1.Show()
        File.WriteAllText(LiveTxt, "live txt")
        File.WriteAllText(LiveDat, "live dat")
        ' Enabling the virtual serial port makes Stoppen end VSPEmulator too. The emulator is
        ' started from the current folder, and the pause lets it show in the process list.
        Forms.Form1.EnableVirtualSerialPortToolStripMenuItem.PerformClick()
        Dim vspe = Process.Start(Path.GetFullPath("VSPEmulator.exe"))
        Threading.Thread.Sleep(500)

        Forms.Form1.Button10.PerformClick()

        ' WaitForExit returns True only if the stop click ended the emulator within five seconds.
        Assert.True(vspe.WaitForExit(5000))
        ' Radio 2's default dat copy receives the live dat.
        Assert.Equal("live dat", File.ReadAllText("c:\dx4w903\K8055_Starter\Radio2\config.dat"))
    End Sub

    <Fact>
    Public Sub RadioName_TypedInForm2_BecomesTheCaptionThatExitSaves()
        Forms.Form1.Show()
        Forms.Form1.RadioDefinitionToolStripMenuItem.PerformClick()

        ' The TextChanged handler copies all four names into Form1's captions, and exit saves them
        ' from there.
        Forms.Form2.TextBox19.Text = "IC-705"
        Assert.Equal("IC-705", Forms.Form1.Button3.Text)
        Forms.Form1.ExitToolStripMenuItem1.PerformClick()

        Assert.Equal("IC-705", GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox19"))
    End Sub

    <Fact>
    Public Sub ClosingForm2_KeepsItsBoxesForExit()
        Forms.Form1.Show()
        Forms.Form1.ConfigFilesToolStripMenuItem1.PerformClick()
        Forms.Form2.TextBox14.Text = "radio4.txt"

        ' Close in code counts as UserClosing, so Form2 only hides and its boxes survive until
        ' exit saves them.
        Forms.Form2.Close()
        Forms.Form1.ExitToolStripMenuItem1.PerformClick()

        Assert.False(Forms.Form2.Visible)
        Assert.Equal("radio4.txt", GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox14"))
    End Sub

End Class
