<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmContinousRotate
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
        Me.BtnSpinLeft = New System.Windows.Forms.Button()
        Me.BtnSpinStop = New System.Windows.Forms.Button()
        Me.BtnSpinRight = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblSendingThis = New System.Windows.Forms.Label()
        Me.LstBxContinousRotate = New System.Windows.Forms.ListBox()
        Me.TxtContinousRotate = New System.Windows.Forms.TextBox()
        Me.BtnSend = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.ChkBxSlowLeft = New System.Windows.Forms.CheckBox()
        Me.ChkBxSlowRight = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'BtnSpinLeft
        '
        Me.BtnSpinLeft.Location = New System.Drawing.Point(12, 51)
        Me.BtnSpinLeft.Name = "BtnSpinLeft"
        Me.BtnSpinLeft.Size = New System.Drawing.Size(75, 23)
        Me.BtnSpinLeft.TabIndex = 0
        Me.BtnSpinLeft.Text = "Left"
        Me.BtnSpinLeft.UseVisualStyleBackColor = True
        '
        'BtnSpinStop
        '
        Me.BtnSpinStop.Location = New System.Drawing.Point(109, 51)
        Me.BtnSpinStop.Name = "BtnSpinStop"
        Me.BtnSpinStop.Size = New System.Drawing.Size(75, 23)
        Me.BtnSpinStop.TabIndex = 1
        Me.BtnSpinStop.Text = "Stop"
        Me.BtnSpinStop.UseVisualStyleBackColor = True
        '
        'BtnSpinRight
        '
        Me.BtnSpinRight.Location = New System.Drawing.Point(205, 51)
        Me.BtnSpinRight.Name = "BtnSpinRight"
        Me.BtnSpinRight.Size = New System.Drawing.Size(75, 23)
        Me.BtnSpinRight.TabIndex = 2
        Me.BtnSpinRight.Text = "Right"
        Me.BtnSpinRight.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(205, 231)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 23)
        Me.BtnExit.TabIndex = 3
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LblSendingThis
        '
        Me.LblSendingThis.AutoSize = True
        Me.LblSendingThis.Location = New System.Drawing.Point(115, 100)
        Me.LblSendingThis.Name = "LblSendingThis"
        Me.LblSendingThis.Size = New System.Drawing.Size(64, 13)
        Me.LblSendingThis.TabIndex = 4
        Me.LblSendingThis.Text = "SPIN STOP"
        '
        'LstBxContinousRotate
        '
        Me.LstBxContinousRotate.FormattingEnabled = True
        Me.LstBxContinousRotate.Items.AddRange(New Object() {"SPIN LEFT", "SLOW LEFT", "SPIN STOP", "SLOW RIGHT", "SPIN RIGHT"})
        Me.LstBxContinousRotate.Location = New System.Drawing.Point(109, 150)
        Me.LstBxContinousRotate.Name = "LstBxContinousRotate"
        Me.LstBxContinousRotate.Size = New System.Drawing.Size(75, 69)
        Me.LstBxContinousRotate.TabIndex = 5
        '
        'TxtContinousRotate
        '
        Me.TxtContinousRotate.Location = New System.Drawing.Point(98, 12)
        Me.TxtContinousRotate.Name = "TxtContinousRotate"
        Me.TxtContinousRotate.Size = New System.Drawing.Size(100, 20)
        Me.TxtContinousRotate.TabIndex = 6
        Me.TxtContinousRotate.Text = "SPIN STOP"
        '
        'BtnSend
        '
        Me.BtnSend.Location = New System.Drawing.Point(12, 150)
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.Size = New System.Drawing.Size(75, 23)
        Me.BtnSend.TabIndex = 7
        Me.BtnSend.Text = "Send"
        Me.BtnSend.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(205, 150)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(75, 23)
        Me.BtnClear.TabIndex = 8
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'ChkBxSlowLeft
        '
        Me.ChkBxSlowLeft.AutoSize = True
        Me.ChkBxSlowLeft.Location = New System.Drawing.Point(12, 80)
        Me.ChkBxSlowLeft.Name = "ChkBxSlowLeft"
        Me.ChkBxSlowLeft.Size = New System.Drawing.Size(49, 17)
        Me.ChkBxSlowLeft.TabIndex = 9
        Me.ChkBxSlowLeft.Text = "Slow"
        Me.ChkBxSlowLeft.UseVisualStyleBackColor = True
        '
        'ChkBxSlowRight
        '
        Me.ChkBxSlowRight.AutoSize = True
        Me.ChkBxSlowRight.Location = New System.Drawing.Point(205, 80)
        Me.ChkBxSlowRight.Name = "ChkBxSlowRight"
        Me.ChkBxSlowRight.Size = New System.Drawing.Size(49, 17)
        Me.ChkBxSlowRight.TabIndex = 10
        Me.ChkBxSlowRight.Text = "Slow"
        Me.ChkBxSlowRight.UseVisualStyleBackColor = True
        '
        'FrmContinousRotate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ChkBxSlowRight)
        Me.Controls.Add(Me.ChkBxSlowLeft)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnSend)
        Me.Controls.Add(Me.TxtContinousRotate)
        Me.Controls.Add(Me.LstBxContinousRotate)
        Me.Controls.Add(Me.LblSendingThis)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnSpinRight)
        Me.Controls.Add(Me.BtnSpinStop)
        Me.Controls.Add(Me.BtnSpinLeft)
        Me.Name = "FrmContinousRotate"
        Me.Text = "Continous Rotation Servo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSpinLeft As System.Windows.Forms.Button
    Friend WithEvents BtnSpinStop As System.Windows.Forms.Button
    Friend WithEvents BtnSpinRight As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblSendingThis As System.Windows.Forms.Label
    Friend WithEvents LstBxContinousRotate As System.Windows.Forms.ListBox
    Friend WithEvents TxtContinousRotate As System.Windows.Forms.TextBox
    Friend WithEvents BtnSend As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents ChkBxSlowLeft As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBxSlowRight As System.Windows.Forms.CheckBox
End Class
