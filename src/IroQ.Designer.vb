<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IroQ
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container
        Me.Iro1 = New System.Windows.Forms.Label
        Me.Iro2 = New System.Windows.Forms.Label
        Me.Iro3 = New System.Windows.Forms.Label
        Me.Iro4 = New System.Windows.Forms.Label
        Me.Iro5 = New System.Windows.Forms.Label
        Me.Iro6 = New System.Windows.Forms.Label
        Me.Iro7 = New System.Windows.Forms.Label
        Me.Iro8 = New System.Windows.Forms.Label
        Me.Iro9 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.レベル = New System.Windows.Forms.Label
        Me.Iro2a = New System.Windows.Forms.Label
        Me.Iro1a = New System.Windows.Forms.Label
        Me.Iro3a = New System.Windows.Forms.Label
        Me.Iro4a = New System.Windows.Forms.Label
        Me.Iro5a = New System.Windows.Forms.Label
        Me.Iro6a = New System.Windows.Forms.Label
        Me.Iro7a = New System.Windows.Forms.Label
        Me.Iro8a = New System.Windows.Forms.Label
        Me.Iro9a = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnReturn = New System.Windows.Forms.Button
        Me.swReturn = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Iro1
        '
        Me.Iro1.BackColor = System.Drawing.Color.LightCyan
        Me.Iro1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro1.Location = New System.Drawing.Point(153, 120)
        Me.Iro1.Name = "Iro1"
        Me.Iro1.Size = New System.Drawing.Size(27, 23)
        Me.Iro1.TabIndex = 0
        Me.Iro1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro2
        '
        Me.Iro2.BackColor = System.Drawing.Color.LightCyan
        Me.Iro2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro2.Location = New System.Drawing.Point(208, 120)
        Me.Iro2.Name = "Iro2"
        Me.Iro2.Size = New System.Drawing.Size(27, 23)
        Me.Iro2.TabIndex = 0
        Me.Iro2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro3
        '
        Me.Iro3.BackColor = System.Drawing.Color.LightCyan
        Me.Iro3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro3.Location = New System.Drawing.Point(265, 120)
        Me.Iro3.Name = "Iro3"
        Me.Iro3.Size = New System.Drawing.Size(27, 23)
        Me.Iro3.TabIndex = 0
        Me.Iro3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro4
        '
        Me.Iro4.BackColor = System.Drawing.Color.LightCyan
        Me.Iro4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro4.Location = New System.Drawing.Point(153, 173)
        Me.Iro4.Name = "Iro4"
        Me.Iro4.Size = New System.Drawing.Size(27, 23)
        Me.Iro4.TabIndex = 0
        Me.Iro4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro5
        '
        Me.Iro5.BackColor = System.Drawing.Color.LightCyan
        Me.Iro5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro5.Location = New System.Drawing.Point(208, 173)
        Me.Iro5.Name = "Iro5"
        Me.Iro5.Size = New System.Drawing.Size(27, 23)
        Me.Iro5.TabIndex = 0
        Me.Iro5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro6
        '
        Me.Iro6.BackColor = System.Drawing.Color.LightCyan
        Me.Iro6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro6.Location = New System.Drawing.Point(265, 173)
        Me.Iro6.Name = "Iro6"
        Me.Iro6.Size = New System.Drawing.Size(27, 23)
        Me.Iro6.TabIndex = 0
        Me.Iro6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro7
        '
        Me.Iro7.BackColor = System.Drawing.Color.LightCyan
        Me.Iro7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro7.Location = New System.Drawing.Point(153, 222)
        Me.Iro7.Name = "Iro7"
        Me.Iro7.Size = New System.Drawing.Size(27, 23)
        Me.Iro7.TabIndex = 0
        Me.Iro7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro8
        '
        Me.Iro8.BackColor = System.Drawing.Color.LightCyan
        Me.Iro8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro8.Location = New System.Drawing.Point(208, 222)
        Me.Iro8.Name = "Iro8"
        Me.Iro8.Size = New System.Drawing.Size(27, 23)
        Me.Iro8.TabIndex = 0
        Me.Iro8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro9
        '
        Me.Iro9.BackColor = System.Drawing.Color.LightCyan
        Me.Iro9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro9.Location = New System.Drawing.Point(265, 222)
        Me.Iro9.Name = "Iro9"
        Me.Iro9.Size = New System.Drawing.Size(27, 23)
        Me.Iro9.TabIndex = 0
        Me.Iro9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(35, 288)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(396, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'Timer1
        '
        '
        'レベル
        '
        Me.レベル.BackColor = System.Drawing.Color.White
        Me.レベル.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.レベル.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レベル.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.レベル.Location = New System.Drawing.Point(275, 73)
        Me.レベル.Name = "レベル"
        Me.レベル.Size = New System.Drawing.Size(61, 23)
        Me.レベル.TabIndex = 2
        Me.レベル.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro2a
        '
        Me.Iro2a.AutoSize = True
        Me.Iro2a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro2a.Location = New System.Drawing.Point(209, 149)
        Me.Iro2a.Name = "Iro2a"
        Me.Iro2a.Size = New System.Drawing.Size(0, 12)
        Me.Iro2a.TabIndex = 3
        '
        'Iro1a
        '
        Me.Iro1a.AutoSize = True
        Me.Iro1a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro1a.Location = New System.Drawing.Point(154, 149)
        Me.Iro1a.Name = "Iro1a"
        Me.Iro1a.Size = New System.Drawing.Size(0, 12)
        Me.Iro1a.TabIndex = 3
        '
        'Iro3a
        '
        Me.Iro3a.AutoSize = True
        Me.Iro3a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro3a.Location = New System.Drawing.Point(266, 149)
        Me.Iro3a.Name = "Iro3a"
        Me.Iro3a.Size = New System.Drawing.Size(0, 12)
        Me.Iro3a.TabIndex = 3
        '
        'Iro4a
        '
        Me.Iro4a.AutoSize = True
        Me.Iro4a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro4a.Location = New System.Drawing.Point(154, 201)
        Me.Iro4a.Name = "Iro4a"
        Me.Iro4a.Size = New System.Drawing.Size(0, 12)
        Me.Iro4a.TabIndex = 3
        '
        'Iro5a
        '
        Me.Iro5a.AutoSize = True
        Me.Iro5a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro5a.Location = New System.Drawing.Point(209, 201)
        Me.Iro5a.Name = "Iro5a"
        Me.Iro5a.Size = New System.Drawing.Size(0, 12)
        Me.Iro5a.TabIndex = 3
        '
        'Iro6a
        '
        Me.Iro6a.AutoSize = True
        Me.Iro6a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro6a.Location = New System.Drawing.Point(266, 201)
        Me.Iro6a.Name = "Iro6a"
        Me.Iro6a.Size = New System.Drawing.Size(0, 12)
        Me.Iro6a.TabIndex = 3
        '
        'Iro7a
        '
        Me.Iro7a.AutoSize = True
        Me.Iro7a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro7a.Location = New System.Drawing.Point(108, 259)
        Me.Iro7a.Name = "Iro7a"
        Me.Iro7a.Size = New System.Drawing.Size(0, 12)
        Me.Iro7a.TabIndex = 3
        '
        'Iro8a
        '
        Me.Iro8a.AutoSize = True
        Me.Iro8a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro8a.Location = New System.Drawing.Point(163, 259)
        Me.Iro8a.Name = "Iro8a"
        Me.Iro8a.Size = New System.Drawing.Size(0, 12)
        Me.Iro8a.TabIndex = 3
        '
        'Iro9a
        '
        Me.Iro9a.AutoSize = True
        Me.Iro9a.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro9a.Location = New System.Drawing.Point(220, 259)
        Me.Iro9a.Name = "Iro9a"
        Me.Iro9a.Size = New System.Drawing.Size(0, 12)
        Me.Iro9a.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Violet
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(42, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 64)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "配色を覚えて！！"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(272, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "難易度"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(352, 32)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(79, 61)
        Me.btnReturn.TabIndex = 2
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'swReturn
        '
        Me.swReturn.AutoSize = True
        Me.swReturn.ForeColor = System.Drawing.Color.RoyalBlue
        Me.swReturn.Location = New System.Drawing.Point(375, 96)
        Me.swReturn.Name = "swReturn"
        Me.swReturn.Size = New System.Drawing.Size(0, 12)
        Me.swReturn.TabIndex = 73
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Violet
        Me.Label3.Location = New System.Drawing.Point(416, 325)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "jalrilin"
        '
        'IroQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(467, 350)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.swReturn)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Iro9a)
        Me.Controls.Add(Me.Iro8a)
        Me.Controls.Add(Me.Iro7a)
        Me.Controls.Add(Me.Iro6a)
        Me.Controls.Add(Me.Iro5a)
        Me.Controls.Add(Me.Iro4a)
        Me.Controls.Add(Me.Iro1a)
        Me.Controls.Add(Me.Iro3a)
        Me.Controls.Add(Me.Iro2a)
        Me.Controls.Add(Me.レベル)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Iro3)
        Me.Controls.Add(Me.Iro5)
        Me.Controls.Add(Me.Iro6)
        Me.Controls.Add(Me.Iro9)
        Me.Controls.Add(Me.Iro8)
        Me.Controls.Add(Me.Iro7)
        Me.Controls.Add(Me.Iro4)
        Me.Controls.Add(Me.Iro2)
        Me.Controls.Add(Me.Iro1)
        Me.MaximizeBox = False
        Me.Name = "IroQ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "色々・問題"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Iro1 As System.Windows.Forms.Label
    Friend WithEvents Iro2 As System.Windows.Forms.Label
    Friend WithEvents Iro3 As System.Windows.Forms.Label
    Friend WithEvents Iro4 As System.Windows.Forms.Label
    Friend WithEvents Iro5 As System.Windows.Forms.Label
    Friend WithEvents Iro6 As System.Windows.Forms.Label
    Friend WithEvents Iro7 As System.Windows.Forms.Label
    Friend WithEvents Iro8 As System.Windows.Forms.Label
    Friend WithEvents Iro9 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents レベル As System.Windows.Forms.Label
    Friend WithEvents Iro2a As System.Windows.Forms.Label
    Friend WithEvents Iro1a As System.Windows.Forms.Label
    Friend WithEvents Iro3a As System.Windows.Forms.Label
    Friend WithEvents Iro4a As System.Windows.Forms.Label
    Friend WithEvents Iro5a As System.Windows.Forms.Label
    Friend WithEvents Iro6a As System.Windows.Forms.Label
    Friend WithEvents Iro7a As System.Windows.Forms.Label
    Friend WithEvents Iro8a As System.Windows.Forms.Label
    Friend WithEvents Iro9a As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents swReturn As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
