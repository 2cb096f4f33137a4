''' <summary>
''' Main launcher window that starts and stops one of four radio setups and stores the window layout
''' and configuration in the per-user settings store through GetSetting and SaveSetting. At load it
''' restores its own position, size and button captions, fills the text boxes of Form2 with saved
''' file paths and radio names, restores the VSP_Check flag, and then calls Main. Each start button
''' hands off to Form2.StartenRadioN, and each stop button hands off to Form2.Stop_RadioN. The start
''' and stop handlers enable and disable the buttons so that only one radio can run at a time.
''' Settings for all three forms are written back from the exit menu item, just before Close.
''' </summary>
Public Class Form1
    Dim Index1 As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' GetSetting returns a string, which is converted implicitly to Integer. A value saved
        ' with Str, such as " 100", still converts cleanly. The key names, including "frmh_Width",
        ' must match the ones written in ExitToolStripMenuItem1_Click, or the saved layout is
        ' never found.
        Me.Top = GetSetting("DX4Win_Starter", "Form_Settings", "frm_Top", "100")
        Me.Left = GetSetting("DX4Win_Starter", "Form_Settings", "frm_Left", "200")
        Me.Height = GetSetting("DX4Win_Starter", "Form_Settings", "frm_Height", "400")
        Me.Width = GetSetting("DX4Win_Starter", "Form_Settings", "frmh_Width", "400")
        ' The captions share keys TextBox17 to TextBox20 with Form2's radio name boxes, so a name
        ' saved from either place appears on the buttons. When nothing is stored yet, the buttons
        ' show "ABC", while ConfText_laden gives Form2 different defaults.
        Button1.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox17", "ABC")
        Button2.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox18", "ABC")
        Button3.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox19", "ABC")
        Button4.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox20", "ABC")
        ConfText_laden()

        ' The key contains a leading space, and the same spelling is used when saving. Changing
        ' either spelling separately would lose the stored state. The string is converted to a
        ' number for the comparison, so "1" gives True and any other stored number gives False.
        VSP_Check = GetSetting("DX4Win_Starter", "Form_Settings", " VSP_Check", "0")
        If VSP_Check = 1 Then
            EnableVirtualSerialPortToolStripMenuItem.Checked = True
        Else
            EnableVirtualSerialPortToolStripMenuItem.Checked = False
        End If
        ' Main runs after the settings are restored. The same routine runs again from the
        ' CreateDirectories menu item.
        Main()

    End Sub
    ''' <summary>
    ''' Writes the settings for Form2, Form3 and this form, and then closes. Accessing Form2 and
    ''' Form3 through their default instances gives values even if those forms were never shown,
    ''' because ConfText_laden already filled Form2 at load.
    ''' </summary>
    Public Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click

        'Konfigurationsdattei speichern 
        SaveSetting("DX4Win_Starter", "Form2_Settings", "frm_Left", Str(Form2.Left))
        SaveSetting("DX4Win_Starter", "Form2_Settings", "frm_Top", Str(Form2.Top))
        SaveSetting("DX4Win_Starter", "Form2_Settings", "frm_Height", Str(Form2.Height))
        SaveSetting("DX4Win_Starter", "Form2_Settings", "frmh_Width", Str(Form2.Width))

        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox1", Form2.TextBox1.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox2", Form2.TextBox2.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox3", Form2.TextBox3.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox4", Form2.TextBox4.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox5", Form2.TextBox5.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox6", Form2.TextBox6.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox7", Form2.TextBox7.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox8", Form2.TextBox8.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox9", Form2.TextBox9.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox10", Form2.TextBox10.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox11", Form2.TextBox11.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox12", Form2.TextBox12.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox13", Form2.TextBox13.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox14", Form2.TextBox14.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox15", Form2.TextBox15.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox16", Form2.TextBox16.Text)

        'Radio Namen 

        Form2.TextBox17.Text = Button1.Text
        Form2.TextBox18.Text = Button2.Text
        Form2.TextBox19.Text = Button3.Text
        Form2.TextBox20.Text = Button4.Text

        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox17", Form2.TextBox17.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox18", Form2.TextBox18.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox19", Form2.TextBox19.Text)
        SaveSetting("DX4Win_Starter", "Form2_Settings", "TextBox20", Form2.TextBox20.Text)

        'startparameter speichern 
        SaveSetting("DX4Win_Starter", "Form3_Settings", "frm_Left", Str(Form3.Left))
        SaveSetting("DX4Win_Starter", "Form3_Settings", "frm_Top", Str(Form3.Top))
        SaveSetting("DX4Win_Starter", "Form3_Settings", "frm_Height", Str(Form3.Height))
        SaveSetting("DX4Win_Starter", "Form3_Settings", "frmh_Width", Str(Form3.Width))
        SaveSetting("DX4Win_Starter", "Form3_Settings", "TextBox4", Form3.TextBox4.Text)

        SaveSetting("DX4Win_Starter", "Form_Settings", "frm_Left", Str(Me.Left))
        SaveSetting("DX4Win_Starter", "Form_Settings", "frm_Top", Str(Me.Top))
        SaveSetting("DX4Win_Starter", "Form_Settings", "frm_Height", Str(Me.Height))
        SaveSetting("DX4Win_Starter", "Form_Settings", "frmh_Width", Str(Me.Width))
        SaveSetting("DX4Win_Starter", "Form_Settings", "frmh_Width", Str(Me.Width))
        'Virtual_Serialport_State
        SaveSetting("DX4Win_Starter", "Form_Settings", " VSP_Check", Str(VSP_Check))
        Close()
    End Sub
    ''' <summary>
    ''' Fills Form2's sixteen path boxes, four per radio, and its four name boxes from the settings,
    ''' with built-in defaults for first use. The keys here must stay identical to those saved on
    ''' exit.
    ''' </summary>
    Private Sub ConfText_laden()

        Form2.TextBox1.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox1", "C:\dx4w903\config.txt")
        Form2.TextBox2.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox2", "c:\dx4w903\K8055_Starter\Radio1\config.txt")
        Form2.TextBox3.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox3", "C:\dx4w903\save\config.dat")
        Form2.TextBox4.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox4", "c:\dx4w903\K8055_Starter\Radio1\config.datC")
        Form2.TextBox5.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox5", "C:\dx4w903\config.txt")
        Form2.TextBox6.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox6", "c:\dx4w903\K8055_Starter\Radio2\config.txt")
        Form2.TextBox7.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox7", "C:\dx4w903\save\config.dat")
        Form2.TextBox8.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox8", "c:\dx4w903\K8055_Starter\Radio2\config.dat")
        Form2.TextBox9.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox9", "C:\dx4w903\config.txt")
        Form2.TextBox10.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox10", "c:\dx4w903\K8055_Starter\Radio3\config.txt")
        Form2.TextBox11.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox11", "C:\dx4w903\save\config.dat")
        Form2.TextBox12.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox12", "c:\dx4w903\K8055_Starter\Radio3\config.dat")
        Form2.TextBox13.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox13", "C:\dx4w903\config.txt")
        Form2.TextBox14.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox14", "c:\dx4w903\K8055_Starter\Radio4\config.txt")
        Form2.TextBox15.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox15", "C:\dx4w903\save\config.dat")
        Form2.TextBox16.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox16", "c:\dx4w903\K8055_Starter\Radio4\config.dat")
        Form2.TextBox17.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox17", "IC-7800")
        Form2.TextBox18.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox18", "IC-775")
        Form2.TextBox19.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox19", "IC_7100")
        Form2.TextBox20.Text = GetSetting("DX4Win_Starter", "Form2_Settings", "TextBox20", "FT-991A")


    End Sub

    ''' <summary>
    ''' Starts radio 1 and locks the UI into a single-radio state. All start buttons are disabled,
    ''' the active one turns light green, and only its matching stop button (Button5) is enabled and
    ''' shown in pink. Button2, Button3 and Button4 follow the same pattern, with Button10, Button11
    ''' and Button12 as their stop buttons.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Enabled = False
        Button1.BackColor = Color.LightGreen
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False

        Button5.Enabled = True
        Button5.BackColor = Color.Pink

        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        ' The start call comes last, so the buttons are already locked before the radio begins
        ' starting, and a second start cannot be clicked meanwhile.
        Form2.StartenRadio1()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        Button1.Enabled = False

        Button2.Enabled = False
        Button2.BackColor = Color.LightGreen
        Button3.Enabled = False
        Button4.Enabled = False

        Button5.Enabled = False


        Button10.Enabled = True
        Button10.BackColor = Color.Pink

        Button11.Enabled = False
        Button12.Enabled = False
        Form2.StartenRadio2()


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button3.BackColor = Color.LightGreen
        Button4.Enabled = False

        Button5.Enabled = False


        Button10.Enabled = False
        Button11.Enabled = True
        Button11.BackColor = Color.Pink
        Button12.Enabled = False
        Form2.StartenRadio3()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button4.BackColor = Color.LightGreen

        Button5.Enabled = False

        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = True
        Button12.BackColor = Color.Pink

        Form2.StartenRadio4()
    End Sub


    Private Sub ConfigFilesToolStripMenuItem_Click(sender As Object, e As EventArgs)

        Form2.Visible = True
    End Sub

    Private Sub BefehleToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Stops radio 1 and returns to the idle state: all four start buttons are enabled again, and
    ''' all four stop buttons are disabled. Only the colours of Button1 and Button5 are reset to
    ''' Gainsboro, because only those two were coloured when radio 1 started.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Button1.Enabled = True
        Button1.BackColor = Color.Gainsboro

        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = False
        Button5.BackColor = Color.Gainsboro

        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Form2.Stop_Radio1()
    End Sub

    ''' <summary>
    ''' Same reset as Button5_Click for radio 2, resetting the colours of Button2 and Button10.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Button1.Enabled = True

        Button2.Enabled = True
        Button2.BackColor = Color.Gainsboro
        Button3.Enabled = True
        Button4.Enabled = True

        Button5.Enabled = False

        Button10.Enabled = False
        Button10.BackColor = Color.Gainsboro

        Button11.Enabled = False
        Button12.Enabled = False

        Form2.Stop_Radio2()
    End Sub

    ''' <summary>
    ''' Same reset for radio 3, resetting the colours of Button3 and Button11.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Button1.Enabled = True
        Button2.Enabled = True


        Button3.Enabled = True
        Button3.BackColor = Color.Gainsboro
        Button4.Enabled = True

        Button5.Enabled = False

        Button10.Enabled = False

        Button11.Enabled = False
        Button11.BackColor = Color.Gainsboro
        Button12.Enabled = False
        Form2.Stop_Radio3()

    End Sub

    ''' <summary>
    ''' Same reset for radio 4, resetting the colours of Button4 and Button12.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True


        Button4.Enabled = True
        Button4.BackColor = Color.Gainsboro

        Button5.Enabled = False

        Button10.Enabled = False
        Button11.Enabled = False

        Button12.Enabled = False
        Button12.BackColor = Color.Gainsboro
        Form2.Stop_Radio4()

    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Centres the group box horizontally, with 10 taken off the form width before halving. For
        ' example, a form width of 400 and a box width of 200 give (400 - 200 - 10) / 2 = 95.
        GroupBox4.Left = (Me.Width - GroupBox4.Width - 10) / 2 'GroupBox4
    End Sub

    ''' <summary>
    ''' Runs Main again on demand, the same routine that ran at the end of Form1_Load.
    ''' </summary>
    Private Sub CreateDirectoriesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateDirectoriesToolStripMenuItem.Click
        Main()
    End Sub

    Private Sub RadioDefinitionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioDefinitionToolStripMenuItem.Click
        Form2.Visible = True ' Form für den Radios anzeigen
    End Sub

    Private Sub ConfigFilesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ConfigFilesToolStripMenuItem1.Click
        Form2.Visible = True ' Form für den Radios anzeigen
    End Sub

    ''' <summary>
    ''' Shows Form3, whose position, size and TextBox4 are saved on exit.
    ''' </summary>
    Private Sub BefehleToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BefehleToolStripMenuItem1.Click
        Form3.Visible = True

    End Sub

    Private Sub VirtualSerialPortInstalationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VirtualSerialPortInstalationToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.eterlogic.com/Products.VSPE.html")
    End Sub

    Private Sub VirtualSerialPortDownloadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VirtualSerialPortDownloadToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.eterlogic.com/downloads/SetupVSPE_32.zip")
    End Sub

    ''' <summary>
    ''' Copies the menu item's current check state into VSP_Check. The value is persisted only when
    ''' the exit menu item runs.
    ''' </summary>
    Private Sub EnableVirtualSerialPortToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableVirtualSerialPortToolStripMenuItem.Click
        If EnableVirtualSerialPortToolStripMenuItem.Checked = True Then
            VSP_Check = 1
        Else
            VSP_Check = 0
        End If
    End Sub

    Private Sub HielpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HielpToolStripMenuItem.Click

        ' The relative file name is resolved against the current working directory and opened with
        ' the program that Windows has associated with PDF files.
        System.Diagnostics.Process.Start("DX4Win Starter_Description.pdf")


    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Visible = True
    End Sub

End Class
