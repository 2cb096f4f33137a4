<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HielpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateDirectoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioDefinitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigFilesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BefehleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VirtualSerialPortInstalationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VirtualSerialPortDownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableVirtualSerialPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Location = New System.Drawing.Point(65, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 148)
        Me.GroupBox4.TabIndex = 44
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "DX4Win Starter"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(124, 116)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(41, 27)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "Stop"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(16, 116)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 27)
        Me.Button1.TabIndex = 53
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 27)
        Me.Button2.TabIndex = 52
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(122, 19)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(41, 26)
        Me.Button12.TabIndex = 51
        Me.Button12.Text = "Stop"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(122, 50)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 26)
        Me.Button11.TabIndex = 50
        Me.Button11.Text = "Stop"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(122, 83)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(41, 27)
        Me.Button10.TabIndex = 49
        Me.Button10.Text = "Stop"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(16, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 27)
        Me.Button4.TabIndex = 46
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(16, 50)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 27)
        Me.Button3.TabIndex = 45
        Me.Button3.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.SetupToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(312, 24)
        Me.MenuStrip1.TabIndex = 45
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem1, Me.HielpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ExitToolStripMenuItem.Text = "Menue"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'HielpToolStripMenuItem
        '
        Me.HielpToolStripMenuItem.Name = "HielpToolStripMenuItem"
        Me.HielpToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.HielpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateDirectoriesToolStripMenuItem, Me.RadioDefinitionToolStripMenuItem, Me.ConfigFilesToolStripMenuItem1, Me.BefehleToolStripMenuItem1, Me.VirtualSerialPortInstalationToolStripMenuItem, Me.VirtualSerialPortDownloadToolStripMenuItem, Me.EnableVirtualSerialPortToolStripMenuItem})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'CreateDirectoriesToolStripMenuItem
        '
        Me.CreateDirectoriesToolStripMenuItem.Name = "CreateDirectoriesToolStripMenuItem"
        Me.CreateDirectoriesToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CreateDirectoriesToolStripMenuItem.Text = "Create Directories"
        '
        'RadioDefinitionToolStripMenuItem
        '
        Me.RadioDefinitionToolStripMenuItem.Name = "RadioDefinitionToolStripMenuItem"
        Me.RadioDefinitionToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.RadioDefinitionToolStripMenuItem.Text = "Radio Definition"
        '
        'ConfigFilesToolStripMenuItem1
        '
        Me.ConfigFilesToolStripMenuItem1.Name = "ConfigFilesToolStripMenuItem1"
        Me.ConfigFilesToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.ConfigFilesToolStripMenuItem1.Text = "Config Files"
        '
        'BefehleToolStripMenuItem1
        '
        Me.BefehleToolStripMenuItem1.Name = "BefehleToolStripMenuItem1"
        Me.BefehleToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.BefehleToolStripMenuItem1.Text = "Befehle"
        '
        'VirtualSerialPortInstalationToolStripMenuItem
        '
        Me.VirtualSerialPortInstalationToolStripMenuItem.Name = "VirtualSerialPortInstalationToolStripMenuItem"
        Me.VirtualSerialPortInstalationToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.VirtualSerialPortInstalationToolStripMenuItem.Text = "Virtual Serial Port Instalation"
        '
        'VirtualSerialPortDownloadToolStripMenuItem
        '
        Me.VirtualSerialPortDownloadToolStripMenuItem.Name = "VirtualSerialPortDownloadToolStripMenuItem"
        Me.VirtualSerialPortDownloadToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.VirtualSerialPortDownloadToolStripMenuItem.Text = "Virtual Serial Port download"
        '
        'EnableVirtualSerialPortToolStripMenuItem
        '
        Me.EnableVirtualSerialPortToolStripMenuItem.CheckOnClick = True
        Me.EnableVirtualSerialPortToolStripMenuItem.Name = "EnableVirtualSerialPortToolStripMenuItem"
        Me.EnableVirtualSerialPortToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.EnableVirtualSerialPortToolStripMenuItem.Text = "Enable Virtual Serial Port"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(312, 193)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "DX4Win Starter   RENVOLIN/2023"
        Me.GroupBox4.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Timer4 As Timer
    Friend WithEvents Timer5 As Timer
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateDirectoriesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RadioDefinitionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents ConfigFilesToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents BefehleToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents VirtualSerialPortInstalationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VirtualSerialPortDownloadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnableVirtualSerialPortToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HielpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
End Class
