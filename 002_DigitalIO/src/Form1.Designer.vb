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
        Me.components = New System.ComponentModel.Container
        Me.gbxInput = New System.Windows.Forms.GroupBox
        Me.pbIn25 = New System.Windows.Forms.PictureBox
        Me.pbIn26 = New System.Windows.Forms.PictureBox
        Me.pbIn27 = New System.Windows.Forms.PictureBox
        Me.pbIn28 = New System.Windows.Forms.PictureBox
        Me.pbIn29 = New System.Windows.Forms.PictureBox
        Me.pbIn30 = New System.Windows.Forms.PictureBox
        Me.pbIn31 = New System.Windows.Forms.PictureBox
        Me.pbIn32 = New System.Windows.Forms.PictureBox
        Me.pbIn17 = New System.Windows.Forms.PictureBox
        Me.pbIn18 = New System.Windows.Forms.PictureBox
        Me.pbIn19 = New System.Windows.Forms.PictureBox
        Me.pbIn20 = New System.Windows.Forms.PictureBox
        Me.pbIn21 = New System.Windows.Forms.PictureBox
        Me.pbIn22 = New System.Windows.Forms.PictureBox
        Me.pbIn23 = New System.Windows.Forms.PictureBox
        Me.pbIn24 = New System.Windows.Forms.PictureBox
        Me.pbIn9 = New System.Windows.Forms.PictureBox
        Me.pbIn10 = New System.Windows.Forms.PictureBox
        Me.pbIn11 = New System.Windows.Forms.PictureBox
        Me.pbIn12 = New System.Windows.Forms.PictureBox
        Me.pbIn13 = New System.Windows.Forms.PictureBox
        Me.pbIn14 = New System.Windows.Forms.PictureBox
        Me.pbIn15 = New System.Windows.Forms.PictureBox
        Me.pbIn16 = New System.Windows.Forms.PictureBox
        Me.pbIn1 = New System.Windows.Forms.PictureBox
        Me.pbIn2 = New System.Windows.Forms.PictureBox
        Me.pbIn3 = New System.Windows.Forms.PictureBox
        Me.pbIn4 = New System.Windows.Forms.PictureBox
        Me.pbIn5 = New System.Windows.Forms.PictureBox
        Me.pbIn6 = New System.Windows.Forms.PictureBox
        Me.pbIn7 = New System.Windows.Forms.PictureBox
        Me.pbIn8 = New System.Windows.Forms.PictureBox
        Me.gbxOutput = New System.Windows.Forms.GroupBox
        Me.pbOut31 = New System.Windows.Forms.PictureBox
        Me.pbOut23 = New System.Windows.Forms.PictureBox
        Me.pbOut27 = New System.Windows.Forms.PictureBox
        Me.pbOut19 = New System.Windows.Forms.PictureBox
        Me.pbOut30 = New System.Windows.Forms.PictureBox
        Me.pbOut22 = New System.Windows.Forms.PictureBox
        Me.pbOut28 = New System.Windows.Forms.PictureBox
        Me.pbOut20 = New System.Windows.Forms.PictureBox
        Me.pbOut29 = New System.Windows.Forms.PictureBox
        Me.pbOut21 = New System.Windows.Forms.PictureBox
        Me.pbOut25 = New System.Windows.Forms.PictureBox
        Me.pbOut26 = New System.Windows.Forms.PictureBox
        Me.pbOut17 = New System.Windows.Forms.PictureBox
        Me.pbOut32 = New System.Windows.Forms.PictureBox
        Me.pbOut18 = New System.Windows.Forms.PictureBox
        Me.pbOut24 = New System.Windows.Forms.PictureBox
        Me.pbOut15 = New System.Windows.Forms.PictureBox
        Me.pbOut7 = New System.Windows.Forms.PictureBox
        Me.pbOut11 = New System.Windows.Forms.PictureBox
        Me.pbOut3 = New System.Windows.Forms.PictureBox
        Me.pbOut14 = New System.Windows.Forms.PictureBox
        Me.pbOut6 = New System.Windows.Forms.PictureBox
        Me.pbOut12 = New System.Windows.Forms.PictureBox
        Me.pbOut4 = New System.Windows.Forms.PictureBox
        Me.pbOut13 = New System.Windows.Forms.PictureBox
        Me.pbOut5 = New System.Windows.Forms.PictureBox
        Me.pbOut9 = New System.Windows.Forms.PictureBox
        Me.pbOut10 = New System.Windows.Forms.PictureBox
        Me.pbOut1 = New System.Windows.Forms.PictureBox
        Me.pbOut16 = New System.Windows.Forms.PictureBox
        Me.pbOut2 = New System.Windows.Forms.PictureBox
        Me.pbOut8 = New System.Windows.Forms.PictureBox
        Me.cbxSelectBoard = New System.Windows.Forms.ComboBox
        Me.btnActive = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tbxOutput = New System.Windows.Forms.TextBox
        Me.tbxInput = New System.Windows.Forms.TextBox
        Me.gbxInput.SuspendLayout()
        CType(Me.pbIn25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIn8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxOutput.SuspendLayout()
        CType(Me.pbOut31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbOut8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbxInput
        '
        Me.gbxInput.BackColor = System.Drawing.Color.Silver
        Me.gbxInput.Controls.Add(Me.tbxInput)
        Me.gbxInput.Controls.Add(Me.pbIn25)
        Me.gbxInput.Controls.Add(Me.pbIn26)
        Me.gbxInput.Controls.Add(Me.pbIn27)
        Me.gbxInput.Controls.Add(Me.pbIn28)
        Me.gbxInput.Controls.Add(Me.pbIn29)
        Me.gbxInput.Controls.Add(Me.pbIn30)
        Me.gbxInput.Controls.Add(Me.pbIn31)
        Me.gbxInput.Controls.Add(Me.pbIn32)
        Me.gbxInput.Controls.Add(Me.pbIn17)
        Me.gbxInput.Controls.Add(Me.pbIn18)
        Me.gbxInput.Controls.Add(Me.pbIn19)
        Me.gbxInput.Controls.Add(Me.pbIn20)
        Me.gbxInput.Controls.Add(Me.pbIn21)
        Me.gbxInput.Controls.Add(Me.pbIn22)
        Me.gbxInput.Controls.Add(Me.pbIn23)
        Me.gbxInput.Controls.Add(Me.pbIn24)
        Me.gbxInput.Controls.Add(Me.pbIn9)
        Me.gbxInput.Controls.Add(Me.pbIn10)
        Me.gbxInput.Controls.Add(Me.pbIn11)
        Me.gbxInput.Controls.Add(Me.pbIn12)
        Me.gbxInput.Controls.Add(Me.pbIn13)
        Me.gbxInput.Controls.Add(Me.pbIn14)
        Me.gbxInput.Controls.Add(Me.pbIn15)
        Me.gbxInput.Controls.Add(Me.pbIn16)
        Me.gbxInput.Controls.Add(Me.pbIn1)
        Me.gbxInput.Controls.Add(Me.pbIn2)
        Me.gbxInput.Controls.Add(Me.pbIn3)
        Me.gbxInput.Controls.Add(Me.pbIn4)
        Me.gbxInput.Controls.Add(Me.pbIn5)
        Me.gbxInput.Controls.Add(Me.pbIn6)
        Me.gbxInput.Controls.Add(Me.pbIn7)
        Me.gbxInput.Controls.Add(Me.pbIn8)
        Me.gbxInput.Location = New System.Drawing.Point(12, 184)
        Me.gbxInput.Name = "gbxInput"
        Me.gbxInput.Size = New System.Drawing.Size(225, 127)
        Me.gbxInput.TabIndex = 266
        Me.gbxInput.TabStop = False
        Me.gbxInput.Text = "Input Bit"
        '
        'pbIn25
        '
        Me.pbIn25.Location = New System.Drawing.Point(191, 99)
        Me.pbIn25.Name = "pbIn25"
        Me.pbIn25.Size = New System.Drawing.Size(20, 20)
        Me.pbIn25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIn25.TabIndex = 228
        Me.pbIn25.TabStop = False
        '
        'pbIn26
        '
        Me.pbIn26.Location = New System.Drawing.Point(165, 99)
        Me.pbIn26.Name = "pbIn26"
        Me.pbIn26.Size = New System.Drawing.Size(20, 20)
        Me.pbIn26.TabIndex = 227
        Me.pbIn26.TabStop = False
        '
        'pbIn27
        '
        Me.pbIn27.Location = New System.Drawing.Point(139, 99)
        Me.pbIn27.Name = "pbIn27"
        Me.pbIn27.Size = New System.Drawing.Size(20, 20)
        Me.pbIn27.TabIndex = 232
        Me.pbIn27.TabStop = False
        '
        'pbIn28
        '
        Me.pbIn28.Location = New System.Drawing.Point(113, 99)
        Me.pbIn28.Name = "pbIn28"
        Me.pbIn28.Size = New System.Drawing.Size(20, 20)
        Me.pbIn28.TabIndex = 234
        Me.pbIn28.TabStop = False
        '
        'pbIn29
        '
        Me.pbIn29.Location = New System.Drawing.Point(87, 99)
        Me.pbIn29.Name = "pbIn29"
        Me.pbIn29.Size = New System.Drawing.Size(20, 20)
        Me.pbIn29.TabIndex = 231
        Me.pbIn29.TabStop = False
        '
        'pbIn30
        '
        Me.pbIn30.Location = New System.Drawing.Point(61, 99)
        Me.pbIn30.Name = "pbIn30"
        Me.pbIn30.Size = New System.Drawing.Size(20, 20)
        Me.pbIn30.TabIndex = 233
        Me.pbIn30.TabStop = False
        '
        'pbIn31
        '
        Me.pbIn31.Location = New System.Drawing.Point(35, 99)
        Me.pbIn31.Name = "pbIn31"
        Me.pbIn31.Size = New System.Drawing.Size(20, 20)
        Me.pbIn31.TabIndex = 230
        Me.pbIn31.TabStop = False
        '
        'pbIn32
        '
        Me.pbIn32.Location = New System.Drawing.Point(9, 99)
        Me.pbIn32.Name = "pbIn32"
        Me.pbIn32.Size = New System.Drawing.Size(20, 20)
        Me.pbIn32.TabIndex = 229
        Me.pbIn32.TabStop = False
        '
        'pbIn17
        '
        Me.pbIn17.Location = New System.Drawing.Point(191, 73)
        Me.pbIn17.Name = "pbIn17"
        Me.pbIn17.Size = New System.Drawing.Size(20, 20)
        Me.pbIn17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIn17.TabIndex = 220
        Me.pbIn17.TabStop = False
        '
        'pbIn18
        '
        Me.pbIn18.Location = New System.Drawing.Point(165, 73)
        Me.pbIn18.Name = "pbIn18"
        Me.pbIn18.Size = New System.Drawing.Size(20, 20)
        Me.pbIn18.TabIndex = 219
        Me.pbIn18.TabStop = False
        '
        'pbIn19
        '
        Me.pbIn19.Location = New System.Drawing.Point(139, 73)
        Me.pbIn19.Name = "pbIn19"
        Me.pbIn19.Size = New System.Drawing.Size(20, 20)
        Me.pbIn19.TabIndex = 224
        Me.pbIn19.TabStop = False
        '
        'pbIn20
        '
        Me.pbIn20.Location = New System.Drawing.Point(113, 73)
        Me.pbIn20.Name = "pbIn20"
        Me.pbIn20.Size = New System.Drawing.Size(20, 20)
        Me.pbIn20.TabIndex = 226
        Me.pbIn20.TabStop = False
        '
        'pbIn21
        '
        Me.pbIn21.Location = New System.Drawing.Point(87, 73)
        Me.pbIn21.Name = "pbIn21"
        Me.pbIn21.Size = New System.Drawing.Size(20, 20)
        Me.pbIn21.TabIndex = 223
        Me.pbIn21.TabStop = False
        '
        'pbIn22
        '
        Me.pbIn22.Location = New System.Drawing.Point(61, 73)
        Me.pbIn22.Name = "pbIn22"
        Me.pbIn22.Size = New System.Drawing.Size(20, 20)
        Me.pbIn22.TabIndex = 225
        Me.pbIn22.TabStop = False
        '
        'pbIn23
        '
        Me.pbIn23.Location = New System.Drawing.Point(35, 73)
        Me.pbIn23.Name = "pbIn23"
        Me.pbIn23.Size = New System.Drawing.Size(20, 20)
        Me.pbIn23.TabIndex = 222
        Me.pbIn23.TabStop = False
        '
        'pbIn24
        '
        Me.pbIn24.Location = New System.Drawing.Point(9, 73)
        Me.pbIn24.Name = "pbIn24"
        Me.pbIn24.Size = New System.Drawing.Size(20, 20)
        Me.pbIn24.TabIndex = 221
        Me.pbIn24.TabStop = False
        '
        'pbIn9
        '
        Me.pbIn9.Location = New System.Drawing.Point(191, 47)
        Me.pbIn9.Name = "pbIn9"
        Me.pbIn9.Size = New System.Drawing.Size(20, 20)
        Me.pbIn9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIn9.TabIndex = 212
        Me.pbIn9.TabStop = False
        '
        'pbIn10
        '
        Me.pbIn10.Location = New System.Drawing.Point(165, 47)
        Me.pbIn10.Name = "pbIn10"
        Me.pbIn10.Size = New System.Drawing.Size(20, 20)
        Me.pbIn10.TabIndex = 211
        Me.pbIn10.TabStop = False
        '
        'pbIn11
        '
        Me.pbIn11.Location = New System.Drawing.Point(139, 47)
        Me.pbIn11.Name = "pbIn11"
        Me.pbIn11.Size = New System.Drawing.Size(20, 20)
        Me.pbIn11.TabIndex = 216
        Me.pbIn11.TabStop = False
        '
        'pbIn12
        '
        Me.pbIn12.Location = New System.Drawing.Point(113, 47)
        Me.pbIn12.Name = "pbIn12"
        Me.pbIn12.Size = New System.Drawing.Size(20, 20)
        Me.pbIn12.TabIndex = 218
        Me.pbIn12.TabStop = False
        '
        'pbIn13
        '
        Me.pbIn13.Location = New System.Drawing.Point(87, 47)
        Me.pbIn13.Name = "pbIn13"
        Me.pbIn13.Size = New System.Drawing.Size(20, 20)
        Me.pbIn13.TabIndex = 215
        Me.pbIn13.TabStop = False
        '
        'pbIn14
        '
        Me.pbIn14.Location = New System.Drawing.Point(61, 47)
        Me.pbIn14.Name = "pbIn14"
        Me.pbIn14.Size = New System.Drawing.Size(20, 20)
        Me.pbIn14.TabIndex = 217
        Me.pbIn14.TabStop = False
        '
        'pbIn15
        '
        Me.pbIn15.Location = New System.Drawing.Point(35, 47)
        Me.pbIn15.Name = "pbIn15"
        Me.pbIn15.Size = New System.Drawing.Size(20, 20)
        Me.pbIn15.TabIndex = 214
        Me.pbIn15.TabStop = False
        '
        'pbIn16
        '
        Me.pbIn16.Location = New System.Drawing.Point(9, 47)
        Me.pbIn16.Name = "pbIn16"
        Me.pbIn16.Size = New System.Drawing.Size(20, 20)
        Me.pbIn16.TabIndex = 213
        Me.pbIn16.TabStop = False
        '
        'pbIn1
        '
        Me.pbIn1.Location = New System.Drawing.Point(191, 21)
        Me.pbIn1.Name = "pbIn1"
        Me.pbIn1.Size = New System.Drawing.Size(20, 20)
        Me.pbIn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIn1.TabIndex = 196
        Me.pbIn1.TabStop = False
        '
        'pbIn2
        '
        Me.pbIn2.Location = New System.Drawing.Point(165, 21)
        Me.pbIn2.Name = "pbIn2"
        Me.pbIn2.Size = New System.Drawing.Size(20, 20)
        Me.pbIn2.TabIndex = 195
        Me.pbIn2.TabStop = False
        '
        'pbIn3
        '
        Me.pbIn3.Location = New System.Drawing.Point(139, 21)
        Me.pbIn3.Name = "pbIn3"
        Me.pbIn3.Size = New System.Drawing.Size(20, 20)
        Me.pbIn3.TabIndex = 205
        Me.pbIn3.TabStop = False
        '
        'pbIn4
        '
        Me.pbIn4.Location = New System.Drawing.Point(113, 21)
        Me.pbIn4.Name = "pbIn4"
        Me.pbIn4.Size = New System.Drawing.Size(20, 20)
        Me.pbIn4.TabIndex = 210
        Me.pbIn4.TabStop = False
        '
        'pbIn5
        '
        Me.pbIn5.Location = New System.Drawing.Point(87, 21)
        Me.pbIn5.Name = "pbIn5"
        Me.pbIn5.Size = New System.Drawing.Size(20, 20)
        Me.pbIn5.TabIndex = 204
        Me.pbIn5.TabStop = False
        '
        'pbIn6
        '
        Me.pbIn6.Location = New System.Drawing.Point(61, 21)
        Me.pbIn6.Name = "pbIn6"
        Me.pbIn6.Size = New System.Drawing.Size(20, 20)
        Me.pbIn6.TabIndex = 206
        Me.pbIn6.TabStop = False
        '
        'pbIn7
        '
        Me.pbIn7.Location = New System.Drawing.Point(35, 21)
        Me.pbIn7.Name = "pbIn7"
        Me.pbIn7.Size = New System.Drawing.Size(20, 20)
        Me.pbIn7.TabIndex = 203
        Me.pbIn7.TabStop = False
        '
        'pbIn8
        '
        Me.pbIn8.Location = New System.Drawing.Point(9, 21)
        Me.pbIn8.Name = "pbIn8"
        Me.pbIn8.Size = New System.Drawing.Size(20, 20)
        Me.pbIn8.TabIndex = 197
        Me.pbIn8.TabStop = False
        '
        'gbxOutput
        '
        Me.gbxOutput.BackColor = System.Drawing.Color.Silver
        Me.gbxOutput.Controls.Add(Me.pbOut31)
        Me.gbxOutput.Controls.Add(Me.pbOut23)
        Me.gbxOutput.Controls.Add(Me.pbOut27)
        Me.gbxOutput.Controls.Add(Me.pbOut19)
        Me.gbxOutput.Controls.Add(Me.pbOut30)
        Me.gbxOutput.Controls.Add(Me.pbOut22)
        Me.gbxOutput.Controls.Add(Me.pbOut28)
        Me.gbxOutput.Controls.Add(Me.pbOut20)
        Me.gbxOutput.Controls.Add(Me.pbOut29)
        Me.gbxOutput.Controls.Add(Me.pbOut21)
        Me.gbxOutput.Controls.Add(Me.pbOut25)
        Me.gbxOutput.Controls.Add(Me.pbOut26)
        Me.gbxOutput.Controls.Add(Me.pbOut17)
        Me.gbxOutput.Controls.Add(Me.pbOut32)
        Me.gbxOutput.Controls.Add(Me.pbOut18)
        Me.gbxOutput.Controls.Add(Me.pbOut24)
        Me.gbxOutput.Controls.Add(Me.pbOut15)
        Me.gbxOutput.Controls.Add(Me.pbOut7)
        Me.gbxOutput.Controls.Add(Me.pbOut11)
        Me.gbxOutput.Controls.Add(Me.pbOut3)
        Me.gbxOutput.Controls.Add(Me.pbOut14)
        Me.gbxOutput.Controls.Add(Me.pbOut6)
        Me.gbxOutput.Controls.Add(Me.pbOut12)
        Me.gbxOutput.Controls.Add(Me.pbOut4)
        Me.gbxOutput.Controls.Add(Me.pbOut13)
        Me.gbxOutput.Controls.Add(Me.pbOut5)
        Me.gbxOutput.Controls.Add(Me.pbOut9)
        Me.gbxOutput.Controls.Add(Me.pbOut10)
        Me.gbxOutput.Controls.Add(Me.pbOut1)
        Me.gbxOutput.Controls.Add(Me.pbOut16)
        Me.gbxOutput.Controls.Add(Me.pbOut2)
        Me.gbxOutput.Controls.Add(Me.pbOut8)
        Me.gbxOutput.Location = New System.Drawing.Point(12, 38)
        Me.gbxOutput.Name = "gbxOutput"
        Me.gbxOutput.Size = New System.Drawing.Size(225, 127)
        Me.gbxOutput.TabIndex = 265
        Me.gbxOutput.TabStop = False
        Me.gbxOutput.Text = "Output Bit"
        '
        'pbOut31
        '
        Me.pbOut31.Location = New System.Drawing.Point(37, 99)
        Me.pbOut31.Name = "pbOut31"
        Me.pbOut31.Size = New System.Drawing.Size(20, 20)
        Me.pbOut31.TabIndex = 181
        Me.pbOut31.TabStop = False
        '
        'pbOut23
        '
        Me.pbOut23.Location = New System.Drawing.Point(37, 73)
        Me.pbOut23.Name = "pbOut23"
        Me.pbOut23.Size = New System.Drawing.Size(20, 20)
        Me.pbOut23.TabIndex = 182
        Me.pbOut23.TabStop = False
        '
        'pbOut27
        '
        Me.pbOut27.Location = New System.Drawing.Point(141, 99)
        Me.pbOut27.Name = "pbOut27"
        Me.pbOut27.Size = New System.Drawing.Size(20, 20)
        Me.pbOut27.TabIndex = 173
        Me.pbOut27.TabStop = False
        '
        'pbOut19
        '
        Me.pbOut19.Location = New System.Drawing.Point(141, 73)
        Me.pbOut19.Name = "pbOut19"
        Me.pbOut19.Size = New System.Drawing.Size(20, 20)
        Me.pbOut19.TabIndex = 174
        Me.pbOut19.TabStop = False
        '
        'pbOut30
        '
        Me.pbOut30.Location = New System.Drawing.Point(63, 99)
        Me.pbOut30.Name = "pbOut30"
        Me.pbOut30.Size = New System.Drawing.Size(20, 20)
        Me.pbOut30.TabIndex = 179
        Me.pbOut30.TabStop = False
        '
        'pbOut22
        '
        Me.pbOut22.Location = New System.Drawing.Point(63, 73)
        Me.pbOut22.Name = "pbOut22"
        Me.pbOut22.Size = New System.Drawing.Size(20, 20)
        Me.pbOut22.TabIndex = 180
        Me.pbOut22.TabStop = False
        '
        'pbOut28
        '
        Me.pbOut28.Location = New System.Drawing.Point(115, 99)
        Me.pbOut28.Name = "pbOut28"
        Me.pbOut28.Size = New System.Drawing.Size(20, 20)
        Me.pbOut28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut28.TabIndex = 176
        Me.pbOut28.TabStop = False
        '
        'pbOut20
        '
        Me.pbOut20.Location = New System.Drawing.Point(115, 73)
        Me.pbOut20.Name = "pbOut20"
        Me.pbOut20.Size = New System.Drawing.Size(20, 20)
        Me.pbOut20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut20.TabIndex = 175
        Me.pbOut20.TabStop = False
        '
        'pbOut29
        '
        Me.pbOut29.Location = New System.Drawing.Point(89, 99)
        Me.pbOut29.Name = "pbOut29"
        Me.pbOut29.Size = New System.Drawing.Size(20, 20)
        Me.pbOut29.TabIndex = 178
        Me.pbOut29.TabStop = False
        '
        'pbOut21
        '
        Me.pbOut21.Location = New System.Drawing.Point(89, 73)
        Me.pbOut21.Name = "pbOut21"
        Me.pbOut21.Size = New System.Drawing.Size(20, 20)
        Me.pbOut21.TabIndex = 177
        Me.pbOut21.TabStop = False
        '
        'pbOut25
        '
        Me.pbOut25.Location = New System.Drawing.Point(193, 99)
        Me.pbOut25.Name = "pbOut25"
        Me.pbOut25.Size = New System.Drawing.Size(20, 20)
        Me.pbOut25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut25.TabIndex = 169
        Me.pbOut25.TabStop = False
        '
        'pbOut26
        '
        Me.pbOut26.Location = New System.Drawing.Point(167, 99)
        Me.pbOut26.Name = "pbOut26"
        Me.pbOut26.Size = New System.Drawing.Size(20, 20)
        Me.pbOut26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut26.TabIndex = 171
        Me.pbOut26.TabStop = False
        '
        'pbOut17
        '
        Me.pbOut17.Location = New System.Drawing.Point(193, 73)
        Me.pbOut17.Name = "pbOut17"
        Me.pbOut17.Size = New System.Drawing.Size(20, 20)
        Me.pbOut17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut17.TabIndex = 170
        Me.pbOut17.TabStop = False
        '
        'pbOut32
        '
        Me.pbOut32.Location = New System.Drawing.Point(11, 99)
        Me.pbOut32.Name = "pbOut32"
        Me.pbOut32.Size = New System.Drawing.Size(20, 20)
        Me.pbOut32.TabIndex = 184
        Me.pbOut32.TabStop = False
        '
        'pbOut18
        '
        Me.pbOut18.Location = New System.Drawing.Point(167, 73)
        Me.pbOut18.Name = "pbOut18"
        Me.pbOut18.Size = New System.Drawing.Size(20, 20)
        Me.pbOut18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut18.TabIndex = 172
        Me.pbOut18.TabStop = False
        '
        'pbOut24
        '
        Me.pbOut24.Location = New System.Drawing.Point(11, 73)
        Me.pbOut24.Name = "pbOut24"
        Me.pbOut24.Size = New System.Drawing.Size(20, 20)
        Me.pbOut24.TabIndex = 183
        Me.pbOut24.TabStop = False
        '
        'pbOut15
        '
        Me.pbOut15.Location = New System.Drawing.Point(37, 47)
        Me.pbOut15.Name = "pbOut15"
        Me.pbOut15.Size = New System.Drawing.Size(20, 20)
        Me.pbOut15.TabIndex = 167
        Me.pbOut15.TabStop = False
        '
        'pbOut7
        '
        Me.pbOut7.Location = New System.Drawing.Point(37, 21)
        Me.pbOut7.Name = "pbOut7"
        Me.pbOut7.Size = New System.Drawing.Size(20, 20)
        Me.pbOut7.TabIndex = 167
        Me.pbOut7.TabStop = False
        '
        'pbOut11
        '
        Me.pbOut11.Location = New System.Drawing.Point(141, 47)
        Me.pbOut11.Name = "pbOut11"
        Me.pbOut11.Size = New System.Drawing.Size(20, 20)
        Me.pbOut11.TabIndex = 163
        Me.pbOut11.TabStop = False
        '
        'pbOut3
        '
        Me.pbOut3.Location = New System.Drawing.Point(141, 21)
        Me.pbOut3.Name = "pbOut3"
        Me.pbOut3.Size = New System.Drawing.Size(20, 20)
        Me.pbOut3.TabIndex = 163
        Me.pbOut3.TabStop = False
        '
        'pbOut14
        '
        Me.pbOut14.Location = New System.Drawing.Point(63, 47)
        Me.pbOut14.Name = "pbOut14"
        Me.pbOut14.Size = New System.Drawing.Size(20, 20)
        Me.pbOut14.TabIndex = 166
        Me.pbOut14.TabStop = False
        '
        'pbOut6
        '
        Me.pbOut6.Location = New System.Drawing.Point(63, 21)
        Me.pbOut6.Name = "pbOut6"
        Me.pbOut6.Size = New System.Drawing.Size(20, 20)
        Me.pbOut6.TabIndex = 166
        Me.pbOut6.TabStop = False
        '
        'pbOut12
        '
        Me.pbOut12.Location = New System.Drawing.Point(115, 47)
        Me.pbOut12.Name = "pbOut12"
        Me.pbOut12.Size = New System.Drawing.Size(20, 20)
        Me.pbOut12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut12.TabIndex = 164
        Me.pbOut12.TabStop = False
        '
        'pbOut4
        '
        Me.pbOut4.Location = New System.Drawing.Point(115, 21)
        Me.pbOut4.Name = "pbOut4"
        Me.pbOut4.Size = New System.Drawing.Size(20, 20)
        Me.pbOut4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut4.TabIndex = 164
        Me.pbOut4.TabStop = False
        '
        'pbOut13
        '
        Me.pbOut13.Location = New System.Drawing.Point(89, 47)
        Me.pbOut13.Name = "pbOut13"
        Me.pbOut13.Size = New System.Drawing.Size(20, 20)
        Me.pbOut13.TabIndex = 165
        Me.pbOut13.TabStop = False
        '
        'pbOut5
        '
        Me.pbOut5.Location = New System.Drawing.Point(89, 21)
        Me.pbOut5.Name = "pbOut5"
        Me.pbOut5.Size = New System.Drawing.Size(20, 20)
        Me.pbOut5.TabIndex = 165
        Me.pbOut5.TabStop = False
        '
        'pbOut9
        '
        Me.pbOut9.Location = New System.Drawing.Point(193, 47)
        Me.pbOut9.Name = "pbOut9"
        Me.pbOut9.Size = New System.Drawing.Size(20, 20)
        Me.pbOut9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut9.TabIndex = 161
        Me.pbOut9.TabStop = False
        '
        'pbOut10
        '
        Me.pbOut10.Location = New System.Drawing.Point(167, 47)
        Me.pbOut10.Name = "pbOut10"
        Me.pbOut10.Size = New System.Drawing.Size(20, 20)
        Me.pbOut10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut10.TabIndex = 162
        Me.pbOut10.TabStop = False
        '
        'pbOut1
        '
        Me.pbOut1.Location = New System.Drawing.Point(193, 21)
        Me.pbOut1.Name = "pbOut1"
        Me.pbOut1.Size = New System.Drawing.Size(20, 20)
        Me.pbOut1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut1.TabIndex = 161
        Me.pbOut1.TabStop = False
        '
        'pbOut16
        '
        Me.pbOut16.Location = New System.Drawing.Point(11, 47)
        Me.pbOut16.Name = "pbOut16"
        Me.pbOut16.Size = New System.Drawing.Size(20, 20)
        Me.pbOut16.TabIndex = 168
        Me.pbOut16.TabStop = False
        '
        'pbOut2
        '
        Me.pbOut2.Location = New System.Drawing.Point(167, 21)
        Me.pbOut2.Name = "pbOut2"
        Me.pbOut2.Size = New System.Drawing.Size(20, 20)
        Me.pbOut2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbOut2.TabIndex = 162
        Me.pbOut2.TabStop = False
        '
        'pbOut8
        '
        Me.pbOut8.Location = New System.Drawing.Point(11, 21)
        Me.pbOut8.Name = "pbOut8"
        Me.pbOut8.Size = New System.Drawing.Size(20, 20)
        Me.pbOut8.TabIndex = 168
        Me.pbOut8.TabStop = False
        '
        'cbxSelectBoard
        '
        Me.cbxSelectBoard.FormattingEnabled = True
        Me.cbxSelectBoard.Location = New System.Drawing.Point(12, 12)
        Me.cbxSelectBoard.Name = "cbxSelectBoard"
        Me.cbxSelectBoard.Size = New System.Drawing.Size(222, 20)
        Me.cbxSelectBoard.TabIndex = 268
        '
        'btnActive
        '
        Me.btnActive.Location = New System.Drawing.Point(12, 317)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(133, 49)
        Me.btnActive.TabIndex = 269
        Me.btnActive.Text = "&Active"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(152, 320)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 46)
        Me.btnExit.TabIndex = 270
        Me.btnExit.Text = "&Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'tbxOutput
        '
        Me.tbxOutput.Location = New System.Drawing.Point(79, 36)
        Me.tbxOutput.Name = "tbxOutput"
        Me.tbxOutput.Size = New System.Drawing.Size(74, 22)
        Me.tbxOutput.TabIndex = 271
        '
        'tbxInput
        '
        Me.tbxInput.Location = New System.Drawing.Point(67, 0)
        Me.tbxInput.Name = "tbxInput"
        Me.tbxInput.Size = New System.Drawing.Size(74, 22)
        Me.tbxInput.TabIndex = 271
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(247, 378)
        Me.Controls.Add(Me.tbxOutput)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.cbxSelectBoard)
        Me.Controls.Add(Me.gbxInput)
        Me.Controls.Add(Me.gbxOutput)
        Me.Name = "Form1"
        Me.Text = "UniDAQ Digital I/O Demo"
        Me.gbxInput.ResumeLayout(False)
        Me.gbxInput.PerformLayout()
        CType(Me.pbIn25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIn8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxOutput.ResumeLayout(False)
        CType(Me.pbOut31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbOut8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbxInput As System.Windows.Forms.GroupBox
    Friend WithEvents pbIn25 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn26 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn27 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn28 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn29 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn30 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn31 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn32 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn17 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn18 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn19 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn20 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn21 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn22 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn23 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn24 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn16 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIn8 As System.Windows.Forms.PictureBox
    Friend WithEvents gbxOutput As System.Windows.Forms.GroupBox
    Friend WithEvents pbOut31 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut23 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut27 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut19 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut30 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut22 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut28 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut20 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut29 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut21 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut25 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut26 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut17 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut32 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut18 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut24 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut16 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbOut8 As System.Windows.Forms.PictureBox
    Friend WithEvents cbxSelectBoard As System.Windows.Forms.ComboBox
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tbxInput As System.Windows.Forms.TextBox
    Friend WithEvents tbxOutput As System.Windows.Forms.TextBox

End Class
