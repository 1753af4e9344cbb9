<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKANJA_Search
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtBirth = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.pnlSex = New System.Windows.Forms.Panel
        Me.rbtTowanai = New System.Windows.Forms.RadioButton
        Me.rbtWomen = New System.Windows.Forms.RadioButton
        Me.rbtMen = New System.Windows.Forms.RadioButton
        Me.txtKANA = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFilter = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.dgKanja = New DorvaVex.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridCode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridKana = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridSex = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBirth = New System.Windows.Forms.DataGridTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        Me.pnlSex.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgKanja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(655, 454)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(99, 25)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.TabStop = False
        Me.cmdCancel.Text = "終　了"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtBirth)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.pnlSex)
        Me.GroupBox1.Controls.Add(Me.txtKANA)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnFilter)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(742, 79)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "【条件指定】"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 15)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "性　　別"
        '
        'txtBirth
        '
        Me.txtBirth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBirth.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBirth.Location = New System.Drawing.Point(405, 49)
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.Size = New System.Drawing.Size(87, 22)
        Me.txtBirth.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(328, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 15)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "生年月日"
        '
        'pnlSex
        '
        Me.pnlSex.Controls.Add(Me.rbtTowanai)
        Me.pnlSex.Controls.Add(Me.rbtWomen)
        Me.pnlSex.Controls.Add(Me.rbtMen)
        Me.pnlSex.Location = New System.Drawing.Point(86, 46)
        Me.pnlSex.Name = "pnlSex"
        Me.pnlSex.Size = New System.Drawing.Size(211, 28)
        Me.pnlSex.TabIndex = 2
        '
        'rbtTowanai
        '
        Me.rbtTowanai.AutoSize = True
        Me.rbtTowanai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbtTowanai.Location = New System.Drawing.Point(114, 7)
        Me.rbtTowanai.Name = "rbtTowanai"
        Me.rbtTowanai.Size = New System.Drawing.Size(81, 17)
        Me.rbtTowanai.TabIndex = 2
        Me.rbtTowanai.TabStop = True
        Me.rbtTowanai.Text = "問わない"
        Me.rbtTowanai.UseVisualStyleBackColor = True
        '
        'rbtWomen
        '
        Me.rbtWomen.AutoSize = True
        Me.rbtWomen.ForeColor = System.Drawing.Color.Red
        Me.rbtWomen.Location = New System.Drawing.Point(66, 7)
        Me.rbtWomen.Name = "rbtWomen"
        Me.rbtWomen.Size = New System.Drawing.Size(39, 17)
        Me.rbtWomen.TabIndex = 1
        Me.rbtWomen.TabStop = True
        Me.rbtWomen.Text = "女"
        Me.rbtWomen.UseVisualStyleBackColor = True
        '
        'rbtMen
        '
        Me.rbtMen.AutoSize = True
        Me.rbtMen.Location = New System.Drawing.Point(11, 8)
        Me.rbtMen.Name = "rbtMen"
        Me.rbtMen.Size = New System.Drawing.Size(39, 17)
        Me.rbtMen.TabIndex = 0
        Me.rbtMen.TabStop = True
        Me.rbtMen.Text = "男"
        Me.rbtMen.UseVisualStyleBackColor = True
        '
        'txtKANA
        '
        Me.txtKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKANA.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKANA.Location = New System.Drawing.Point(391, 21)
        Me.txtKANA.Name = "txtKANA"
        Me.txtKANA.Size = New System.Drawing.Size(230, 22)
        Me.txtKANA.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(328, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "ｶﾅ名称"
        '
        'txtCode
        '
        Me.txtCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCode.Location = New System.Drawing.Point(71, 21)
        Me.txtCode.MaxLength = 10
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(90, 22)
        Me.txtCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "コード"
        '
        'btnFilter
        '
        Me.btnFilter.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFilter.ForeColor = System.Drawing.Color.Black
        Me.btnFilter.Location = New System.Drawing.Point(638, 46)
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
        Me.Panel1.Size = New System.Drawing.Size(847, 36)
        Me.Panel1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "患者検索"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGreen
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 20)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "コード"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGreen
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(107, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(235, 20)
        Me.Label4.TabIndex = 251
        Me.Label4.Text = "名　　　称"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGreen
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(343, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(204, 20)
        Me.Label5.TabIndex = 252
        Me.Label5.Text = "カナ名称"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightGreen
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(548, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 20)
        Me.Label7.TabIndex = 253
        Me.Label7.Text = "性別"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightGreen
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(596, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 20)
        Me.Label8.TabIndex = 254
        Me.Label8.Text = "生年月日"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgKanja
        '
        Me.dgKanja.CaptionBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.dgKanja.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgKanja.CaptionVisible = False
        Me.dgKanja.CausesValidation = False
        Me.dgKanja.ColumnHeadersVisible = False
        Me.dgKanja.DataMember = ""
        Me.dgKanja.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgKanja.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgKanja.Location = New System.Drawing.Point(12, 146)
        Me.dgKanja.Name = "dgKanja"
        Me.dgKanja.ParentRowsVisible = False
        Me.dgKanja.ReadOnly = True
        Me.dgKanja.RowHeadersVisible = False
        Me.dgKanja.RowSelectMode = False
        Me.dgKanja.Size = New System.Drawing.Size(742, 303)
        Me.dgKanja.TabIndex = 0
        Me.dgKanja.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgKanja
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridCode, Me.DataGridName, Me.DataGridKana, Me.DataGridSex, Me.DataGridBirth})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "TableKanja"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeadersVisible = False
        '
        'DataGridCode
        '
        Me.DataGridCode.Format = ""
        Me.DataGridCode.FormatInfo = Nothing
        Me.DataGridCode.MappingName = "CODE"
        Me.DataGridCode.NullText = ""
        Me.DataGridCode.ReadOnly = True
        Me.DataGridCode.Width = 93
        '
        'DataGridName
        '
        Me.DataGridName.Format = ""
        Me.DataGridName.FormatInfo = Nothing
        Me.DataGridName.MappingName = "KANJA_NANE"
        Me.DataGridName.NullText = ""
        Me.DataGridName.ReadOnly = True
        Me.DataGridName.Width = 236
        '
        'DataGridKana
        '
        Me.DataGridKana.Format = ""
        Me.DataGridKana.FormatInfo = Nothing
        Me.DataGridKana.MappingName = "KANA_NAME"
        Me.DataGridKana.NullText = ""
        Me.DataGridKana.ReadOnly = True
        Me.DataGridKana.Width = 205
        '
        'DataGridSex
        '
        Me.DataGridSex.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridSex.Format = ""
        Me.DataGridSex.FormatInfo = Nothing
        Me.DataGridSex.MappingName = "SEIBETSU"
        Me.DataGridSex.NullText = ""
        Me.DataGridSex.ReadOnly = True
        Me.DataGridSex.Width = 48
        '
        'DataGridBirth
        '
        Me.DataGridBirth.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBirth.Format = ""
        Me.DataGridBirth.FormatInfo = Nothing
        Me.DataGridBirth.MappingName = "BIRTH"
        Me.DataGridBirth.NullText = ""
        Me.DataGridBirth.ReadOnly = True
        Me.DataGridBirth.Width = 128
        '
        'frmKANJA_Search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(765, 486)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgKanja)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmKANJA_Search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlSex.ResumeLayout(False)
        Me.pnlSex.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgKanja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKANA As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents dgKanja As DorvaVex.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridCode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridKana As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtBirth As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnlSex As System.Windows.Forms.Panel
    Friend WithEvents rbtTowanai As System.Windows.Forms.RadioButton
    Friend WithEvents rbtWomen As System.Windows.Forms.RadioButton
    Friend WithEvents rbtMen As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridSex As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridBirth As System.Windows.Forms.DataGridTextBoxColumn
End Class
