<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BluetoothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartBluetoothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandardKeyboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutSaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutSelectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutSaveMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutSaveMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwitchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cbNewLine = New System.Windows.Forms.CheckBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.LatestMessage = New System.Windows.Forms.Timer(Me.components)
        Me.SendXbox = New System.Windows.Forms.Timer(Me.components)
        Me.bluetoothtimer = New System.Windows.Forms.Timer(Me.components)
        Me.SendPS = New System.Windows.Forms.Timer(Me.components)
        Me.pb = New System.Windows.Forms.ProgressBar()
        Me.tb = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BluetoothToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ConfigurationToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1030, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BluetoothToolStripMenuItem
        '
        Me.BluetoothToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToolStripMenuItem, Me.StartBluetoothToolStripMenuItem})
        Me.BluetoothToolStripMenuItem.Name = "BluetoothToolStripMenuItem"
        Me.BluetoothToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.BluetoothToolStripMenuItem.Text = "Bluetooth"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ConnectToolStripMenuItem.Text = "Pair"
        '
        'StartBluetoothToolStripMenuItem
        '
        Me.StartBluetoothToolStripMenuItem.Name = "StartBluetoothToolStripMenuItem"
        Me.StartBluetoothToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.StartBluetoothToolStripMenuItem.Text = "Start Bluetooth"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardKeyboardToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'StandardKeyboardToolStripMenuItem
        '
        Me.StandardKeyboardToolStripMenuItem.Name = "StandardKeyboardToolStripMenuItem"
        Me.StandardKeyboardToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.StandardKeyboardToolStripMenuItem.Text = "Keyboard"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LayoutSaveMenuItem})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'LayoutSaveMenuItem
        '
        Me.LayoutSaveMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LayoutSaveMenuItem1, Me.LayoutSaveMenuItem2})
        Me.LayoutSaveMenuItem.Name = "LayoutSaveMenuItem"
        Me.LayoutSaveMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.LayoutSaveMenuItem.Text = "Layout"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LayoutSelectorToolStripMenuItem, Me.SwitchToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'LayoutSelectorToolStripMenuItem
        '
        Me.LayoutSelectorToolStripMenuItem.Name = "LayoutSelectorToolStripMenuItem"
        Me.LayoutSelectorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LayoutSelectorToolStripMenuItem.Text = "LayoutSelector"
        '
        'LayoutSaveMenuItem1
        '
        Me.LayoutSaveMenuItem1.Name = "LayoutSaveMenuItem1"
        Me.LayoutSaveMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.LayoutSaveMenuItem1.Text = "1"
        '
        'LayoutSaveMenuItem2
        '
        Me.LayoutSaveMenuItem2.Name = "LayoutSaveMenuItem2"
        Me.LayoutSaveMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.LayoutSaveMenuItem2.Text = "2"
        '
        'SwitchToolStripMenuItem
        '
        Me.SwitchToolStripMenuItem.Name = "SwitchToolStripMenuItem"
        Me.SwitchToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SwitchToolStripMenuItem.Text = "Switch"
        '
        'cbNewLine
        '
        Me.cbNewLine.AutoSize = True
        Me.cbNewLine.Location = New System.Drawing.Point(0, 0)
        Me.cbNewLine.Name = "cbNewLine"
        Me.cbNewLine.Size = New System.Drawing.Size(80, 17)
        Me.cbNewLine.TabIndex = 0
        '
        'SerialPort1
        '
        '
        'LatestMessage
        '
        Me.LatestMessage.Enabled = True
        Me.LatestMessage.Interval = 200
        '
        'SendXbox
        '
        Me.SendXbox.Enabled = True
        Me.SendXbox.Interval = 20
        '
        'bluetoothtimer
        '
        '
        'SendPS
        '
        Me.SendPS.Enabled = True
        Me.SendPS.Interval = 13
        '
        'pb
        '
        Me.pb.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pb.Location = New System.Drawing.Point(0, 559)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(1030, 23)
        Me.pb.TabIndex = 2
        '
        'tb
        '
        Me.tb.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tb.Location = New System.Drawing.Point(0, 582)
        Me.tb.Multiline = True
        Me.tb.Name = "tb"
        Me.tb.ReadOnly = True
        Me.tb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tb.Size = New System.Drawing.Size(1030, 130)
        Me.tb.TabIndex = 3
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1030, 712)
        Me.Controls.Add(Me.pb)
        Me.Controls.Add(Me.tb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Name = "MainWindow"
        Me.Text = "GameKeyPad"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BluetoothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardKeyboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutSaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutSaveMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutSaveMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbNewLine As System.Windows.Forms.CheckBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents LatestMessage As System.Windows.Forms.Timer
    Friend WithEvents SendXbox As System.Windows.Forms.Timer
    Friend WithEvents bluetoothtimer As System.Windows.Forms.Timer
    Friend WithEvents SendPS As System.Windows.Forms.Timer
    Friend WithEvents SwitchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartBluetoothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutSelectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pb As System.Windows.Forms.ProgressBar
    Friend WithEvents tb As System.Windows.Forms.TextBox

End Class
