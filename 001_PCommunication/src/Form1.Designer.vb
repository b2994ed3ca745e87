<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.TxtSend = New System.Windows.Forms.TextBox()
        Me.LblWhatToSend = New System.Windows.Forms.Label()
        Me.LblRecieved = New System.Windows.Forms.Label()
        Me.TxtRecieved = New System.Windows.Forms.TextBox()
        Me.GrBxSending = New System.Windows.Forms.GroupBox()
        Me.LblPickACommand = New System.Windows.Forms.Label()
        Me.LstbxCommandList = New System.Windows.Forms.ListBox()
        Me.BtnSend = New System.Windows.Forms.Button()
        Me.BtnClearSend = New System.Windows.Forms.Button()
        Me.GrBxRecieving = New System.Windows.Forms.GroupBox()
        Me.BtnStartRecieveTimer = New System.Windows.Forms.Button()
        Me.BtnRecieve = New System.Windows.Forms.Button()
        Me.BtnClearRecieve = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnEmergencyStop = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectCommPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveServoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContinousRotateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RCTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrBxSending.SuspendLayout()
        Me.GrBxRecieving.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtSend
        '
        Me.TxtSend.AllowDrop = True
        Me.TxtSend.Location = New System.Drawing.Point(6, 76)
        Me.TxtSend.Name = "TxtSend"
        Me.TxtSend.Size = New System.Drawing.Size(100, 20)
        Me.TxtSend.TabIndex = 1
        '
        'LblWhatToSend
        '
        Me.LblWhatToSend.AutoSize = True
        Me.LblWhatToSend.Location = New System.Drawing.Point(20, 60)
        Me.LblWhatToSend.Name = "LblWhatToSend"
        Me.LblWhatToSend.Size = New System.Drawing.Size(77, 13)
        Me.LblWhatToSend.TabIndex = 2
        Me.LblWhatToSend.Text = "What To Send"
        Me.LblWhatToSend.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRecieved
        '
        Me.LblRecieved.AutoEllipsis = True
        Me.LblRecieved.AutoSize = True
        Me.LblRecieved.Location = New System.Drawing.Point(66, 60)
        Me.LblRecieved.Name = "LblRecieved"
        Me.LblRecieved.Size = New System.Drawing.Size(53, 13)
        Me.LblRecieved.TabIndex = 3
        Me.LblRecieved.Text = "Recieved"
        Me.LblRecieved.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtRecieved
        '
        Me.TxtRecieved.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TxtRecieved.Cursor = System.Windows.Forms.Cursors.No
        Me.TxtRecieved.Font = New System.Drawing.Font("Parallax", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecieved.Location = New System.Drawing.Point(6, 76)
        Me.TxtRecieved.Multiline = True
        Me.TxtRecieved.Name = "TxtRecieved"
        Me.TxtRecieved.ReadOnly = True
        Me.TxtRecieved.Size = New System.Drawing.Size(174, 76)
        Me.TxtRecieved.TabIndex = 4
        Me.TxtRecieved.Text = "Waiting to Recieve"
        Me.TxtRecieved.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrBxSending
        '
        Me.GrBxSending.AutoSize = True
        Me.GrBxSending.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GrBxSending.Controls.Add(Me.LblPickACommand)
        Me.GrBxSending.Controls.Add(Me.LstbxCommandList)
        Me.GrBxSending.Controls.Add(Me.BtnSend)
        Me.GrBxSending.Controls.Add(Me.BtnClearSend)
        Me.GrBxSending.Controls.Add(Me.TxtSend)
        Me.GrBxSending.Controls.Add(Me.LblWhatToSend)
        Me.GrBxSending.Location = New System.Drawing.Point(63, 59)
        Me.GrBxSending.Name = "GrBxSending"
        Me.GrBxSending.Size = New System.Drawing.Size(112, 235)
        Me.GrBxSending.TabIndex = 5
        Me.GrBxSending.TabStop = False
        Me.GrBxSending.Text = "Sending"
        '
        'LblPickACommand
        '
        Me.LblPickACommand.AutoSize = True
        Me.LblPickACommand.Location = New System.Drawing.Point(10, 139)
        Me.LblPickACommand.Name = "LblPickACommand"
        Me.LblPickACommand.Size = New System.Drawing.Size(87, 13)
        Me.LblPickACommand.TabIndex = 6
        Me.LblPickACommand.Text = "Pick a Command"
        '
        'LstbxCommandList
        '
        Me.LstbxCommandList.FormattingEnabled = True
        Me.LstbxCommandList.Items.AddRange(New Object() {"PIN0", "PIN1", "PIN2", "PIN3", "PIN4", "PIN5", "PIN6", "PIN7", "PIN8", "PIN9", "PIN10", "PIN11", "PIN12", "PIN13", "PIN14", "PIN15", "LEFT", "LEFT CENTER", "CENTER", "RIGHT CENTER", "RIGHT", "SPIN RIGHT", "SLOW RIGHT", "SPIN STOP", "SLOW LEFT", "SPIN LEFT"})
        Me.LstbxCommandList.Location = New System.Drawing.Point(6, 160)
        Me.LstbxCommandList.Name = "LstbxCommandList"
        Me.LstbxCommandList.Size = New System.Drawing.Size(95, 56)
        Me.LstbxCommandList.TabIndex = 6
        '
        'BtnSend
        '
        Me.BtnSend.AutoSize = True
        Me.BtnSend.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnSend.Location = New System.Drawing.Point(37, 34)
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.Size = New System.Drawing.Size(42, 23)
        Me.BtnSend.TabIndex = 4
        Me.BtnSend.Text = "Send"
        Me.BtnSend.UseVisualStyleBackColor = True
        '
        'BtnClearSend
        '
        Me.BtnClearSend.AutoSize = True
        Me.BtnClearSend.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnClearSend.Location = New System.Drawing.Point(37, 102)
        Me.BtnClearSend.Name = "BtnClearSend"
        Me.BtnClearSend.Size = New System.Drawing.Size(41, 23)
        Me.BtnClearSend.TabIndex = 3
        Me.BtnClearSend.Text = "Clear"
        Me.BtnClearSend.UseVisualStyleBackColor = True
        '
        'GrBxRecieving
        '
        Me.GrBxRecieving.AutoSize = True
        Me.GrBxRecieving.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GrBxRecieving.Controls.Add(Me.BtnStartRecieveTimer)
        Me.GrBxRecieving.Controls.Add(Me.BtnRecieve)
        Me.GrBxRecieving.Controls.Add(Me.BtnClearRecieve)
        Me.GrBxRecieving.Controls.Add(Me.TxtRecieved)
        Me.GrBxRecieving.Controls.Add(Me.LblRecieved)
        Me.GrBxRecieving.Location = New System.Drawing.Point(344, 59)
        Me.GrBxRecieving.Name = "GrBxRecieving"
        Me.GrBxRecieving.Size = New System.Drawing.Size(186, 235)
        Me.GrBxRecieving.TabIndex = 3
        Me.GrBxRecieving.TabStop = False
        Me.GrBxRecieving.Text = "Recieving"
        '
        'BtnStartRecieveTimer
        '
        Me.BtnStartRecieveTimer.Location = New System.Drawing.Point(17, 169)
        Me.BtnStartRecieveTimer.Name = "BtnStartRecieveTimer"
        Me.BtnStartRecieveTimer.Size = New System.Drawing.Size(86, 47)
        Me.BtnStartRecieveTimer.TabIndex = 7
        Me.BtnStartRecieveTimer.Text = "Start Recieve Timer"
        Me.BtnStartRecieveTimer.UseVisualStyleBackColor = True
        '
        'BtnRecieve
        '
        Me.BtnRecieve.AutoSize = True
        Me.BtnRecieve.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnRecieve.Location = New System.Drawing.Point(62, 34)
        Me.BtnRecieve.Name = "BtnRecieve"
        Me.BtnRecieve.Size = New System.Drawing.Size(57, 23)
        Me.BtnRecieve.TabIndex = 6
        Me.BtnRecieve.Text = "Recieve"
        Me.BtnRecieve.UseVisualStyleBackColor = True
        '
        'BtnClearRecieve
        '
        Me.BtnClearRecieve.AutoSize = True
        Me.BtnClearRecieve.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnClearRecieve.Location = New System.Drawing.Point(139, 158)
        Me.BtnClearRecieve.Name = "BtnClearRecieve"
        Me.BtnClearRecieve.Size = New System.Drawing.Size(41, 23)
        Me.BtnClearRecieve.TabIndex = 5
        Me.BtnClearRecieve.Text = "Clear"
        Me.BtnClearRecieve.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'BtnEmergencyStop
        '
        Me.BtnEmergencyStop.Location = New System.Drawing.Point(219, 59)
        Me.BtnEmergencyStop.Name = "BtnEmergencyStop"
        Me.BtnEmergencyStop.Size = New System.Drawing.Size(85, 48)
        Me.BtnEmergencyStop.TabIndex = 6
        Me.BtnEmergencyStop.Text = "Emergency Stop"
        Me.BtnEmergencyStop.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(666, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectCommPortToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'SelectCommPortToolStripMenuItem
        '
        Me.SelectCommPortToolStripMenuItem.Name = "SelectCommPortToolStripMenuItem"
        Me.SelectCommPortToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SelectCommPortToolStripMenuItem.Text = "Select Comm Port"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveServoToolStripMenuItem, Me.ContinousRotateToolStripMenuItem, Me.RCTimeToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'MoveServoToolStripMenuItem
        '
        Me.MoveServoToolStripMenuItem.Name = "MoveServoToolStripMenuItem"
        Me.MoveServoToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.MoveServoToolStripMenuItem.Text = "Standard Servo"
        '
        'ContinousRotateToolStripMenuItem
        '
        Me.ContinousRotateToolStripMenuItem.Name = "ContinousRotateToolStripMenuItem"
        Me.ContinousRotateToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ContinousRotateToolStripMenuItem.Text = "Continous Rotate"
        '
        'RCTimeToolStripMenuItem
        '
        Me.RCTimeToolStripMenuItem.Name = "RCTimeToolStripMenuItem"
        Me.RCTimeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.RCTimeToolStripMenuItem.Text = "RC Time"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 469)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BtnEmergencyStop)
        Me.Controls.Add(Me.GrBxRecieving)
        Me.Controls.Add(Me.GrBxSending)
        Me.Name = "Form1"
        Me.Text = "PCommunication"
        Me.GrBxSending.ResumeLayout(False)
        Me.GrBxSending.PerformLayout()
        Me.GrBxRecieving.ResumeLayout(False)
        Me.GrBxRecieving.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtSend As System.Windows.Forms.TextBox
    Friend WithEvents LblWhatToSend As System.Windows.Forms.Label
    Friend WithEvents LblRecieved As System.Windows.Forms.Label
    Friend WithEvents TxtRecieved As System.Windows.Forms.TextBox
    Friend WithEvents GrBxSending As System.Windows.Forms.GroupBox
    Friend WithEvents GrBxRecieving As System.Windows.Forms.GroupBox
    Friend WithEvents BtnClearRecieve As System.Windows.Forms.Button
    Friend WithEvents BtnClearSend As System.Windows.Forms.Button
    Friend WithEvents BtnSend As System.Windows.Forms.Button
    Friend WithEvents BtnRecieve As System.Windows.Forms.Button
    Friend WithEvents LstbxCommandList As System.Windows.Forms.ListBox
    Friend WithEvents BtnStartRecieveTimer As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblPickACommand As System.Windows.Forms.Label
    Friend WithEvents BtnEmergencyStop As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectCommPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveServoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContinousRotateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RCTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
