<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.m_statDisplayWindow0 = New System.Windows.Forms.PictureBox()
        Me.m_statDisplayWindow1 = New System.Windows.Forms.PictureBox()
        Me.m_statDisplayWindow3 = New System.Windows.Forms.PictureBox()
        Me.m_statDisplayWindow2 = New System.Windows.Forms.PictureBox()
        Me.m_scDeviceFormatInformation0 = New System.Windows.Forms.TextBox()
        Me.m_scDeviceFormatInformation1 = New System.Windows.Forms.TextBox()
        Me.m_scDeviceFormatInformation2 = New System.Windows.Forms.TextBox()
        Me.m_scDeviceFormatInformation3 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        CType(Me.m_statDisplayWindow0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_statDisplayWindow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_statDisplayWindow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_statDisplayWindow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'm_statDisplayWindow0
        '
        Me.m_statDisplayWindow0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_statDisplayWindow0.Location = New System.Drawing.Point(12, 12)
        Me.m_statDisplayWindow0.Name = "m_statDisplayWindow0"
        Me.m_statDisplayWindow0.Size = New System.Drawing.Size(526, 337)
        Me.m_statDisplayWindow0.TabIndex = 0
        Me.m_statDisplayWindow0.TabStop = False
        '
        'm_statDisplayWindow1
        '
        Me.m_statDisplayWindow1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_statDisplayWindow1.Location = New System.Drawing.Point(844, 12)
        Me.m_statDisplayWindow1.Name = "m_statDisplayWindow1"
        Me.m_statDisplayWindow1.Size = New System.Drawing.Size(55, 250)
        Me.m_statDisplayWindow1.TabIndex = 1
        Me.m_statDisplayWindow1.TabStop = False
        '
        'm_statDisplayWindow3
        '
        Me.m_statDisplayWindow3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_statDisplayWindow3.Location = New System.Drawing.Point(1008, 12)
        Me.m_statDisplayWindow3.Name = "m_statDisplayWindow3"
        Me.m_statDisplayWindow3.Size = New System.Drawing.Size(326, 250)
        Me.m_statDisplayWindow3.TabIndex = 3
        Me.m_statDisplayWindow3.TabStop = False
        '
        'm_statDisplayWindow2
        '
        Me.m_statDisplayWindow2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_statDisplayWindow2.Location = New System.Drawing.Point(956, 12)
        Me.m_statDisplayWindow2.Name = "m_statDisplayWindow2"
        Me.m_statDisplayWindow2.Size = New System.Drawing.Size(46, 250)
        Me.m_statDisplayWindow2.TabIndex = 2
        Me.m_statDisplayWindow2.TabStop = False
        '
        'm_scDeviceFormatInformation0
        '
        Me.m_scDeviceFormatInformation0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_scDeviceFormatInformation0.Location = New System.Drawing.Point(0, 338)
        Me.m_scDeviceFormatInformation0.Name = "m_scDeviceFormatInformation0"
        Me.m_scDeviceFormatInformation0.ReadOnly = True
        Me.m_scDeviceFormatInformation0.Size = New System.Drawing.Size(326, 20)
        Me.m_scDeviceFormatInformation0.TabIndex = 4
        '
        'm_scDeviceFormatInformation1
        '
        Me.m_scDeviceFormatInformation1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_scDeviceFormatInformation1.Location = New System.Drawing.Point(478, 355)
        Me.m_scDeviceFormatInformation1.Name = "m_scDeviceFormatInformation1"
        Me.m_scDeviceFormatInformation1.ReadOnly = True
        Me.m_scDeviceFormatInformation1.Size = New System.Drawing.Size(326, 20)
        Me.m_scDeviceFormatInformation1.TabIndex = 5
        '
        'm_scDeviceFormatInformation2
        '
        Me.m_scDeviceFormatInformation2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_scDeviceFormatInformation2.Location = New System.Drawing.Point(956, 268)
        Me.m_scDeviceFormatInformation2.Name = "m_scDeviceFormatInformation2"
        Me.m_scDeviceFormatInformation2.ReadOnly = True
        Me.m_scDeviceFormatInformation2.Size = New System.Drawing.Size(46, 20)
        Me.m_scDeviceFormatInformation2.TabIndex = 6
        '
        'm_scDeviceFormatInformation3
        '
        Me.m_scDeviceFormatInformation3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_scDeviceFormatInformation3.Location = New System.Drawing.Point(1008, 268)
        Me.m_scDeviceFormatInformation3.Name = "m_scDeviceFormatInformation3"
        Me.m_scDeviceFormatInformation3.ReadOnly = True
        Me.m_scDeviceFormatInformation3.Size = New System.Drawing.Size(326, 20)
        Me.m_scDeviceFormatInformation3.TabIndex = 7
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 377)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "START RECORD"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 381)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "STOP RECORD"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(591, 377)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(158, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "STOP RECORD"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(446, 381)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(161, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "START RECORD"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1175, 294)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(158, 23)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "STOP RECORD"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1008, 293)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(161, 23)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "START RECORD"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(844, 294)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(158, 23)
        Me.Button7.TabIndex = 17
        Me.Button7.Text = "STOP RECORD"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(753, 335)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(161, 23)
        Me.Button8.TabIndex = 16
        Me.Button8.Text = "START RECORD"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 412)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.m_scDeviceFormatInformation3)
        Me.Controls.Add(Me.m_scDeviceFormatInformation2)
        Me.Controls.Add(Me.m_scDeviceFormatInformation1)
        Me.Controls.Add(Me.m_scDeviceFormatInformation0)
        Me.Controls.Add(Me.m_statDisplayWindow3)
        Me.Controls.Add(Me.m_statDisplayWindow2)
        Me.Controls.Add(Me.m_statDisplayWindow1)
        Me.Controls.Add(Me.m_statDisplayWindow0)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.m_statDisplayWindow0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_statDisplayWindow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_statDisplayWindow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_statDisplayWindow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents m_statDisplayWindow0 As System.Windows.Forms.PictureBox
    Private WithEvents m_statDisplayWindow1 As System.Windows.Forms.PictureBox
    Private WithEvents m_statDisplayWindow3 As System.Windows.Forms.PictureBox
    Private WithEvents m_statDisplayWindow2 As System.Windows.Forms.PictureBox
    Friend WithEvents m_scDeviceFormatInformation0 As System.Windows.Forms.TextBox
    Friend WithEvents m_scDeviceFormatInformation1 As System.Windows.Forms.TextBox
    Friend WithEvents m_scDeviceFormatInformation2 As System.Windows.Forms.TextBox
    Friend WithEvents m_scDeviceFormatInformation3 As System.Windows.Forms.TextBox
    Private WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button

End Class
