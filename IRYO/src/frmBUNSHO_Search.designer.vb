<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBUNSHO_Search
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtYMD_E = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtYMD_S = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtKANJA = New System.Windows.Forms.TextBox
        Me.lblKanja = New System.Windows.Forms.Label
        Me.btnFilter = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.dgBunsho = New DorvaVex.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridShuuseiYMD = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridShuusei_J = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridKanja = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridKanjaNm = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridDoctor = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridDoctorNm = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridCode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.cmdFilSet = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgBunsho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(656, 482)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(99, 25)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.TabStop = False
        Me.cmdCancel.Text = "終　了"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtYMD_E)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtYMD_S)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtKANJA)
        Me.GroupBox1.Controls.Add(Me.lblKanja)
        Me.GroupBox1.Controls.Add(Me.btnFilter)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(5, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(750, 58)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "【条件指定】"
        '
        'txtYMD_E
        '
        Me.txtYMD_E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYMD_E.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtYMD_E.Location = New System.Drawing.Point(221, 21)
        Me.txtYMD_E.Name = "txtYMD_E"
        Me.txtYMD_E.Size = New System.Drawing.Size(90, 22)
        Me.txtYMD_E.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(193, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 15)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "～"
        '
        'txtYMD_S
        '
        Me.txtYMD_S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYMD_S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtYMD_S.Location = New System.Drawing.Point(98, 21)
        Me.txtYMD_S.Name = "txtYMD_S"
        Me.txtYMD_S.Size = New System.Drawing.Size(90, 22)
        Me.txtYMD_S.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(9, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "最終更新日"
        '
        'txtKANJA
        '
        Me.txtKANJA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKANJA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKANJA.Location = New System.Drawing.Point(382, 21)
        Me.txtKANJA.Name = "txtKANJA"
        Me.txtKANJA.Size = New System.Drawing.Size(90, 22)
        Me.txtKANJA.TabIndex = 2
        '
        'lblKanja
        '
        Me.lblKanja.AutoSize = True
        Me.lblKanja.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanja.ForeColor = System.Drawing.Color.Black
        Me.lblKanja.Location = New System.Drawing.Point(324, 25)
        Me.lblKanja.Name = "lblKanja"
        Me.lblKanja.Size = New System.Drawing.Size(55, 15)
        Me.lblKanja.TabIndex = 11
        Me.lblKanja.Text = "患　者"
        '
        'btnFilter
        '
        Me.btnFilter.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFilter.ForeColor = System.Drawing.Color.Black
        Me.btnFilter.Location = New System.Drawing.Point(654, 20)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(80, 25)
        Me.btnFilter.TabIndex = 4
        Me.btnFilter.Text = "実行"
        Me.btnFilter.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1010, 36)
        Me.Panel1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "診断書検索"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGreen
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(203, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 20)
        Me.Label4.TabIndex = 251
        Me.Label4.Text = "患　　　者"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGreen
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(438, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(234, 20)
        Me.Label5.TabIndex = 252
        Me.Label5.Text = "医　　　師"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGreen
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 253
        Me.Label6.Text = "最終更新日"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightGreen
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(673, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 20)
        Me.Label10.TabIndex = 254
        Me.Label10.Text = "文書番号"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgBunsho
        '
        Me.dgBunsho.CaptionBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.dgBunsho.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgBunsho.CaptionVisible = False
        Me.dgBunsho.CausesValidation = False
        Me.dgBunsho.ColumnHeadersVisible = False
        Me.dgBunsho.DataMember = ""
        Me.dgBunsho.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgBunsho.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgBunsho.Location = New System.Drawing.Point(5, 126)
        Me.dgBunsho.Name = "dgBunsho"
        Me.dgBunsho.ParentRowsVisible = False
        Me.dgBunsho.ReadOnly = True
        Me.dgBunsho.RowHeadersVisible = False
        Me.dgBunsho.RowSelectMode = False
        Me.dgBunsho.Size = New System.Drawing.Size(750, 350)
        Me.dgBunsho.TabIndex = 0
        Me.dgBunsho.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgBunsho
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridShuuseiYMD, Me.DataGridShuusei_J, Me.DataGridKanja, Me.DataGridKanjaNm, Me.DataGridDoctor, Me.DataGridDoctorNm, Me.DataGridCode})
        Me.DataGridTableStyle1.HeaderFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "TableBunsho"
        Me.DataGridTableStyle1.RowHeadersVisible = False
        '
        'DataGridShuuseiYMD
        '
        Me.DataGridShuuseiYMD.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridShuuseiYMD.Format = ""
        Me.DataGridShuuseiYMD.FormatInfo = Nothing
        Me.DataGridShuuseiYMD.MappingName = "SHUUSEI_H"
        Me.DataGridShuuseiYMD.ReadOnly = True
        Me.DataGridShuuseiYMD.Width = 89
        '
        'DataGridShuusei_J
        '
        Me.DataGridShuusei_J.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridShuusei_J.Format = ""
        Me.DataGridShuusei_J.FormatInfo = Nothing
        Me.DataGridShuusei_J.MappingName = "SHUUSEI_J"
        Me.DataGridShuusei_J.ReadOnly = True
        Me.DataGridShuusei_J.Width = 107
        '
        'DataGridKanja
        '
        Me.DataGridKanja.Format = ""
        Me.DataGridKanja.FormatInfo = Nothing
        Me.DataGridKanja.MappingName = "KANJYA_NO"
        Me.DataGridKanja.ReadOnly = True
        Me.DataGridKanja.Width = 75
        '
        'DataGridKanjaNm
        '
        Me.DataGridKanjaNm.Format = ""
        Me.DataGridKanjaNm.FormatInfo = Nothing
        Me.DataGridKanjaNm.MappingName = "Name"
        Me.DataGridKanjaNm.ReadOnly = True
        Me.DataGridKanjaNm.Width = 160
        '
        'DataGridDoctor
        '
        Me.DataGridDoctor.Format = ""
        Me.DataGridDoctor.FormatInfo = Nothing
        Me.DataGridDoctor.MappingName = "ISHI_CODE"
        Me.DataGridDoctor.ReadOnly = True
        Me.DataGridDoctor.Width = 0
        '
        'DataGridDoctorNm
        '
        Me.DataGridDoctorNm.Format = ""
        Me.DataGridDoctorNm.FormatInfo = Nothing
        Me.DataGridDoctorNm.MappingName = "MOTO_ISHI"
        Me.DataGridDoctorNm.ReadOnly = True
        Me.DataGridDoctorNm.Width = 235
        '
        'DataGridCode
        '
        Me.DataGridCode.Format = ""
        Me.DataGridCode.FormatInfo = Nothing
        Me.DataGridCode.MappingName = "BUNSHO_NO"
        Me.DataGridCode.ReadOnly = True
        Me.DataGridCode.Width = 80
        '
        'cmdFilSet
        '
        Me.cmdFilSet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFilSet.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFilSet.Location = New System.Drawing.Point(11, 483)
        Me.cmdFilSet.Name = "cmdFilSet"
        Me.cmdFilSet.Size = New System.Drawing.Size(99, 25)
        Me.cmdFilSet.TabIndex = 4
        Me.cmdFilSet.TabStop = False
        Me.cmdFilSet.Text = "F5:条件指定"
        Me.cmdFilSet.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGreen
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(96, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 20)
        Me.Label1.TabIndex = 257
        Me.Label1.Text = "最終更新時刻"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBUNSHO_Search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(758, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdFilSet)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgBunsho)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmBUNSHO_Search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgBunsho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKANJA As System.Windows.Forms.TextBox
    Friend WithEvents lblKanja As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents dgBunsho As DorvaVex.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridCode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridKanja As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridDoctor As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents txtYMD_E As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtYMD_S As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridShuuseiYMD As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataGridKanjaNm As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridDoctorNm As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents cmdFilSet As System.Windows.Forms.Button
    Friend WithEvents DataGridShuusei_J As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
