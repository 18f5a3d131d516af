<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class menu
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(menu))
        Me.btnSuji2 = New System.Windows.Forms.Button()
        Me.btnSuji1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnLog = New System.Windows.Forms.Button()
        Me.btnEiji = New System.Windows.Forms.Button()
        Me.btnKana = New System.Windows.Forms.Button()
        Me.btnIro = New System.Windows.Forms.Button()
        Me.btnKioku = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PwLabel = New System.Windows.Forms.Label()
        Me.PW = New System.Windows.Forms.TextBox()
        Me.btnMinMax = New System.Windows.Forms.Button()
        Me.btnRecord = New System.Windows.Forms.Button()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.mrk1 = New System.Windows.Forms.Label()
        Me.mrk2 = New System.Windows.Forms.Label()
        Me.mrk3 = New System.Windows.Forms.Label()
        Me.mrk4 = New System.Windows.Forms.Label()
        Me.mrk5 = New System.Windows.Forms.Label()
        Me.btnAsset = New System.Windows.Forms.Button()
        Me.btnKeyMenu = New System.Windows.Forms.Button()
        Me.LogData1 = New StopB.LogData()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSuji2
        '
        Me.btnSuji2.BackColor = System.Drawing.Color.White
        Me.btnSuji2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSuji2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnSuji2.Location = New System.Drawing.Point(236, 136)
        Me.btnSuji2.Name = "btnSuji2"
        Me.btnSuji2.Size = New System.Drawing.Size(137, 23)
        Me.btnSuji2.TabIndex = 6
        Me.btnSuji2.Text = "アフターミー・数字"
        Me.btnSuji2.UseVisualStyleBackColor = False
        '
        'btnSuji1
        '
        Me.btnSuji1.BackColor = System.Drawing.Color.White
        Me.btnSuji1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSuji1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnSuji1.Location = New System.Drawing.Point(54, 224)
        Me.btnSuji1.Name = "btnSuji1"
        Me.btnSuji1.Size = New System.Drawing.Size(137, 23)
        Me.btnSuji1.TabIndex = 3
        Me.btnSuji1.Text = "簡単な計算ゲーム"
        Me.btnSuji1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Violet
        Me.Label1.Location = New System.Drawing.Point(384, 442)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "jalrilin"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Violet
        Me.Label2.Location = New System.Drawing.Point(12, 442)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ver1.0"
        '
        'btnLog
        '
        Me.btnLog.BackColor = System.Drawing.Color.White
        Me.btnLog.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLog.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnLog.Location = New System.Drawing.Point(236, 283)
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Size = New System.Drawing.Size(137, 23)
        Me.btnLog.TabIndex = 10
        Me.btnLog.Text = "実 績 履 歴"
        Me.btnLog.UseVisualStyleBackColor = False
        '
        'btnEiji
        '
        Me.btnEiji.BackColor = System.Drawing.Color.White
        Me.btnEiji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEiji.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnEiji.Location = New System.Drawing.Point(236, 163)
        Me.btnEiji.Name = "btnEiji"
        Me.btnEiji.Size = New System.Drawing.Size(137, 23)
        Me.btnEiji.TabIndex = 7
        Me.btnEiji.Text = "アフターミー・英字"
        Me.btnEiji.UseVisualStyleBackColor = False
        '
        'btnKana
        '
        Me.btnKana.BackColor = System.Drawing.Color.White
        Me.btnKana.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKana.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnKana.Location = New System.Drawing.Point(236, 194)
        Me.btnKana.Name = "btnKana"
        Me.btnKana.Size = New System.Drawing.Size(137, 23)
        Me.btnKana.TabIndex = 8
        Me.btnKana.Text = "アフターミー・かな"
        Me.btnKana.UseVisualStyleBackColor = False
        '
        'btnIro
        '
        Me.btnIro.BackColor = System.Drawing.Color.White
        Me.btnIro.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIro.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnIro.Location = New System.Drawing.Point(54, 136)
        Me.btnIro.Name = "btnIro"
        Me.btnIro.Size = New System.Drawing.Size(137, 23)
        Me.btnIro.TabIndex = 2
        Me.btnIro.Text = "色々・・・ゲーム"
        Me.btnIro.UseVisualStyleBackColor = False
        '
        'btnKioku
        '
        Me.btnKioku.BackColor = System.Drawing.Color.White
        Me.btnKioku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKioku.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnKioku.Location = New System.Drawing.Point(54, 194)
        Me.btnKioku.Name = "btnKioku"
        Me.btnKioku.Size = New System.Drawing.Size(137, 23)
        Me.btnKioku.TabIndex = 4
        Me.btnKioku.Text = "記憶力トレーニング"
        Me.btnKioku.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(54, 283)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 17
        '
        'Timer2
        '
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(141, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 80)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "ボケ防止 ﾄﾚｰﾆﾝｸﾞ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(57, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(78, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'PwLabel
        '
        Me.PwLabel.AutoSize = True
        Me.PwLabel.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PwLabel.ForeColor = System.Drawing.Color.White
        Me.PwLabel.Location = New System.Drawing.Point(138, 116)
        Me.PwLabel.Name = "PwLabel"
        Me.PwLabel.Size = New System.Drawing.Size(82, 15)
        Me.PwLabel.TabIndex = 21
        Me.PwLabel.Text = "パスワード"
        '
        'PW
        '
        Me.PW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PW.Location = New System.Drawing.Point(236, 116)
        Me.PW.Name = "PW"
        Me.PW.Size = New System.Drawing.Size(137, 12)
        Me.PW.TabIndex = 77
        '
        'btnMinMax
        '
        Me.btnMinMax.BackColor = System.Drawing.Color.White
        Me.btnMinMax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMinMax.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnMinMax.Location = New System.Drawing.Point(54, 165)
        Me.btnMinMax.Name = "btnMinMax"
        Me.btnMinMax.Size = New System.Drawing.Size(137, 23)
        Me.btnMinMax.TabIndex = 78
        Me.btnMinMax.Text = "MinMax（最小・最大）"
        Me.btnMinMax.UseVisualStyleBackColor = False
        '
        'btnRecord
        '
        Me.btnRecord.BackColor = System.Drawing.Color.White
        Me.btnRecord.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRecord.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnRecord.Location = New System.Drawing.Point(236, 307)
        Me.btnRecord.Name = "btnRecord"
        Me.btnRecord.Size = New System.Drawing.Size(137, 23)
        Me.btnRecord.TabIndex = 11
        Me.btnRecord.Text = "日 記 帳"
        Me.btnRecord.UseVisualStyleBackColor = False
        '
        'btnEnd
        '
        Me.btnEnd.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnEnd.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.ForeColor = System.Drawing.Color.White
        Me.btnEnd.Location = New System.Drawing.Point(236, 360)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(137, 41)
        Me.btnEnd.TabIndex = 12
        Me.btnEnd.Text = "終    了"
        Me.btnEnd.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(236, 407)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(137, 23)
        Me.ProgressBar1.TabIndex = 18
        '
        'mrk1
        '
        Me.mrk1.BackColor = System.Drawing.Color.RoyalBlue
        Me.mrk1.Location = New System.Drawing.Point(402, 372)
        Me.mrk1.Name = "mrk1"
        Me.mrk1.Size = New System.Drawing.Size(21, 21)
        Me.mrk1.TabIndex = 79
        '
        'mrk2
        '
        Me.mrk2.BackColor = System.Drawing.Color.RoyalBlue
        Me.mrk2.Location = New System.Drawing.Point(28, 248)
        Me.mrk2.Name = "mrk2"
        Me.mrk2.Size = New System.Drawing.Size(21, 21)
        Me.mrk2.TabIndex = 80
        '
        'mrk3
        '
        Me.mrk3.BackColor = System.Drawing.Color.RoyalBlue
        Me.mrk3.Location = New System.Drawing.Point(385, 170)
        Me.mrk3.Name = "mrk3"
        Me.mrk3.Size = New System.Drawing.Size(21, 21)
        Me.mrk3.TabIndex = 81
        '
        'mrk4
        '
        Me.mrk4.BackColor = System.Drawing.Color.RoyalBlue
        Me.mrk4.Location = New System.Drawing.Point(21, 383)
        Me.mrk4.Name = "mrk4"
        Me.mrk4.Size = New System.Drawing.Size(21, 21)
        Me.mrk4.TabIndex = 82
        '
        'mrk5
        '
        Me.mrk5.BackColor = System.Drawing.Color.RoyalBlue
        Me.mrk5.Location = New System.Drawing.Point(205, 257)
        Me.mrk5.Name = "mrk5"
        Me.mrk5.Size = New System.Drawing.Size(21, 21)
        Me.mrk5.TabIndex = 80
        '
        'btnAsset
        '
        Me.btnAsset.BackColor = System.Drawing.Color.White
        Me.btnAsset.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAsset.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnAsset.Location = New System.Drawing.Point(236, 331)
        Me.btnAsset.Name = "btnAsset"
        Me.btnAsset.Size = New System.Drawing.Size(137, 23)
        Me.btnAsset.TabIndex = 83
        Me.btnAsset.Text = "資産管理"
        Me.btnAsset.UseVisualStyleBackColor = False
        '
        'btnKeyMenu
        '
        Me.btnKeyMenu.BackColor = System.Drawing.Color.White
        Me.btnKeyMenu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKeyMenu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnKeyMenu.Location = New System.Drawing.Point(236, 223)
        Me.btnKeyMenu.Name = "btnKeyMenu"
        Me.btnKeyMenu.Size = New System.Drawing.Size(137, 23)
        Me.btnKeyMenu.TabIndex = 84
        Me.btnKeyMenu.Text = "ｷｰﾎﾞｰﾄﾞﾄﾚｰﾆﾝｸﾞ"
        Me.btnKeyMenu.UseVisualStyleBackColor = False
        '
        'LogData1
        '
        Me.LogData1.DataSetName = "LogData"
        Me.LogData1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(435, 467)
        Me.Controls.Add(Me.btnKeyMenu)
        Me.Controls.Add(Me.btnAsset)
        Me.Controls.Add(Me.mrk4)
        Me.Controls.Add(Me.mrk3)
        Me.Controls.Add(Me.mrk5)
        Me.Controls.Add(Me.mrk2)
        Me.Controls.Add(Me.mrk1)
        Me.Controls.Add(Me.btnMinMax)
        Me.Controls.Add(Me.PW)
        Me.Controls.Add(Me.PwLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnKioku)
        Me.Controls.Add(Me.btnIro)
        Me.Controls.Add(Me.btnKana)
        Me.Controls.Add(Me.btnEiji)
        Me.Controls.Add(Me.btnSuji2)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.btnSuji1)
        Me.Controls.Add(Me.btnLog)
        Me.Controls.Add(Me.btnRecord)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "menu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSuji2 As System.Windows.Forms.Button
    Friend WithEvents btnSuji1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnLog As System.Windows.Forms.Button
    Friend WithEvents btnEiji As System.Windows.Forms.Button
    Friend WithEvents btnKana As System.Windows.Forms.Button
    Friend WithEvents btnIro As System.Windows.Forms.Button
    Friend WithEvents btnKioku As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PwLabel As System.Windows.Forms.Label
    Friend WithEvents PW As System.Windows.Forms.TextBox
    Friend WithEvents btnMinMax As System.Windows.Forms.Button
    Friend WithEvents btnRecord As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents mrk1 As System.Windows.Forms.Label
    Friend WithEvents mrk2 As System.Windows.Forms.Label
    Friend WithEvents mrk3 As System.Windows.Forms.Label
    Friend WithEvents mrk4 As System.Windows.Forms.Label
    Friend WithEvents LogData1 As StopB.LogData
    Friend WithEvents mrk5 As System.Windows.Forms.Label
    Friend WithEvents btnAsset As System.Windows.Forms.Button
    Friend WithEvents btnKeyMenu As System.Windows.Forms.Button
End Class
