Partial Class FormBase
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBase))
        Me.lblSysTime = New System.Windows.Forms.Label
        Me.lblSysDate = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnPanel = New System.Windows.Forms.Panel
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn10 = New System.Windows.Forms.Button
        Me.btn11 = New System.Windows.Forms.Button
        Me.btn12 = New System.Windows.Forms.Button
        Me.lblF11 = New System.Windows.Forms.Label
        Me.lblF12 = New System.Windows.Forms.Label
        Me.lblF1 = New System.Windows.Forms.Label
        Me.lblF2 = New System.Windows.Forms.Label
        Me.lblF3 = New System.Windows.Forms.Label
        Me.lblF6 = New System.Windows.Forms.Label
        Me.lblF5 = New System.Windows.Forms.Label
        Me.lblF4 = New System.Windows.Forms.Label
        Me.lblF7 = New System.Windows.Forms.Label
        Me.lblF8 = New System.Windows.Forms.Label
        Me.lblF9 = New System.Windows.Forms.Label
        Me.lblF10 = New System.Windows.Forms.Label
        Me.lblOperatorName = New System.Windows.Forms.Label
        Me.lblOperator = New System.Windows.Forms.Label
        Me.lblMode = New System.Windows.Forms.Label
        Me.pnlMode = New System.Windows.Forms.Panel
        Me.lblDoctorName = New System.Windows.Forms.Label
        Me.lblDoctor = New System.Windows.Forms.Label
        Me.lblPGID = New System.Windows.Forms.Label
        Me.btnPanel.SuspendLayout()
        Me.pnlMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSysTime
        '
        Me.lblSysTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblSysTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSysTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSysTime.ForeColor = System.Drawing.Color.White
        Me.lblSysTime.Location = New System.Drawing.Point(733, 19)
        Me.lblSysTime.Name = "lblSysTime"
        Me.lblSysTime.Size = New System.Drawing.Size(57, 20)
        Me.lblSysTime.TabIndex = 227
        Me.lblSysTime.Text = "HH:NN"
        Me.lblSysTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSysTime.Visible = False
        '
        'lblSysDate
        '
        Me.lblSysDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblSysDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSysDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSysDate.ForeColor = System.Drawing.Color.White
        Me.lblSysDate.Location = New System.Drawing.Point(626, 19)
        Me.lblSysDate.Name = "lblSysDate"
        Me.lblSysDate.Size = New System.Drawing.Size(112, 20)
        Me.lblSysDate.TabIndex = 226
        Me.lblSysDate.Text = "YYYY/MM/DD"
        Me.lblSysDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSysDate.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(0, 1)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(1024, 44)
        Me.lblTitle.TabIndex = 229
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPanel
        '
        Me.btnPanel.Controls.Add(Me.btn4)
        Me.btnPanel.Controls.Add(Me.btn3)
        Me.btnPanel.Controls.Add(Me.btn2)
        Me.btnPanel.Controls.Add(Me.btn1)
        Me.btnPanel.Controls.Add(Me.btn7)
        Me.btnPanel.Controls.Add(Me.btn5)
        Me.btnPanel.Controls.Add(Me.btn8)
        Me.btnPanel.Controls.Add(Me.btn6)
        Me.btnPanel.Controls.Add(Me.btn9)
        Me.btnPanel.Controls.Add(Me.btn10)
        Me.btnPanel.Controls.Add(Me.btn11)
        Me.btnPanel.Controls.Add(Me.btn12)
        Me.btnPanel.Controls.Add(Me.lblF11)
        Me.btnPanel.Controls.Add(Me.lblF12)
        Me.btnPanel.Controls.Add(Me.lblF1)
        Me.btnPanel.Controls.Add(Me.lblF2)
        Me.btnPanel.Controls.Add(Me.lblF3)
        Me.btnPanel.Controls.Add(Me.lblF6)
        Me.btnPanel.Controls.Add(Me.lblF5)
        Me.btnPanel.Controls.Add(Me.lblF4)
        Me.btnPanel.Controls.Add(Me.lblF7)
        Me.btnPanel.Controls.Add(Me.lblF8)
        Me.btnPanel.Controls.Add(Me.lblF9)
        Me.btnPanel.Controls.Add(Me.lblF10)
        Me.btnPanel.Location = New System.Drawing.Point(8, 652)
        Me.btnPanel.Name = "btnPanel"
        Me.btnPanel.Size = New System.Drawing.Size(1004, 52)
        Me.btnPanel.TabIndex = 231
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn4.Location = New System.Drawing.Point(252, 18)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(83, 30)
        Me.btn4.TabIndex = 3
        Me.btn4.TabStop = False
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn3.Location = New System.Drawing.Point(169, 18)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(83, 30)
        Me.btn3.TabIndex = 2
        Me.btn3.TabStop = False
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn2.Location = New System.Drawing.Point(86, 18)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(83, 30)
        Me.btn2.TabIndex = 1
        Me.btn2.TabStop = False
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn1.Location = New System.Drawing.Point(3, 18)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(83, 30)
        Me.btn1.TabIndex = 0
        Me.btn1.TabStop = False
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7.Location = New System.Drawing.Point(501, 18)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(83, 30)
        Me.btn7.TabIndex = 6
        Me.btn7.TabStop = False
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn5.Location = New System.Drawing.Point(335, 18)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(83, 30)
        Me.btn5.TabIndex = 4
        Me.btn5.TabStop = False
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8.Location = New System.Drawing.Point(584, 18)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(83, 30)
        Me.btn8.TabIndex = 7
        Me.btn8.TabStop = False
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn6.Location = New System.Drawing.Point(418, 18)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(83, 30)
        Me.btn6.TabIndex = 5
        Me.btn6.TabStop = False
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9.Location = New System.Drawing.Point(667, 18)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(83, 30)
        Me.btn9.TabIndex = 8
        Me.btn9.TabStop = False
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10.Location = New System.Drawing.Point(750, 18)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(83, 30)
        Me.btn10.TabIndex = 9
        Me.btn10.TabStop = False
        Me.btn10.UseVisualStyleBackColor = False
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11.Location = New System.Drawing.Point(833, 18)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(83, 30)
        Me.btn11.TabIndex = 10
        Me.btn11.TabStop = False
        Me.btn11.UseVisualStyleBackColor = False
        '
        'btn12
        '
        Me.btn12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12.Location = New System.Drawing.Point(916, 18)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(83, 30)
        Me.btn12.TabIndex = 11
        Me.btn12.TabStop = False
        Me.btn12.UseVisualStyleBackColor = False
        '
        'lblF11
        '
        Me.lblF11.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF11.ForeColor = System.Drawing.Color.White
        Me.lblF11.Location = New System.Drawing.Point(833, 2)
        Me.lblF11.Name = "lblF11"
        Me.lblF11.Size = New System.Drawing.Size(82, 18)
        Me.lblF11.TabIndex = 249
        Me.lblF11.Text = "F11"
        Me.lblF11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF12
        '
        Me.lblF12.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF12.ForeColor = System.Drawing.Color.White
        Me.lblF12.Location = New System.Drawing.Point(916, 2)
        Me.lblF12.Name = "lblF12"
        Me.lblF12.Size = New System.Drawing.Size(82, 18)
        Me.lblF12.TabIndex = 248
        Me.lblF12.Text = "F12"
        Me.lblF12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF1
        '
        Me.lblF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF1.ForeColor = System.Drawing.Color.White
        Me.lblF1.Location = New System.Drawing.Point(3, 2)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(82, 18)
        Me.lblF1.TabIndex = 242
        Me.lblF1.Text = "F1"
        Me.lblF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF2
        '
        Me.lblF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF2.ForeColor = System.Drawing.Color.White
        Me.lblF2.Location = New System.Drawing.Point(86, 2)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(82, 18)
        Me.lblF2.TabIndex = 241
        Me.lblF2.Text = "F2"
        Me.lblF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF3
        '
        Me.lblF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF3.ForeColor = System.Drawing.Color.White
        Me.lblF3.Location = New System.Drawing.Point(169, 2)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(82, 18)
        Me.lblF3.TabIndex = 243
        Me.lblF3.Text = "F3"
        Me.lblF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF6
        '
        Me.lblF6.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF6.ForeColor = System.Drawing.Color.White
        Me.lblF6.Location = New System.Drawing.Point(418, 2)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Size = New System.Drawing.Size(82, 18)
        Me.lblF6.TabIndex = 245
        Me.lblF6.Text = "F6"
        Me.lblF6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF5
        '
        Me.lblF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF5.ForeColor = System.Drawing.Color.White
        Me.lblF5.Location = New System.Drawing.Point(335, 2)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(82, 18)
        Me.lblF5.TabIndex = 244
        Me.lblF5.Text = "F5"
        Me.lblF5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF4
        '
        Me.lblF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF4.ForeColor = System.Drawing.Color.White
        Me.lblF4.Location = New System.Drawing.Point(252, 2)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(82, 18)
        Me.lblF4.TabIndex = 237
        Me.lblF4.Text = "F4"
        Me.lblF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF7
        '
        Me.lblF7.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF7.ForeColor = System.Drawing.Color.White
        Me.lblF7.Location = New System.Drawing.Point(501, 2)
        Me.lblF7.Name = "lblF7"
        Me.lblF7.Size = New System.Drawing.Size(82, 18)
        Me.lblF7.TabIndex = 236
        Me.lblF7.Text = "F7"
        Me.lblF7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF8
        '
        Me.lblF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF8.ForeColor = System.Drawing.Color.White
        Me.lblF8.Location = New System.Drawing.Point(584, 2)
        Me.lblF8.Name = "lblF8"
        Me.lblF8.Size = New System.Drawing.Size(82, 18)
        Me.lblF8.TabIndex = 238
        Me.lblF8.Text = "F8"
        Me.lblF8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF9
        '
        Me.lblF9.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF9.ForeColor = System.Drawing.Color.White
        Me.lblF9.Location = New System.Drawing.Point(667, 2)
        Me.lblF9.Name = "lblF9"
        Me.lblF9.Size = New System.Drawing.Size(82, 18)
        Me.lblF9.TabIndex = 240
        Me.lblF9.Text = "F9"
        Me.lblF9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF10
        '
        Me.lblF10.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF10.ForeColor = System.Drawing.Color.White
        Me.lblF10.Location = New System.Drawing.Point(750, 2)
        Me.lblF10.Name = "lblF10"
        Me.lblF10.Size = New System.Drawing.Size(82, 18)
        Me.lblF10.TabIndex = 239
        Me.lblF10.Text = "F10"
        Me.lblF10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOperatorName
        '
        Me.lblOperatorName.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblOperatorName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperatorName.ForeColor = System.Drawing.Color.White
        Me.lblOperatorName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperatorName.Location = New System.Drawing.Point(847, 3)
        Me.lblOperatorName.Name = "lblOperatorName"
        Me.lblOperatorName.Size = New System.Drawing.Size(153, 19)
        Me.lblOperatorName.TabIndex = 233
        Me.lblOperatorName.Text = "XXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblOperatorName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperatorName.Visible = False
        '
        'lblOperator
        '
        Me.lblOperator.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblOperator.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperator.ForeColor = System.Drawing.Color.White
        Me.lblOperator.Location = New System.Drawing.Point(790, 3)
        Me.lblOperator.Name = "lblOperator"
        Me.lblOperator.Size = New System.Drawing.Size(57, 19)
        Me.lblOperator.TabIndex = 232
        Me.lblOperator.Text = "XXXXXXXX"
        Me.lblOperator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperator.Visible = False
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMode.ForeColor = System.Drawing.Color.White
        Me.lblMode.Location = New System.Drawing.Point(2, 3)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(23, 24)
        Me.lblMode.TabIndex = 243
        Me.lblMode.Text = " "
        '
        'pnlMode
        '
        Me.pnlMode.BackColor = System.Drawing.Color.YellowGreen
        Me.pnlMode.Controls.Add(Me.lblMode)
        Me.pnlMode.ForeColor = System.Drawing.Color.White
        Me.pnlMode.Location = New System.Drawing.Point(897, 49)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(116, 31)
        Me.pnlMode.TabIndex = 246
        '
        'lblDoctorName
        '
        Me.lblDoctorName.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblDoctorName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoctorName.ForeColor = System.Drawing.Color.White
        Me.lblDoctorName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoctorName.Location = New System.Drawing.Point(847, 24)
        Me.lblDoctorName.Name = "lblDoctorName"
        Me.lblDoctorName.Size = New System.Drawing.Size(153, 19)
        Me.lblDoctorName.TabIndex = 248
        Me.lblDoctorName.Text = "XXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblDoctorName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoctorName.Visible = False
        '
        'lblDoctor
        '
        Me.lblDoctor.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblDoctor.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoctor.ForeColor = System.Drawing.Color.White
        Me.lblDoctor.Location = New System.Drawing.Point(790, 24)
        Me.lblDoctor.Name = "lblDoctor"
        Me.lblDoctor.Size = New System.Drawing.Size(57, 19)
        Me.lblDoctor.TabIndex = 232
        Me.lblDoctor.Text = "XXXXXXXX"
        Me.lblDoctor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDoctor.Visible = False
        '
        'lblPGID
        '
        Me.lblPGID.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblPGID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPGID.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblPGID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPGID.Location = New System.Drawing.Point(626, 4)
        Me.lblPGID.Name = "lblPGID"
        Me.lblPGID.Size = New System.Drawing.Size(92, 20)
        Me.lblPGID.TabIndex = 249
        Me.lblPGID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPGID.Visible = False
        '
        'FormBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 704)
        Me.Controls.Add(Me.lblPGID)
        Me.Controls.Add(Me.lblDoctorName)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.lblOperatorName)
        Me.Controls.Add(Me.lblDoctor)
        Me.Controls.Add(Me.lblOperator)
        Me.Controls.Add(Me.btnPanel)
        Me.Controls.Add(Me.lblSysTime)
        Me.Controls.Add(Me.lblSysDate)
        Me.Controls.Add(Me.lblTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "患者検索ソフト"
        Me.btnPanel.ResumeLayout(False)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlMode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblSysTime As System.Windows.Forms.Label
    Friend WithEvents lblSysDate As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnPanel As System.Windows.Forms.Panel
    Friend WithEvents lblF11 As System.Windows.Forms.Label
    Friend WithEvents lblF12 As System.Windows.Forms.Label
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents lblF1 As System.Windows.Forms.Label
    Friend WithEvents lblF2 As System.Windows.Forms.Label
    Friend WithEvents lblF3 As System.Windows.Forms.Label
    Friend WithEvents lblF6 As System.Windows.Forms.Label
    Friend WithEvents lblF5 As System.Windows.Forms.Label
    Friend WithEvents lblF4 As System.Windows.Forms.Label
    Friend WithEvents lblF7 As System.Windows.Forms.Label
    Friend WithEvents lblF8 As System.Windows.Forms.Label
    Friend WithEvents lblF9 As System.Windows.Forms.Label
    Friend WithEvents lblF10 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents btn11 As System.Windows.Forms.Button
    Friend WithEvents lblOperatorName As System.Windows.Forms.Label
    Friend WithEvents lblOperator As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents lblDoctorName As System.Windows.Forms.Label
    Friend WithEvents lblDoctor As System.Windows.Forms.Label
    Friend WithEvents lblPGID As System.Windows.Forms.Label
    Friend WithEvents btn12 As System.Windows.Forms.Button

End Class
