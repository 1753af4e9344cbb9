<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIRYOMENU_SUB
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
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnIRYO103 = New System.Windows.Forms.Button
        Me.btnIRYO102 = New System.Windows.Forms.Button
        Me.GroupSochi = New System.Windows.Forms.GroupBox
        Me.btnIRYO106 = New System.Windows.Forms.Button
        Me.btnIRYO105 = New System.Windows.Forms.Button
        Me.btnIRYO104 = New System.Windows.Forms.Button
        Me.btnIRYO101 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupSochi.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdReturn.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdReturn.Location = New System.Drawing.Point(393, 231)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(101, 25)
        Me.cmdReturn.TabIndex = 3
        Me.cmdReturn.Text = "戻　る"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.YellowGreen
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 36)
        Me.Panel1.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "マスタメンテ"
        '
        'btnIRYO103
        '
        Me.btnIRYO103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIRYO103.Location = New System.Drawing.Point(256, 42)
        Me.btnIRYO103.Name = "btnIRYO103"
        Me.btnIRYO103.Size = New System.Drawing.Size(215, 48)
        Me.btnIRYO103.TabIndex = 1
        Me.btnIRYO103.Text = "患者マスタ"
        Me.btnIRYO103.UseVisualStyleBackColor = True
        '
        'btnIRYO102
        '
        Me.btnIRYO102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIRYO102.Location = New System.Drawing.Point(256, 108)
        Me.btnIRYO102.Name = "btnIRYO102"
        Me.btnIRYO102.Size = New System.Drawing.Size(215, 48)
        Me.btnIRYO102.TabIndex = 3
        Me.btnIRYO102.Text = "医療機関設定"
        Me.btnIRYO102.UseVisualStyleBackColor = True
        '
        'GroupSochi
        '
        Me.GroupSochi.Controls.Add(Me.btnIRYO102)
        Me.GroupSochi.Controls.Add(Me.btnIRYO106)
        Me.GroupSochi.Controls.Add(Me.btnIRYO105)
        Me.GroupSochi.Controls.Add(Me.btnIRYO104)
        Me.GroupSochi.Controls.Add(Me.btnIRYO103)
        Me.GroupSochi.Controls.Add(Me.btnIRYO101)
        Me.GroupSochi.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSochi.Location = New System.Drawing.Point(10, 41)
        Me.GroupSochi.Name = "GroupSochi"
        Me.GroupSochi.Size = New System.Drawing.Size(484, 172)
        Me.GroupSochi.TabIndex = 0
        Me.GroupSochi.TabStop = False
        '
        'btnIRYO106
        '
        Me.btnIRYO106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIRYO106.Location = New System.Drawing.Point(256, 114)
        Me.btnIRYO106.Name = "btnIRYO106"
        Me.btnIRYO106.Size = New System.Drawing.Size(215, 48)
        Me.btnIRYO106.TabIndex = 5
        Me.btnIRYO106.Text = "ログイン強制削除処理"
        Me.btnIRYO106.UseVisualStyleBackColor = True
        Me.btnIRYO106.Visible = False
        '
        'btnIRYO105
        '
        Me.btnIRYO105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIRYO105.Location = New System.Drawing.Point(256, 121)
        Me.btnIRYO105.Name = "btnIRYO105"
        Me.btnIRYO105.Size = New System.Drawing.Size(215, 35)
        Me.btnIRYO105.TabIndex = 4
        Me.btnIRYO105.Text = "紹介医師マスタ"
        Me.btnIRYO105.UseVisualStyleBackColor = True
        Me.btnIRYO105.Visible = False
        '
        'btnIRYO104
        '
        Me.btnIRYO104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIRYO104.Location = New System.Drawing.Point(10, 108)
        Me.btnIRYO104.Name = "btnIRYO104"
        Me.btnIRYO104.Size = New System.Drawing.Size(215, 48)
        Me.btnIRYO104.TabIndex = 2
        Me.btnIRYO104.Text = "医師マスタ"
        Me.btnIRYO104.UseVisualStyleBackColor = True
        '
        'btnIRYO101
        '
        Me.btnIRYO101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIRYO101.Location = New System.Drawing.Point(10, 42)
        Me.btnIRYO101.Name = "btnIRYO101"
        Me.btnIRYO101.Size = New System.Drawing.Size(215, 48)
        Me.btnIRYO101.TabIndex = 0
        Me.btnIRYO101.Text = "患者取込"
        Me.btnIRYO101.UseVisualStyleBackColor = True
        '
        'frmIRYOMENU_SUB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(507, 271)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupSochi)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmIRYOMENU_SUB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupSochi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdReturn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnIRYO103 As System.Windows.Forms.Button
    Friend WithEvents btnIRYO102 As System.Windows.Forms.Button
    Friend WithEvents GroupSochi As System.Windows.Forms.GroupBox
    Friend WithEvents btnIRYO101 As System.Windows.Forms.Button
    Friend WithEvents btnIRYO106 As System.Windows.Forms.Button
    Friend WithEvents btnIRYO105 As System.Windows.Forms.Button
    Friend WithEvents btnIRYO104 As System.Windows.Forms.Button
End Class
