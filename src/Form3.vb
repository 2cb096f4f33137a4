''' <summary>
''' Provides buttons that copy files into C:\Temp_3, start a program and a document, and kill
''' running processes by name. On load it restores the window's position, size and the TextBox4 text
''' from the per-user settings that GetSetting reads, using the given defaults when nothing is
''' saved. Button2 records the id that Shell returns in the Processid property. Each handler works
''' on its own, so no call order is needed, but every copy fails with an exception if its source
''' file or target folder is missing.
''' </summary>
Public Class Form3
    Public Property Processid As Integer
    Dim ID As Integer
    Dim MyProcess() As System.Diagnostics.Process

    Public Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each saved value comes back as a string and is converted to Integer on assignment.
        Me.Top = GetSetting("DX4Win_Starter", "Form3_Settings", "frm_Top", "100")
        Me.Left = GetSetting("DX4Win_Starter", "Form3_Settings", "frm_Left", "200")
        Me.Height = GetSetting("DX4Win_Starter", "Form3_Settings", "frm_Height", "400")
        Me.Width = GetSetting("DX4Win_Starter", "Form3_Settings", "frmh_Width", "400")
        TextBox4.Text = GetSetting("DX4Win_Starter", "Form3_Settings", "TextBox4", "ABC")


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim quelle As String
        Dim ziel As String
        ' Relative paths in either box resolve against the current working directory.
        quelle = TextBox2.Text
        ziel = TextBox3.Text
        ' Overwrites an existing target, and leaves it as it is when the copy fails or both are one file.
        If IO.Path.GetFullPath(quelle) <> IO.Path.GetFullPath(ziel) Then IO.File.Copy(quelle, ziel, True)

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Test111()


    End Sub

    Private Sub Test111()

        IO.File.Copy("C:\dx4w903\db_log\RENVOLIN.DXL", "C:\Temp_3\RENVOLIN.DXL", True)

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Shell starts the program minimized with focus and returns its process id.
        Processid = Shell("C:\dx4w903\dx4win.exe", AppWinStyle.MinimizedFocus)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A non-executable file opens in whatever program the system associates with its
        ' extension.
        System.Diagnostics.Process.Start("c:\Temp_3\IC-7800_Alpha.vspe")


    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The name is given without ".exe"; with no match the array is empty and the loop does
        ' nothing.
        Dim StartupApps = Diagnostics.Process.GetProcessesByName("VSPEmulator")
        Dim proc As Process
        For Each proc In StartupApps
            ' Kill ends each process at once, giving it no chance to save its data.
            proc.Kill()
        Next proc
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim StartupApps = Diagnostics.Process.GetProcessesByName("dx4win")
        Dim proc As Process
        For Each proc In StartupApps
            proc.Kill()
        Next proc

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' True overwrites any earlier copy in the target folder.
        IO.File.Copy("C:\dx4w903\save\config.dat", "C:\Temp_3\config.dat", True)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        IO.File.Copy("c:\Users\Admin\AppData\Local\Apps\2.0\44CCL9MZ.MG7\T7HYXVN8.836\alph..tion_8a2c47995e506fb6_0002.0000_1cc920a628ca5f52\Alpha_87a_Comm.ini", "C:\Temp_3\Alpha_87a_Comm.ini", True)
    End Sub


End Class
