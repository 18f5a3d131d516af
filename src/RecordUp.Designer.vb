<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordUp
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
        Me.体重 = New System.Windows.Forms.TextBox
        Me.身長 = New System.Windows.Forms.TextBox
        Me.標準体重 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.日 = New System.Windows.Forms.MaskedTextBox
        Me.月 = New System.Windows.Forms.MaskedTextBox
        Me.年 = New System.Windows.Forms.MaskedTextBox
        Me.btnRefer = New System.Windows.Forms.Button
        Me.添付ファイルLink = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.記録区分 = New System.Windows.Forms.ComboBox
        Me.PopEventBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopUpDataSet1 = New StopB.PopUpDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.添付ファイル = New System.Windows.Forms.TextBox
        Me.備考 = New System.Windows.Forms.TextBox
        Me.記録内容 = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnUp = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.血圧 = New System.Windows.Forms.MaskedTextBox
        CType(Me.PopEventBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '体重
        '
        Me.体重.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.体重.Location = New System.Drawing.Point(288, 282)
        Me.体重.Name = "体重"
        Me.体重.Size = New System.Drawing.Size(100, 19)
        Me.体重.TabIndex = 8
        Me.体重.Text = "0.0"
        '
        '身長
        '
        Me.身長.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.身長.Location = New System.Drawing.Point(103, 284)
        Me.身長.Name = "身長"
        Me.身長.Size = New System.Drawing.Size(100, 19)
        Me.身長.TabIndex = 7
        Me.身長.Text = "0.0"
        '
        '標準体重
        '
        Me.標準体重.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.標準体重.Location = New System.Drawing.Point(467, 282)
        Me.標準体重.Name = "標準体重"
        Me.標準体重.ReadOnly = True
        Me.標準体重.Size = New System.Drawing.Size(100, 19)
        Me.標準体重.TabIndex = 74
        Me.標準体重.Text = "0.0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(394, 284)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 15)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "標準体重"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(215, 284)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 15)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "体    重"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(24, 287)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 15)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "身    長"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(145, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "/"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(191, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "/"
        '
        '日
        '
        Me.日.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.日.Location = New System.Drawing.Point(204, 177)
        Me.日.Mask = "00"
        Me.日.Name = "日"
        Me.日.Size = New System.Drawing.Size(26, 19)
        Me.日.TabIndex = 3
        '
        '月
        '
        Me.月.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.月.Location = New System.Drawing.Point(158, 177)
        Me.月.Mask = "00"
        Me.月.Name = "月"
        Me.月.Size = New System.Drawing.Size(27, 19)
        Me.月.TabIndex = 2
        '
        '年
        '
        Me.年.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.年.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.年.Location = New System.Drawing.Point(103, 177)
        Me.年.Mask = "0000"
        Me.年.Name = "年"
        Me.年.Size = New System.Drawing.Size(36, 19)
        Me.年.TabIndex = 1
        '
        'btnRefer
        '
        Me.btnRefer.BackColor = System.Drawing.Color.LightCyan
        Me.btnRefer.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnRefer.Location = New System.Drawing.Point(496, 338)
        Me.btnRefer.Name = "btnRefer"
        Me.btnRefer.Size = New System.Drawing.Size(88, 20)
        Me.btnRefer.TabIndex = 11
        Me.btnRefer.Text = "ファイル参照"
        Me.btnRefer.UseVisualStyleBackColor = False
        '
        '添付ファイルLink
        '
        Me.添付ファイルLink.AutoSize = True
        Me.添付ファイルLink.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.添付ファイルLink.ForeColor = System.Drawing.Color.White
        Me.添付ファイルLink.Location = New System.Drawing.Point(24, 342)
        Me.添付ファイルLink.Name = "添付ファイルLink"
        Me.添付ファイルLink.Size = New System.Drawing.Size(79, 15)
        Me.添付ファイルLink.TabIndex = 68
        Me.添付ファイルLink.TabStop = True
        Me.添付ファイルLink.Text = "添付ファイル"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(26, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 15)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "年月日"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(23, 257)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 15)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "備    考"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(23, 231)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "記録内容"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(23, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "記録区分"
        '
        '記録区分
        '
        Me.記録区分.DataSource = Me.PopEventBindingSource
        Me.記録区分.DisplayMember = "イベント区分"
        Me.記録区分.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.記録区分.FormattingEnabled = True
        Me.記録区分.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.記録区分.Location = New System.Drawing.Point(103, 203)
        Me.記録区分.Name = "記録区分"
        Me.記録区分.Size = New System.Drawing.Size(157, 20)
        Me.記録区分.TabIndex = 4
        '
        'PopEventBindingSource
        '
        Me.PopEventBindingSource.DataMember = "PopEvent"
        Me.PopEventBindingSource.DataSource = Me.PopUpDataSet1
        '
        'PopUpDataSet1
        '
        Me.PopUpDataSet1.DataSetName = "PopUpDataSet"
        Me.PopUpDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Violet
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(103, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(394, 47)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "日記・記録更新画面"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '添付ファイル
        '
        Me.添付ファイル.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.添付ファイル.Location = New System.Drawing.Point(103, 339)
        Me.添付ファイル.MaxLength = 50
        Me.添付ファイル.Name = "添付ファイル"
        Me.添付ファイル.Size = New System.Drawing.Size(387, 19)
        Me.添付ファイル.TabIndex = 10
        '
        '備考
        '
        Me.備考.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.備考.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.備考.Location = New System.Drawing.Point(103, 255)
        Me.備考.MaxLength = 400
        Me.備考.Name = "備考"
        Me.備考.Size = New System.Drawing.Size(481, 19)
        Me.備考.TabIndex = 6
        '
        '記録内容
        '
        Me.記録内容.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.記録内容.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.記録内容.Location = New System.Drawing.Point(103, 229)
        Me.記録内容.MaxLength = 400
        Me.記録内容.Name = "記録内容"
        Me.記録内容.Size = New System.Drawing.Size(481, 19)
        Me.記録内容.TabIndex = 5
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.LightCyan
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnCancel.Location = New System.Drawing.Point(231, 125)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(113, 26)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.LightCyan
        Me.btnUp.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnUp.Location = New System.Drawing.Point(103, 125)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(113, 26)
        Me.btnUp.TabIndex = 12
        Me.btnUp.Text = "登    録"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Violet
        Me.Label5.Location = New System.Drawing.Point(570, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 16)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "jalrilin"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(27, 317)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "血　　　圧"
        '
        '血圧
        '
        Me.血圧.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.血圧.Location = New System.Drawing.Point(103, 314)
        Me.血圧.Mask = "000/000"
        Me.血圧.Name = "血圧"
        Me.血圧.Size = New System.Drawing.Size(100, 19)
        Me.血圧.TabIndex = 9
        '
        'RecordUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(621, 393)
        Me.Controls.Add(Me.血圧)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.体重)
        Me.Controls.Add(Me.身長)
        Me.Controls.Add(Me.標準体重)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.日)
        Me.Controls.Add(Me.月)
        Me.Controls.Add(Me.年)
        Me.Controls.Add(Me.btnRefer)
        Me.Controls.Add(Me.添付ファイルLink)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.記録区分)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.添付ファイル)
        Me.Controls.Add(Me.備考)
        Me.Controls.Add(Me.記録内容)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUp)
        Me.MaximizeBox = False
        Me.Name = "RecordUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "日記登録"
        CType(Me.PopEventBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PopUpDataSet1 As StopB.PopUpDataSet
    Friend WithEvents PopEventBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 体重 As System.Windows.Forms.TextBox
    Friend WithEvents 身長 As System.Windows.Forms.TextBox
    Friend WithEvents 標準体重 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents 日 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents 月 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents 年 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnRefer As System.Windows.Forms.Button
    Friend WithEvents 添付ファイルLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 記録区分 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 添付ファイル As System.Windows.Forms.TextBox
    Friend WithEvents 備考 As System.Windows.Forms.TextBox
    Friend WithEvents 記録内容 As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents 血圧 As System.Windows.Forms.MaskedTextBox
End Class
