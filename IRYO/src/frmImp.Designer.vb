<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImp
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImp))
        Me.cmdF12 = New System.Windows.Forms.Button
        Me.cmdF11 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblMSG3 = New System.Windows.Forms.Label
        Me.lblMSG1 = New System.Windows.Forms.Label
        Me.lblMSG2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdF12
        '
        Me.cmdF12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdF12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdF12.Location = New System.Drawing.Point(403, 262)
        Me.cmdF12.Name = "cmdF12"
        Me.cmdF12.Size = New System.Drawing.Size(84, 33)
        Me.cmdF12.TabIndex = 1004
        Me.cmdF12.Text = "終了"
        Me.cmdF12.UseVisualStyleBackColor = True
        '
        'cmdF11
        '
        Me.cmdF11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdF11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdF11.Location = New System.Drawing.Point(12, 262)
        Me.cmdF11.Name = "cmdF11"
        Me.cmdF11.Size = New System.Drawing.Size(338, 33)
        Me.cmdF11.TabIndex = 1003
        Me.cmdF11.Text = "実行"
        Me.cmdF11.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(854, 36)
        Me.Panel1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "患者データ取込"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.YellowGreen
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(-236, 569)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 25)
        Me.Label13.TabIndex = 1025
        Me.Label13.Text = "表示"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(519, 17)
        Me.Label1.TabIndex = 1026
        Me.Label1.Text = "CSVファイルより患者データを取り込みます。"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(12, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(519, 17)
        Me.Label4.TabIndex = 1027
        Me.Label4.Text = "※エラー発生の原因ともなりますので、今一度誤りがないかご確認ください。"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(12, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(519, 17)
        Me.Label5.TabIndex = 1028
        Me.Label5.Text = "また患者データに重複がある場合は、上書きされますのでご注意ください。"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(519, 23)
        Me.Label6.TabIndex = 1029
        Me.Label6.Text = "ファイルレイアウト「 ①患者番号,②氏名,③カナ,④性別,⑤生年月日,⑥郵便番号,⑦住所,⑧電話番号」"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(469, 22)
        Me.Label7.TabIndex = 1030
        Me.Label7.Text = "生年月日　：　西暦または西暦数字８桁でセット (例1)1983/05/31 (例2)19830531"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(519, 23)
        Me.Label8.TabIndex = 1031
        Me.Label8.Text = "※性別　：　男性なら1又は""男"" 女性なら2又は""女""をセット"
        '
        'lblMSG3
        '
        Me.lblMSG3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMSG3.Location = New System.Drawing.Point(209, 169)
        Me.lblMSG3.Name = "lblMSG3"
        Me.lblMSG3.Size = New System.Drawing.Size(82, 22)
        Me.lblMSG3.TabIndex = 1032
        Me.lblMSG3.Text = "件読み込み"
        Me.lblMSG3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMSG3.Visible = False
        '
        'lblMSG1
        '
        Me.lblMSG1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMSG1.ForeColor = System.Drawing.Color.Red
        Me.lblMSG1.Location = New System.Drawing.Point(121, 147)
        Me.lblMSG1.Name = "lblMSG1"
        Me.lblMSG1.Size = New System.Drawing.Size(186, 17)
        Me.lblMSG1.TabIndex = 1033
        Me.lblMSG1.Text = "処理中です…"
        Me.lblMSG1.Visible = False
        '
        'lblMSG2
        '
        Me.lblMSG2.BackColor = System.Drawing.Color.White
        Me.lblMSG2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMSG2.Location = New System.Drawing.Point(121, 169)
        Me.lblMSG2.Name = "lblMSG2"
        Me.lblMSG2.Size = New System.Drawing.Size(82, 22)
        Me.lblMSG2.TabIndex = 1034
        Me.lblMSG2.Text = "0"
        Me.lblMSG2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMSG2.Visible = False
        '
        'frmImp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(528, 313)
        Me.Controls.Add(Me.lblMSG2)
        Me.Controls.Add(Me.lblMSG1)
        Me.Controls.Add(Me.lblMSG3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdF11)
        Me.Controls.Add(Me.cmdF12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "患者データ取込"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdF12 As System.Windows.Forms.Button
    Friend WithEvents cmdF11 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblMSG3 As System.Windows.Forms.Label
    Friend WithEvents lblMSG1 As System.Windows.Forms.Label
    Friend WithEvents lblMSG2 As System.Windows.Forms.Label
End Class
