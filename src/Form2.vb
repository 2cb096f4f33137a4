Public Class Form2

    ''' <summary>
    ''' Restores the window geometry that Form1's exit handler saves under "Form2_Settings".
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = GetSetting("DX4Win_Starter", "Form2_Settings", "frm_Top", "100")
        Me.Left = GetSetting("DX4Win_Starter", "Form2_Settings", "frm_Left", "200")
        Me.Height = GetSetting("DX4Win_Starter", "Form2_Settings", "frm_Height", "400")
        Me.Width = GetSetting("DX4Win_Starter", "Form2_Settings", "frmh_Width", "400")
    End Sub

    ''' <summary>
    ''' Closing by the user only hides the form: Form1's exit handler reads the boxes through
    ''' this instance, and a closed form would come back empty.
    ''' </summary>
    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The radio names are the captions of Form1's radio buttons, from which the exit handler
    ''' saves them.
    ''' </summary>
    Private Sub RadioName_TextChanged(sender As Object, e As EventArgs) Handles TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox20.TextChanged
        Form1.Button1.Text = TextBox17.Text
        Form1.Button2.Text = TextBox18.Text
        Form1.Button3.Text = TextBox19.Text
        Form1.Button4.Text = TextBox20.Text
    End Sub

    Public Sub StartenRadio1()
        Starten(1, TextBox1, TextBox2, TextBox3, TextBox4, TextBox17)
    End Sub

    Public Sub StartenRadio2()
        Starten(2, TextBox5, TextBox6, TextBox7, TextBox8, TextBox18)
    End Sub

    Public Sub StartenRadio3()
        Starten(3, TextBox9, TextBox10, TextBox11, TextBox12, TextBox19)
    End Sub

    Public Sub StartenRadio4()
        Starten(4, TextBox13, TextBox14, TextBox15, TextBox16, TextBox20)
    End Sub

    Public Sub Stop_Radio1()
        Stoppen(TextBox1, TextBox2, TextBox3, TextBox4)
    End Sub

    Public Sub Stop_Radio2()
        Stoppen(TextBox5, TextBox6, TextBox7, TextBox8)
    End Sub

    Public Sub Stop_Radio3()
        Stoppen(TextBox9, TextBox10, TextBox11, TextBox12)
    End Sub

    Public Sub Stop_Radio4()
        Stoppen(TextBox13, TextBox14, TextBox15, TextBox16)
    End Sub

    ''' <summary>
    ''' Puts the radio's own copies in the logger's live places, opens the radio's VSPE setup
    ''' when the virtual serial port is enabled, and starts the logger.
    ''' </summary>
    Private Sub Starten(radio As Integer, liveTxt As TextBox, radioTxt As TextBox, liveDat As TextBox, radioDat As TextBox, radioName As TextBox)
        Kopieren(radioTxt.Text, liveTxt.Text)
        Kopieren(radioDat.Text, liveDat.Text)
        If VSP_Check = 1 Then
            System.Diagnostics.Process.Start("c:\dx4w903\K8055_Starter\Radio" & radio & "\" & radioName.Text & ".vspe")
        End If
        Shell("C:\dx4w903\dx4win.exe", AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' Ends the logger, and the serial port emulator when it is enabled, then copies the live
    ''' files back over the radio's own copies.
    ''' </summary>
    Private Sub Stoppen(liveTxt As TextBox, radioTxt As TextBox, liveDat As TextBox, radioDat As TextBox)
        For Each proc As Process In Diagnostics.Process.GetProcessesByName("dx4win")
            proc.Kill()
            proc.WaitForExit()
        Next proc
        If VSP_Check = 1 Then
            For Each proc As Process In Diagnostics.Process.GetProcessesByName("VSPEmulator")
                proc.Kill()
            Next proc
        End If
        Kopieren(liveTxt.Text, radioTxt.Text)
        Kopieren(liveDat.Text, radioDat.Text)
    End Sub

    ' Overwrites an existing target, and leaves it as it is when the copy fails or both are one file.
    Private Sub Kopieren(quelle As String, ziel As String)
        If IO.Path.GetFullPath(quelle) <> IO.Path.GetFullPath(ziel) Then IO.File.Copy(quelle, ziel, True)
    End Sub

End Class
