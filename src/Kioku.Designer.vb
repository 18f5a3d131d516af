<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kioku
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
        Me.components = New System.ComponentModel.Container()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.名前 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.難易度 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.問題欄 = New System.Windows.Forms.Label()
        Me.解答欄 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnChk = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.所要時間 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.メッセージ = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.LogData1 = New StopB.LogData()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(28, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 19)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "挑戦者氏名"
        '
        '名前
        '
        Me.名前.BackColor = System.Drawing.Color.LightCyan
        Me.名前.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.名前.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.名前.Location = New System.Drawing.Point(139, 106)
        Me.名前.MaxLength = 10
        Me.名前.Name = "名前"
        Me.名前.Size = New System.Drawing.Size(194, 26)
        Me.名前.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Violet
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(30, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(325, 61)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "記憶力トレーニング"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(388, 27)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(98, 27)
        Me.btnReturn.TabIndex = 6
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.LightCyan
        Me.btnStart.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnStart.Location = New System.Drawing.Point(30, 166)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(458, 33)
        Me.btnStart.TabIndex = 3
        Me.btnStart.Text = "ﾄﾚｰﾆﾝｸﾞ開始"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(189, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(266, 19)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "1：簡単，2：やや簡単，3：普通，4：やや難，5：難"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '難易度
        '
        Me.難易度.BackColor = System.Drawing.Color.LightCyan
        Me.難易度.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.難易度.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.難易度.Location = New System.Drawing.Point(139, 134)
        Me.難易度.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.難易度.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.難易度.Name = "難易度"
        Me.難易度.Size = New System.Drawing.Size(44, 26)
        Me.難易度.TabIndex = 2
        Me.難易度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.難易度.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 18)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "難易度設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '問題欄
        '
        Me.問題欄.BackColor = System.Drawing.Color.White
        Me.問題欄.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.問題欄.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.問題欄.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.問題欄.Location = New System.Drawing.Point(46, 221)
        Me.問題欄.Name = "問題欄"
        Me.問題欄.Size = New System.Drawing.Size(428, 27)
        Me.問題欄.TabIndex = 27
        Me.問題欄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '解答欄
        '
        Me.解答欄.BackColor = System.Drawing.Color.LightCyan
        Me.解答欄.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解答欄.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.解答欄.Location = New System.Drawing.Point(46, 274)
        Me.解答欄.Name = "解答欄"
        Me.解答欄.Size = New System.Drawing.Size(428, 26)
        Me.解答欄.TabIndex = 4
        '
        'Timer1
        '
        '
        'btnChk
        '
        Me.btnChk.BackColor = System.Drawing.Color.LightCyan
        Me.btnChk.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnChk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnChk.Location = New System.Drawing.Point(30, 310)
        Me.btnChk.Name = "btnChk"
        Me.btnChk.Size = New System.Drawing.Size(172, 54)
        Me.btnChk.TabIndex = 5
        Me.btnChk.Text = "解答チェック"
        Me.btnChk.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(214, 314)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "所要時間"
        '
        '所要時間
        '
        Me.所要時間.BackColor = System.Drawing.Color.White
        Me.所要時間.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.所要時間.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所要時間.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.所要時間.Location = New System.Drawing.Point(324, 313)
        Me.所要時間.Name = "所要時間"
        Me.所要時間.Size = New System.Drawing.Size(164, 23)
        Me.所要時間.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(214, 341)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 23)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "チェック結果"
        '
        'メッセージ
        '
        Me.メッセージ.BackColor = System.Drawing.Color.White
        Me.メッセージ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.メッセージ.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.メッセージ.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.メッセージ.Location = New System.Drawing.Point(324, 341)
        Me.メッセージ.Name = "メッセージ"
        Me.メッセージ.Size = New System.Drawing.Size(164, 23)
        Me.メッセージ.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(29, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 15)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "問題"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(29, 256)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 15)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "解答"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(32, 396)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(456, 23)
        Me.ProgressBar1.TabIndex = 35
        '
        'Timer2
        '
        '
        'LogData1
        '
        Me.LogData1.DataSetName = "LogData"
        Me.LogData1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Violet
        Me.Label9.Location = New System.Drawing.Point(476, 437)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "jalrilin"
        '
        'Kioku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(527, 462)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.メッセージ)
        Me.Controls.Add(Me.所要時間)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnChk)
        Me.Controls.Add(Me.解答欄)
        Me.Controls.Add(Me.問題欄)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.名前)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.難易度)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Kioku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "記憶力"
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 名前 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 難易度 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 問題欄 As System.Windows.Forms.Label
    Friend WithEvents 解答欄 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnChk As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 所要時間 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents メッセージ As System.Windows.Forms.Label
    Friend WithEvents LogData1 As StopB.LogData
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
