<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBase2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnPanel As System.Windows.Forms.Panel
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents lblF11 As System.Windows.Forms.Label
    Friend WithEvents lblF12 As System.Windows.Forms.Label
    Friend WithEvents lblF10 As System.Windows.Forms.Label
    Friend WithEvents btn11 As System.Windows.Forms.Button
    Friend WithEvents lblF01 As System.Windows.Forms.Label
    Friend WithEvents btn12 As System.Windows.Forms.Button

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBase2))
        Me.btnPanel = New System.Windows.Forms.Panel
        Me.btn11 = New System.Windows.Forms.Button
        Me.lblF01 = New System.Windows.Forms.Label
        Me.lblF11 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn10 = New System.Windows.Forms.Button
        Me.lblF10 = New System.Windows.Forms.Label
        Me.lblF12 = New System.Windows.Forms.Label
        Me.btn12 = New System.Windows.Forms.Button
        Me.btnPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPanel
        '
        Me.btnPanel.Controls.Add(Me.btn11)
        Me.btnPanel.Controls.Add(Me.lblF01)
        Me.btnPanel.Controls.Add(Me.lblF11)
        Me.btnPanel.Controls.Add(Me.btn1)
        Me.btnPanel.Controls.Add(Me.btn10)
        Me.btnPanel.Controls.Add(Me.lblF10)
        Me.btnPanel.Controls.Add(Me.lblF12)
        Me.btnPanel.Controls.Add(Me.btn12)
        Me.btnPanel.Location = New System.Drawing.Point(29, 649)
        Me.btnPanel.Name = "btnPanel"
        Me.btnPanel.Size = New System.Drawing.Size(452, 52)
        Me.btnPanel.TabIndex = 231
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11.Location = New System.Drawing.Point(277, 20)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(83, 30)
        Me.btn11.TabIndex = 254
        Me.btn11.TabStop = False
        Me.btn11.UseVisualStyleBackColor = True
        '
        'lblF01
        '
        Me.lblF01.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF01.ForeColor = System.Drawing.Color.White
        Me.lblF01.Location = New System.Drawing.Point(18, 3)
        Me.lblF01.Name = "lblF01"
        Me.lblF01.Size = New System.Drawing.Size(82, 18)
        Me.lblF01.TabIndex = 255
        Me.lblF01.Text = "F1"
        Me.lblF01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF11
        '
        Me.lblF11.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF11.ForeColor = System.Drawing.Color.White
        Me.lblF11.Location = New System.Drawing.Point(278, 3)
        Me.lblF11.Name = "lblF11"
        Me.lblF11.Size = New System.Drawing.Size(82, 18)
        Me.lblF11.TabIndex = 253
        Me.lblF11.Text = "F11"
        Me.lblF11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!)
        Me.btn1.Location = New System.Drawing.Point(18, 20)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(83, 30)
        Me.btn1.TabIndex = 5
        Me.btn1.TabStop = False
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!)
        Me.btn10.Location = New System.Drawing.Point(194, 20)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(83, 30)
        Me.btn10.TabIndex = 9
        Me.btn10.TabStop = False
        Me.btn10.UseVisualStyleBackColor = True
        '
        'lblF10
        '
        Me.lblF10.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF10.ForeColor = System.Drawing.Color.White
        Me.lblF10.Location = New System.Drawing.Point(195, 3)
        Me.lblF10.Name = "lblF10"
        Me.lblF10.Size = New System.Drawing.Size(82, 18)
        Me.lblF10.TabIndex = 250
        Me.lblF10.Text = "F10"
        Me.lblF10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF12
        '
        Me.lblF12.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lblF12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblF12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblF12.ForeColor = System.Drawing.Color.White
        Me.lblF12.Location = New System.Drawing.Point(361, 3)
        Me.lblF12.Name = "lblF12"
        Me.lblF12.Size = New System.Drawing.Size(82, 18)
        Me.lblF12.TabIndex = 252
        Me.lblF12.Text = "F12"
        Me.lblF12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn12
        '
        Me.btn12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!)
        Me.btn12.Location = New System.Drawing.Point(360, 20)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(83, 30)
        Me.btn12.TabIndex = 11
        Me.btn12.TabStop = False
        Me.btn12.UseVisualStyleBackColor = True
        '
        'FormBase2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(526, 704)
        Me.Controls.Add(Me.btnPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBase2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "診断書作成ソフト"
        Me.btnPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
