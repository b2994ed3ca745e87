<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPickAPort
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
        Me.BtnOpenPort = New System.Windows.Forms.Button()
        Me.BtnClosePort = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.CmbCommPort = New System.Windows.Forms.ComboBox()
        Me.CmbBaudRate = New System.Windows.Forms.ComboBox()
        Me.LblBaudRate = New System.Windows.Forms.Label()
        Me.LblCommPort = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnOpenPort
        '
        Me.BtnOpenPort.Location = New System.Drawing.Point(113, 12)
        Me.BtnOpenPort.Name = "BtnOpenPort"
        Me.BtnOpenPort.Size = New System.Drawing.Size(75, 35)
        Me.BtnOpenPort.TabIndex = 0
        Me.BtnOpenPort.Text = "Open Port"
        Me.BtnOpenPort.UseVisualStyleBackColor = True
        '
        'BtnClosePort
        '
        Me.BtnClosePort.Location = New System.Drawing.Point(113, 153)
        Me.BtnClosePort.Name = "BtnClosePort"
        Me.BtnClosePort.Size = New System.Drawing.Size(75, 63)
        Me.BtnClosePort.TabIndex = 1
        Me.BtnClosePort.Text = "Close Port"
        Me.BtnClosePort.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(205, 231)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 23)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'CmbCommPort
        '
        Me.CmbCommPort.FormattingEnabled = True
        Me.CmbCommPort.Location = New System.Drawing.Point(192, 50)
        Me.CmbCommPort.Name = "CmbCommPort"
        Me.CmbCommPort.Size = New System.Drawing.Size(85, 21)
        Me.CmbCommPort.TabIndex = 3
        '
        'CmbBaudRate
        '
        Me.CmbBaudRate.FormattingEnabled = True
        Me.CmbBaudRate.Location = New System.Drawing.Point(12, 50)
        Me.CmbBaudRate.Name = "CmbBaudRate"
        Me.CmbBaudRate.Size = New System.Drawing.Size(87, 21)
        Me.CmbBaudRate.TabIndex = 4
        '
        'LblBaudRate
        '
        Me.LblBaudRate.AutoSize = True
        Me.LblBaudRate.Location = New System.Drawing.Point(21, 34)
        Me.LblBaudRate.Name = "LblBaudRate"
        Me.LblBaudRate.Size = New System.Drawing.Size(58, 13)
        Me.LblBaudRate.TabIndex = 5
        Me.LblBaudRate.Text = "Baud Rate"
        '
        'LblCommPort
        '
        Me.LblCommPort.AutoSize = True
        Me.LblCommPort.Location = New System.Drawing.Point(202, 34)
        Me.LblCommPort.Name = "LblCommPort"
        Me.LblCommPort.Size = New System.Drawing.Size(58, 13)
        Me.LblCommPort.TabIndex = 6
        Me.LblCommPort.Text = "Comm Port"
        '
        'FrmPickAPort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.LblCommPort)
        Me.Controls.Add(Me.LblBaudRate)
        Me.Controls.Add(Me.CmbBaudRate)
        Me.Controls.Add(Me.CmbCommPort)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnClosePort)
        Me.Controls.Add(Me.BtnOpenPort)
        Me.Name = "FrmPickAPort"
        Me.Text = "Pick A Port"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnOpenPort As System.Windows.Forms.Button
    Friend WithEvents BtnClosePort As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents CmbCommPort As System.Windows.Forms.ComboBox
    Friend WithEvents CmbBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents LblBaudRate As System.Windows.Forms.Label
    Friend WithEvents LblCommPort As System.Windows.Forms.Label
End Class
