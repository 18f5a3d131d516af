<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinMax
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.名前 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnMinMaxMan = New System.Windows.Forms.Button
        Me.btnReturn = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.難易度 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Q1 = New System.Windows.Forms.Label
        Me.Q2 = New System.Windows.Forms.Label
        Me.Q3 = New System.Windows.Forms.Label
        Me.Q4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.AnsMin = New System.Windows.Forms.TextBox
        Me.AnsMax = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.KekkaMin = New System.Windows.Forms.Label
        Me.KekkaMax = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnChk = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.CntMin = New System.Windows.Forms.Label
        Me.CntMax = New System.Windows.Forms.Label
        Me.CntTot = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.LogData1 = New StopB.LogData
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Violet
        Me.Label3.Location = New System.Drawing.Point(578, 540)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "jalrilin"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(44, 140)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 19)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "挑戦者氏名"
        '
        '名前
        '
        Me.名前.BackColor = System.Drawing.Color.LightCyan
        Me.名前.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.名前.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.名前.Location = New System.Drawing.Point(184, 137)
        Me.名前.Margin = New System.Windows.Forms.Padding(4)
        Me.名前.MaxLength = 10
        Me.名前.Name = "名前"
        Me.名前.Size = New System.Drawing.Size(257, 26)
        Me.名前.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Violet
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(47, 42)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(286, 61)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "MinMax（最小・最大当て）"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMinMaxMan
        '
        Me.btnMinMaxMan.BackColor = System.Drawing.Color.Violet
        Me.btnMinMaxMan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMinMaxMan.ForeColor = System.Drawing.Color.White
        Me.btnMinMaxMan.Location = New System.Drawing.Point(376, 76)
        Me.btnMinMaxMan.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMinMaxMan.Name = "btnMinMaxMan"
        Me.btnMinMaxMan.Size = New System.Drawing.Size(131, 27)
        Me.btnMinMaxMan.TabIndex = 85
        Me.btnMinMaxMan.Text = "トレーニング説明"
        Me.btnMinMaxMan.UseVisualStyleBackColor = False
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(376, 42)
        Me.btnReturn.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(131, 27)
        Me.btnReturn.TabIndex = 84
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.LightCyan
        Me.btnStart.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnStart.Location = New System.Drawing.Point(48, 225)
        Me.btnStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(459, 44)
        Me.btnStart.TabIndex = 83
        Me.btnStart.Text = "ﾄﾚｰﾆﾝｸﾞ開始"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(243, 171)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(218, 26)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "1：簡単，2:やや簡単，3：普通，4：やや難，5：難"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '難易度
        '
        Me.難易度.BackColor = System.Drawing.Color.LightCyan
        Me.難易度.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.難易度.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.難易度.Location = New System.Drawing.Point(184, 171)
        Me.難易度.Margin = New System.Windows.Forms.Padding(4)
        Me.難易度.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.難易度.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.難易度.Name = "難易度"
        Me.難易度.Size = New System.Drawing.Size(59, 26)
        Me.難易度.TabIndex = 2
        Me.難易度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.難易度.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(44, 171)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 23)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "難易度設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Q1
        '
        Me.Q1.BackColor = System.Drawing.Color.White
        Me.Q1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Q1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Q1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Q1.Location = New System.Drawing.Point(107, 276)
        Me.Q1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Q1.Name = "Q1"
        Me.Q1.Size = New System.Drawing.Size(50, 26)
        Me.Q1.TabIndex = 91
        Me.Q1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Q2
        '
        Me.Q2.BackColor = System.Drawing.Color.White
        Me.Q2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Q2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Q2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Q2.Location = New System.Drawing.Point(165, 276)
        Me.Q2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Q2.Name = "Q2"
        Me.Q2.Size = New System.Drawing.Size(48, 26)
        Me.Q2.TabIndex = 91
        Me.Q2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Q3
        '
        Me.Q3.BackColor = System.Drawing.Color.White
        Me.Q3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Q3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Q3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Q3.Location = New System.Drawing.Point(107, 311)
        Me.Q3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Q3.Name = "Q3"
        Me.Q3.Size = New System.Drawing.Size(50, 26)
        Me.Q3.TabIndex = 91
        Me.Q3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Q4
        '
        Me.Q4.BackColor = System.Drawing.Color.White
        Me.Q4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Q4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Q4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Q4.Location = New System.Drawing.Point(165, 311)
        Me.Q4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Q4.Name = "Q4"
        Me.Q4.Size = New System.Drawing.Size(48, 26)
        Me.Q4.TabIndex = 91
        Me.Q4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(48, 276)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "問題"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(117, 349)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "回答"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(46, 371)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "最小"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(46, 398)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "最大"
        '
        'AnsMin
        '
        Me.AnsMin.BackColor = System.Drawing.Color.LightCyan
        Me.AnsMin.Location = New System.Drawing.Point(92, 371)
        Me.AnsMin.Name = "AnsMin"
        Me.AnsMin.Size = New System.Drawing.Size(100, 23)
        Me.AnsMin.TabIndex = 3
        '
        'AnsMax
        '
        Me.AnsMax.BackColor = System.Drawing.Color.LightCyan
        Me.AnsMax.Location = New System.Drawing.Point(92, 397)
        Me.AnsMax.Name = "AnsMax"
        Me.AnsMax.Size = New System.Drawing.Size(100, 23)
        Me.AnsMax.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(356, 348)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 96
        Me.Label10.Text = "正解"
        '
        'KekkaMin
        '
        Me.KekkaMin.BackColor = System.Drawing.Color.White
        Me.KekkaMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KekkaMin.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.KekkaMin.Location = New System.Drawing.Point(356, 370)
        Me.KekkaMin.Name = "KekkaMin"
        Me.KekkaMin.Size = New System.Drawing.Size(40, 23)
        Me.KekkaMin.TabIndex = 97
        Me.KekkaMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KekkaMax
        '
        Me.KekkaMax.BackColor = System.Drawing.Color.White
        Me.KekkaMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KekkaMax.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.KekkaMax.Location = New System.Drawing.Point(356, 397)
        Me.KekkaMax.Name = "KekkaMax"
        Me.KekkaMax.Size = New System.Drawing.Size(40, 23)
        Me.KekkaMax.TabIndex = 97
        Me.KekkaMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.ya0
        Me.PictureBox1.Location = New System.Drawing.Point(236, 276)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 61)
        Me.PictureBox1.TabIndex = 98
        Me.PictureBox1.TabStop = False
        '
        'btnChk
        '
        Me.btnChk.BackColor = System.Drawing.Color.LightCyan
        Me.btnChk.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnChk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnChk.Location = New System.Drawing.Point(198, 368)
        Me.btnChk.Name = "btnChk"
        Me.btnChk.Size = New System.Drawing.Size(118, 52)
        Me.btnChk.TabIndex = 5
        Me.btnChk.Text = "回答チェック"
        Me.btnChk.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(403, 348)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 100
        Me.Label13.Text = "累計"
        '
        'CntMin
        '
        Me.CntMin.BackColor = System.Drawing.Color.White
        Me.CntMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CntMin.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CntMin.Location = New System.Drawing.Point(403, 370)
        Me.CntMin.Name = "CntMin"
        Me.CntMin.Size = New System.Drawing.Size(40, 23)
        Me.CntMin.TabIndex = 97
        Me.CntMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntMax
        '
        Me.CntMax.BackColor = System.Drawing.Color.White
        Me.CntMax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CntMax.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CntMax.Location = New System.Drawing.Point(403, 397)
        Me.CntMax.Name = "CntMax"
        Me.CntMax.Size = New System.Drawing.Size(40, 23)
        Me.CntMax.TabIndex = 97
        Me.CntMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntTot
        '
        Me.CntTot.BackColor = System.Drawing.Color.White
        Me.CntTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CntTot.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CntTot.Location = New System.Drawing.Point(449, 370)
        Me.CntTot.Name = "CntTot"
        Me.CntTot.Size = New System.Drawing.Size(40, 50)
        Me.CntTot.TabIndex = 97
        Me.CntTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(41, 461)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(466, 23)
        Me.ProgressBar1.TabIndex = 101
        '
        'Timer2
        '
        '
        'Timer3
        '
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Violet
        Me.Label12.Location = New System.Drawing.Point(500, 495)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 16)
        Me.Label12.TabIndex = 102
        Me.Label12.Text = "jalrilin"
        '
        'LogData1
        '
        Me.LogData1.DataSetName = "LogData"
        Me.LogData1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MinMax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(551, 520)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnChk)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CntMax)
        Me.Controls.Add(Me.KekkaMax)
        Me.Controls.Add(Me.CntTot)
        Me.Controls.Add(Me.CntMin)
        Me.Controls.Add(Me.KekkaMin)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AnsMax)
        Me.Controls.Add(Me.AnsMin)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Q2)
        Me.Controls.Add(Me.Q4)
        Me.Controls.Add(Me.Q3)
        Me.Controls.Add(Me.Q1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.名前)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnMinMaxMan)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.難易度)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "MinMax"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MinMax"
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 名前 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnMinMaxMan As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 難易度 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Q1 As System.Windows.Forms.Label
    Friend WithEvents Q2 As System.Windows.Forms.Label
    Friend WithEvents Q3 As System.Windows.Forms.Label
    Friend WithEvents Q4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AnsMin As System.Windows.Forms.TextBox
    Friend WithEvents AnsMax As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KekkaMin As System.Windows.Forms.Label
    Friend WithEvents KekkaMax As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnChk As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CntMin As System.Windows.Forms.Label
    Friend WithEvents CntMax As System.Windows.Forms.Label
    Friend WithEvents CntTot As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LogData1 As StopB.LogData
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
