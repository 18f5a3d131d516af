<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Iro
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
        Me.components = New System.ComponentModel.Container
        Me.Label5 = New System.Windows.Forms.Label
        Me.名前 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnIroMan = New System.Windows.Forms.Button
        Me.btnReturn = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.難易度 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LogData1 = New LogData
        Me.mrk1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mrk2 = New System.Windows.Forms.Label
        Me.Pw = New System.Windows.Forms.Label
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(47, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 19)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "挑戦者氏名"
        '
        '名前
        '
        Me.名前.BackColor = System.Drawing.Color.LightCyan
        Me.名前.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.名前.ImeMode = System.Windows.Forms.ImeMode.On
        Me.名前.Location = New System.Drawing.Point(158, 118)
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
        Me.Label4.Location = New System.Drawing.Point(56, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(293, 61)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "色々・・トレーニング"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnIroMan
        '
        Me.btnIroMan.BackColor = System.Drawing.Color.Violet
        Me.btnIroMan.ForeColor = System.Drawing.Color.White
        Me.btnIroMan.Location = New System.Drawing.Point(376, 62)
        Me.btnIroMan.Name = "btnIroMan"
        Me.btnIroMan.Size = New System.Drawing.Size(98, 27)
        Me.btnIroMan.TabIndex = 5
        Me.btnIroMan.Text = "トレーニング説明"
        Me.btnIroMan.UseVisualStyleBackColor = False
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(376, 28)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(98, 28)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.LightCyan
        Me.btnStart.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnStart.Location = New System.Drawing.Point(51, 199)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(423, 33)
        Me.btnStart.TabIndex = 3
        Me.btnStart.Text = "ﾄﾚｰﾆﾝｸﾞ開始"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(208, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(218, 19)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "1：やや簡単，2：普通，3：やや難，4：難"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '難易度
        '
        Me.難易度.BackColor = System.Drawing.Color.LightCyan
        Me.難易度.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.難易度.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.難易度.Location = New System.Drawing.Point(158, 146)
        Me.難易度.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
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
        Me.Label1.Location = New System.Drawing.Point(47, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 18)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "難易度設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Violet
        Me.Label3.Location = New System.Drawing.Point(458, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "jalrilin"
        '
        'LogData1
        '
        Me.LogData1.DataSetName = "LogData"
        Me.LogData1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'mrk1
        '
        Me.mrk1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk1.ForeColor = System.Drawing.Color.Yellow
        Me.mrk1.Location = New System.Drawing.Point(429, 121)
        Me.mrk1.Name = "mrk1"
        Me.mrk1.Size = New System.Drawing.Size(25, 23)
        Me.mrk1.TabIndex = 81
        Me.mrk1.Text = "■"
        '
        'mrk2
        '
        Me.mrk2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk2.ForeColor = System.Drawing.Color.Yellow
        Me.mrk2.Location = New System.Drawing.Point(116, 253)
        Me.mrk2.Name = "mrk2"
        Me.mrk2.Size = New System.Drawing.Size(35, 23)
        Me.mrk2.TabIndex = 82
        Me.mrk2.Text = "◆"
        '
        'Pw
        '
        Me.Pw.AutoSize = True
        Me.Pw.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Pw.Location = New System.Drawing.Point(280, 269)
        Me.Pw.Name = "Pw"
        Me.Pw.Size = New System.Drawing.Size(0, 12)
        Me.Pw.TabIndex = 83
        '
        'Iro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(509, 285)
        Me.Controls.Add(Me.Pw)
        Me.Controls.Add(Me.mrk2)
        Me.Controls.Add(Me.mrk1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.名前)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnIroMan)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.難易度)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Iro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "色々・・"
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 名前 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnIroMan As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 難易度 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LogData1 As StopB.LogData
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mrk1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mrk2 As System.Windows.Forms.Label
    Friend WithEvents Pw As System.Windows.Forms.Label
End Class
