<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStandardServo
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
        Me.BtnLeft = New System.Windows.Forms.Button()
        Me.BtnLeftCenter = New System.Windows.Forms.Button()
        Me.BtnCenter = New System.Windows.Forms.Button()
        Me.BtnRightCenter = New System.Windows.Forms.Button()
        Me.BtnRight = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblSendingThis = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnLeft
        '
        Me.BtnLeft.Location = New System.Drawing.Point(12, 51)
        Me.BtnLeft.Name = "BtnLeft"
        Me.BtnLeft.Size = New System.Drawing.Size(85, 23)
        Me.BtnLeft.TabIndex = 0
        Me.BtnLeft.Text = "LEFT"
        Me.BtnLeft.UseVisualStyleBackColor = True
        '
        'BtnLeftCenter
        '
        Me.BtnLeftCenter.Location = New System.Drawing.Point(103, 51)
        Me.BtnLeftCenter.Name = "BtnLeftCenter"
        Me.BtnLeftCenter.Size = New System.Drawing.Size(85, 23)
        Me.BtnLeftCenter.TabIndex = 1
        Me.BtnLeftCenter.Text = "LEFT CENTER"
        Me.BtnLeftCenter.UseVisualStyleBackColor = True
        '
        'BtnCenter
        '
        Me.BtnCenter.Location = New System.Drawing.Point(194, 51)
        Me.BtnCenter.Name = "BtnCenter"
        Me.BtnCenter.Size = New System.Drawing.Size(85, 23)
        Me.BtnCenter.TabIndex = 2
        Me.BtnCenter.Text = "CENTER"
        Me.BtnCenter.UseVisualStyleBackColor = True
        '
        'BtnRightCenter
        '
        Me.BtnRightCenter.Location = New System.Drawing.Point(285, 51)
        Me.BtnRightCenter.Name = "BtnRightCenter"
        Me.BtnRightCenter.Size = New System.Drawing.Size(85, 23)
        Me.BtnRightCenter.TabIndex = 3
        Me.BtnRightCenter.Text = "RIGHT CENTER"
        Me.BtnRightCenter.UseVisualStyleBackColor = True
        '
        'BtnRight
        '
        Me.BtnRight.Location = New System.Drawing.Point(376, 51)
        Me.BtnRight.Name = "BtnRight"
        Me.BtnRight.Size = New System.Drawing.Size(85, 23)
        Me.BtnRight.TabIndex = 4
        Me.BtnRight.Text = "RIGHT"
        Me.BtnRight.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(376, 131)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(85, 23)
        Me.BtnExit.TabIndex = 5
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LblSendingThis
        '
        Me.LblSendingThis.AutoSize = True
        Me.LblSendingThis.Location = New System.Drawing.Point(206, 100)
        Me.LblSendingThis.Name = "LblSendingThis"
        Me.LblSendingThis.Size = New System.Drawing.Size(48, 13)
        Me.LblSendingThis.TabIndex = 6
        Me.LblSendingThis.Text = "CENTER"
        '
        'FrmStandardServo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 166)
        Me.Controls.Add(Me.LblSendingThis)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnRight)
        Me.Controls.Add(Me.BtnRightCenter)
        Me.Controls.Add(Me.BtnCenter)
        Me.Controls.Add(Me.BtnLeftCenter)
        Me.Controls.Add(Me.BtnLeft)
        Me.Name = "FrmStandardServo"
        Me.Text = "Standard Servo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnLeft As System.Windows.Forms.Button
    Friend WithEvents BtnLeftCenter As System.Windows.Forms.Button
    Friend WithEvents BtnCenter As System.Windows.Forms.Button
    Friend WithEvents BtnRightCenter As System.Windows.Forms.Button
    Friend WithEvents BtnRight As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblSendingThis As System.Windows.Forms.Label
End Class
