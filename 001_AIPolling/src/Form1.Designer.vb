<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pbxDisplay = New System.Windows.Forms.PictureBox
        Me.tbxYdown = New System.Windows.Forms.TextBox
        Me.tbxYup = New System.Windows.Forms.TextBox
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.label1 = New System.Windows.Forms.Label
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.tbxDataNum = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbxSRate = New System.Windows.Forms.TextBox
        Me.cbxSelBoard = New System.Windows.Forms.ComboBox
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pbxDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pbxDisplay
        '
        Me.pbxDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pbxDisplay.Location = New System.Drawing.Point(125, 23)
        Me.pbxDisplay.Name = "pbxDisplay"
        Me.pbxDisplay.Size = New System.Drawing.Size(624, 206)
        Me.pbxDisplay.TabIndex = 317
        Me.pbxDisplay.TabStop = False
        '
        'tbxYdown
        '
        Me.tbxYdown.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbxYdown.Location = New System.Drawing.Point(9, 203)
        Me.tbxYdown.Name = "tbxYdown"
        Me.tbxYdown.Size = New System.Drawing.Size(110, 26)
        Me.tbxYdown.TabIndex = 317
        '
        'tbxYup
        '
        Me.tbxYup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbxYup.Location = New System.Drawing.Point(10, 20)
        Me.tbxYup.Name = "tbxYup"
        Me.tbxYup.Size = New System.Drawing.Size(109, 26)
        Me.tbxYup.TabIndex = 317
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.pbxDisplay)
        Me.groupBox2.Controls.Add(Me.tbxYdown)
        Me.groupBox2.Controls.Add(Me.tbxYup)
        Me.groupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.Location = New System.Drawing.Point(12, 64)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(755, 235)
        Me.groupBox2.TabIndex = 320
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Analog to Digital Display"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(6, 22)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(51, 18)
        Me.label1.TabIndex = 313
        Me.label1.Text = "Board"
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.tbxDataNum)
        Me.groupBox1.Controls.Add(Me.Label4)
        Me.groupBox1.Controls.Add(Me.Label3)
        Me.groupBox1.Controls.Add(Me.Label2)
        Me.groupBox1.Controls.Add(Me.tbxSRate)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Controls.Add(Me.cbxSelBoard)
        Me.groupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(12, 3)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(601, 55)
        Me.groupBox1.TabIndex = 319
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Configuration Setting"
        '
        'tbxDataNum
        '
        Me.tbxDataNum.Location = New System.Drawing.Point(527, 18)
        Me.tbxDataNum.Name = "tbxDataNum"
        Me.tbxDataNum.Size = New System.Drawing.Size(63, 26)
        Me.tbxDataNum.TabIndex = 318
        Me.tbxDataNum.Text = "10240"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(420, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 18)
        Me.Label4.TabIndex = 317
        Me.Label4.Text = "Data Number"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(380, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 18)
        Me.Label3.TabIndex = 316
        Me.Label3.Text = "kHz"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(239, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.Label2.TabIndex = 315
        Me.Label2.Text = "DI Sampling"
        '
        'tbxSRate
        '
        Me.tbxSRate.Location = New System.Drawing.Point(338, 18)
        Me.tbxSRate.Name = "tbxSRate"
        Me.tbxSRate.Size = New System.Drawing.Size(45, 26)
        Me.tbxSRate.TabIndex = 314
        Me.tbxSRate.Text = "100"
        '
        'cbxSelBoard
        '
        Me.cbxSelBoard.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbxSelBoard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSelBoard.FormattingEnabled = True
        Me.cbxSelBoard.Location = New System.Drawing.Point(83, 19)
        Me.cbxSelBoard.Name = "cbxSelBoard"
        Me.cbxSelBoard.Size = New System.Drawing.Size(150, 26)
        Me.cbxSelBoard.TabIndex = 307
        Me.cbxSelBoard.Text = "-- Select Board---"
        '
        'btnActive
        '
        Me.btnActive.Location = New System.Drawing.Point(619, 12)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(79, 46)
        Me.btnActive.TabIndex = 317
        Me.btnActive.Text = "&ACTIVE"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(704, 13)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(79, 46)
        Me.btnExit.TabIndex = 318
        Me.btnExit.Text = "&EXIT"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 5
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(783, 311)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.pbxDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents pbxDisplay As System.Windows.Forms.PictureBox
    Private WithEvents tbxYdown As System.Windows.Forms.TextBox
    Private WithEvents tbxYup As System.Windows.Forms.TextBox
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents cbxSelBoard As System.Windows.Forms.ComboBox
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Private WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents tbxDataNum As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbxSRate As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
