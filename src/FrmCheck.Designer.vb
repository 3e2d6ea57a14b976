<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCheck
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCheck))
        Me.BtnCRC16 = New System.Windows.Forms.Button
        Me.TxtStr = New System.Windows.Forms.TextBox
        Me.TxtDec = New System.Windows.Forms.TextBox
        Me.BtnAddDec = New System.Windows.Forms.Button
        Me.TxtCheck = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnLRC = New System.Windows.Forms.Button
        Me.BtnCRC32 = New System.Windows.Forms.Button
        Me.BtnAbout = New System.Windows.Forms.Button
        Me.BtnClearStr = New System.Windows.Forms.Button
        Me.LblNotice = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtStrAll = New System.Windows.Forms.TextBox
        Me.LblDec = New System.Windows.Forms.Label
        Me.LblHex = New System.Windows.Forms.Label
        Me.LblOct = New System.Windows.Forms.Label
        Me.TxtHex = New System.Windows.Forms.TextBox
        Me.TxtOct = New System.Windows.Forms.TextBox
        Me.BtnAddHex = New System.Windows.Forms.Button
        Me.BtnAddOct = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnCRC16
        '
        Me.BtnCRC16.ForeColor = System.Drawing.Color.Navy
        Me.BtnCRC16.Location = New System.Drawing.Point(7, 136)
        Me.BtnCRC16.Name = "BtnCRC16"
        Me.BtnCRC16.Size = New System.Drawing.Size(85, 24)
        Me.BtnCRC16.TabIndex = 0
        Me.BtnCRC16.Text = "CRC-16校验"
        Me.BtnCRC16.UseVisualStyleBackColor = True
        '
        'TxtStr
        '
        Me.TxtStr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtStr.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtStr.ForeColor = System.Drawing.Color.Blue
        Me.TxtStr.Location = New System.Drawing.Point(10, 74)
        Me.TxtStr.Multiline = True
        Me.TxtStr.Name = "TxtStr"
        Me.TxtStr.ReadOnly = True
        Me.TxtStr.Size = New System.Drawing.Size(415, 29)
        Me.TxtStr.TabIndex = 1
        '
        'TxtDec
        '
        Me.TxtDec.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtDec.Location = New System.Drawing.Point(250, 12)
        Me.TxtDec.Name = "TxtDec"
        Me.TxtDec.Size = New System.Drawing.Size(118, 23)
        Me.TxtDec.TabIndex = 2
        Me.TxtDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnAddDec
        '
        Me.BtnAddDec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddDec.Location = New System.Drawing.Point(373, 8)
        Me.BtnAddDec.Name = "BtnAddDec"
        Me.BtnAddDec.Size = New System.Drawing.Size(69, 23)
        Me.BtnAddDec.TabIndex = 0
        Me.BtnAddDec.Text = "附加"
        Me.BtnAddDec.UseVisualStyleBackColor = True
        '
        'TxtCheck
        '
        Me.TxtCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtCheck.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtCheck.Location = New System.Drawing.Point(101, 108)
        Me.TxtCheck.Name = "TxtCheck"
        Me.TxtCheck.Size = New System.Drawing.Size(88, 26)
        Me.TxtCheck.TabIndex = 4
        Me.TxtCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "输入字符的ASCII码"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(10, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "校验结果"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "被校验字符串"
        '
        'BtnLRC
        '
        Me.BtnLRC.ForeColor = System.Drawing.Color.Navy
        Me.BtnLRC.Location = New System.Drawing.Point(220, 136)
        Me.BtnLRC.Name = "BtnLRC"
        Me.BtnLRC.Size = New System.Drawing.Size(85, 24)
        Me.BtnLRC.TabIndex = 0
        Me.BtnLRC.Text = "LRC校验"
        Me.BtnLRC.UseVisualStyleBackColor = True
        '
        'BtnCRC32
        '
        Me.BtnCRC32.Enabled = False
        Me.BtnCRC32.Location = New System.Drawing.Point(114, 136)
        Me.BtnCRC32.Name = "BtnCRC32"
        Me.BtnCRC32.Size = New System.Drawing.Size(85, 24)
        Me.BtnCRC32.TabIndex = 0
        Me.BtnCRC32.Text = "CRC-32校验"
        Me.BtnCRC32.UseVisualStyleBackColor = True
        '
        'BtnAbout
        '
        Me.BtnAbout.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BtnAbout.Location = New System.Drawing.Point(327, 136)
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Size = New System.Drawing.Size(85, 24)
        Me.BtnAbout.TabIndex = 0
        Me.BtnAbout.Text = "关于"
        Me.BtnAbout.UseVisualStyleBackColor = True
        '
        'BtnClearStr
        '
        Me.BtnClearStr.ForeColor = System.Drawing.Color.Maroon
        Me.BtnClearStr.Location = New System.Drawing.Point(101, 3)
        Me.BtnClearStr.Name = "BtnClearStr"
        Me.BtnClearStr.Size = New System.Drawing.Size(70, 22)
        Me.BtnClearStr.TabIndex = 8
        Me.BtnClearStr.Text = "清空"
        Me.BtnClearStr.UseVisualStyleBackColor = True
        '
        'LblNotice
        '
        Me.LblNotice.AutoSize = True
        Me.LblNotice.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblNotice.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LblNotice.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNotice.Location = New System.Drawing.Point(226, 9)
        Me.LblNotice.Name = "LblNotice"
        Me.LblNotice.Size = New System.Drawing.Size(147, 14)
        Me.LblNotice.TabIndex = 9
        Me.LblNotice.Text = "欢迎使用数据检验助手"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LblNotice)
        Me.Panel1.Controls.Add(Me.BtnCRC16)
        Me.Panel1.Controls.Add(Me.BtnClearStr)
        Me.Panel1.Controls.Add(Me.BtnLRC)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.BtnAbout)
        Me.Panel1.Controls.Add(Me.BtnCRC32)
        Me.Panel1.Controls.Add(Me.TxtCheck)
        Me.Panel1.Controls.Add(Me.TxtStrAll)
        Me.Panel1.Controls.Add(Me.TxtStr)
        Me.Panel1.Location = New System.Drawing.Point(6, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(435, 168)
        Me.Panel1.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(205, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(221, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "某些协议要求按从低到高附加校验结果。"
        '
        'TxtStrAll
        '
        Me.TxtStrAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtStrAll.ForeColor = System.Drawing.Color.Gray
        Me.TxtStrAll.Location = New System.Drawing.Point(9, 30)
        Me.TxtStrAll.Multiline = True
        Me.TxtStrAll.Name = "TxtStrAll"
        Me.TxtStrAll.ReadOnly = True
        Me.TxtStrAll.Size = New System.Drawing.Size(415, 38)
        Me.TxtStrAll.TabIndex = 1
        '
        'LblDec
        '
        Me.LblDec.AutoSize = True
        Me.LblDec.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblDec.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LblDec.ForeColor = System.Drawing.Color.Blue
        Me.LblDec.Location = New System.Drawing.Point(209, 15)
        Me.LblDec.Name = "LblDec"
        Me.LblDec.Size = New System.Drawing.Size(35, 16)
        Me.LblDec.TabIndex = 11
        Me.LblDec.Text = "Dec"
        '
        'LblHex
        '
        Me.LblHex.AutoSize = True
        Me.LblHex.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblHex.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LblHex.ForeColor = System.Drawing.Color.Blue
        Me.LblHex.Location = New System.Drawing.Point(209, 42)
        Me.LblHex.Name = "LblHex"
        Me.LblHex.Size = New System.Drawing.Size(35, 16)
        Me.LblHex.TabIndex = 11
        Me.LblHex.Text = "Hex"
        '
        'LblOct
        '
        Me.LblOct.AutoSize = True
        Me.LblOct.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblOct.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LblOct.ForeColor = System.Drawing.Color.Blue
        Me.LblOct.Location = New System.Drawing.Point(209, 69)
        Me.LblOct.Name = "LblOct"
        Me.LblOct.Size = New System.Drawing.Size(35, 16)
        Me.LblOct.TabIndex = 11
        Me.LblOct.Text = "Oct"
        '
        'TxtHex
        '
        Me.TxtHex.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtHex.Location = New System.Drawing.Point(250, 39)
        Me.TxtHex.Name = "TxtHex"
        Me.TxtHex.Size = New System.Drawing.Size(118, 23)
        Me.TxtHex.TabIndex = 2
        Me.TxtHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtOct
        '
        Me.TxtOct.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TxtOct.Location = New System.Drawing.Point(250, 66)
        Me.TxtOct.Name = "TxtOct"
        Me.TxtOct.Size = New System.Drawing.Size(118, 23)
        Me.TxtOct.TabIndex = 2
        Me.TxtOct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnAddHex
        '
        Me.BtnAddHex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddHex.Location = New System.Drawing.Point(373, 37)
        Me.BtnAddHex.Name = "BtnAddHex"
        Me.BtnAddHex.Size = New System.Drawing.Size(69, 23)
        Me.BtnAddHex.TabIndex = 0
        Me.BtnAddHex.Text = "附加"
        Me.BtnAddHex.UseVisualStyleBackColor = True
        '
        'BtnAddOct
        '
        Me.BtnAddOct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnAddOct.Location = New System.Drawing.Point(374, 66)
        Me.BtnAddOct.Name = "BtnAddOct"
        Me.BtnAddOct.Size = New System.Drawing.Size(69, 23)
        Me.BtnAddOct.TabIndex = 0
        Me.BtnAddOct.Text = "附加"
        Me.BtnAddOct.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(6, 30)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(197, 62)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "  全面支持对不可见字符的校验！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　适合于Modbus协议下的校验(ASCII模式下的LRC校验和RTU模式下的CRC16校验)。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　仅针对字符串校验，不针对文件。"
        '
        'FrmCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(448, 267)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LblOct)
        Me.Controls.Add(Me.LblHex)
        Me.Controls.Add(Me.LblDec)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnAddOct)
        Me.Controls.Add(Me.BtnAddHex)
        Me.Controls.Add(Me.BtnAddDec)
        Me.Controls.Add(Me.TxtOct)
        Me.Controls.Add(Me.TxtHex)
        Me.Controls.Add(Me.TxtDec)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "数据校验助手 - [工控通讯版]      编程:sellafen"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnCRC16 As System.Windows.Forms.Button
    Friend WithEvents TxtStr As System.Windows.Forms.TextBox
    Friend WithEvents TxtDec As System.Windows.Forms.TextBox
    Friend WithEvents BtnAddDec As System.Windows.Forms.Button
    Friend WithEvents TxtCheck As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnLRC As System.Windows.Forms.Button
    Friend WithEvents BtnCRC32 As System.Windows.Forms.Button
    Friend WithEvents BtnAbout As System.Windows.Forms.Button
    Friend WithEvents BtnClearStr As System.Windows.Forms.Button
    Friend WithEvents LblNotice As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblDec As System.Windows.Forms.Label
    Friend WithEvents LblHex As System.Windows.Forms.Label
    Friend WithEvents LblOct As System.Windows.Forms.Label
    Friend WithEvents TxtHex As System.Windows.Forms.TextBox
    Friend WithEvents TxtOct As System.Windows.Forms.TextBox
    Friend WithEvents BtnAddHex As System.Windows.Forms.Button
    Friend WithEvents BtnAddOct As System.Windows.Forms.Button
    Friend WithEvents TxtStrAll As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
