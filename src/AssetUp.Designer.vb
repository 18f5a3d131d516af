<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssetUp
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
        Me.資産価値 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.日 = New System.Windows.Forms.MaskedTextBox()
        Me.月 = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.年 = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.備考 = New System.Windows.Forms.TextBox()
        Me.資産内容 = New System.Windows.Forms.TextBox()
        Me.資産単位 = New System.Windows.Forms.ComboBox()
        Me.資産区分 = New System.Windows.Forms.ComboBox()
        Me.PopUpDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopUpDataSet1 = New StopB.PopUpDataSet()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        CType(Me.PopUpDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '資産価値
        '
        Me.資産価値.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.資産価値.ImeMode = System.Windows.Forms.ImeMode.[Off]
        Me.資産価値.Location = New System.Drawing.Point(136, 194)
        Me.資産価値.Name = "資産価値"
        Me.資産価値.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資産価値.Size = New System.Drawing.Size(100, 19)
        Me.資産価値.TabIndex = 7
        Me.資産価値.Text = "0"
        Me.資産価値.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(177, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "/"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(223, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 12)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "/"
        '
        '日
        '
        Me.日.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.日.Location = New System.Drawing.Point(236, 136)
        Me.日.Mask = "00"
        Me.日.Name = "日"
        Me.日.Size = New System.Drawing.Size(26, 19)
        Me.日.TabIndex = 5
        '
        '月
        '
        Me.月.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.月.Location = New System.Drawing.Point(190, 136)
        Me.月.Mask = "00"
        Me.月.Name = "月"
        Me.月.Size = New System.Drawing.Size(27, 19)
        Me.月.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(43, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 12)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "年 / 月 / 日"
        '
        '年
        '
        Me.年.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.年.ImeMode = System.Windows.Forms.ImeMode.[Off]
        Me.年.Location = New System.Drawing.Point(135, 136)
        Me.年.Mask = "0000"
        Me.年.Name = "年"
        Me.年.Size = New System.Drawing.Size(36, 19)
        Me.年.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Violet
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(77, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(402, 46)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "資産登録画面"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.HotPink
        Me.Label7.Location = New System.Drawing.Point(540, 315)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 16)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "jalrilin"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(43, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 12)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "備考/名義人名"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(43, 249)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "資 産 内 容"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(43, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "資 産 単 位"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(43, 197)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "資 産 価 値"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(43, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "資 産 区 分"
        '
        '備考
        '
        Me.備考.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.備考.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.備考.Location = New System.Drawing.Point(136, 271)
        Me.備考.MaxLength = 48
        Me.備考.Name = "備考"
        Me.備考.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.備考.Size = New System.Drawing.Size(418, 19)
        Me.備考.TabIndex = 10
        '
        '資産内容
        '
        Me.資産内容.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.資産内容.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.資産内容.Location = New System.Drawing.Point(136, 246)
        Me.資産内容.MaxLength = 48
        Me.資産内容.Name = "資産内容"
        Me.資産内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資産内容.Size = New System.Drawing.Size(418, 19)
        Me.資産内容.TabIndex = 9
        Me.資産内容.TabStop = False
        '
        '資産単位
        '
        Me.資産単位.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.資産単位.FormattingEnabled = True
        Me.資産単位.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.資産単位.Items.AddRange(New Object() {"円", "坪", "株", "その他"})
        Me.資産単位.Location = New System.Drawing.Point(136, 219)
        Me.資産単位.Name = "資産単位"
        Me.資産単位.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資産単位.Size = New System.Drawing.Size(100, 20)
        Me.資産単位.TabIndex = 8
        Me.資産単位.Text = "円"
        '
        '資産区分
        '
        Me.資産区分.DataSource = Me.PopUpDataSet1BindingSource
        Me.資産区分.DisplayMember = "イベント区分"
        Me.資産区分.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.資産区分.FormattingEnabled = True
        Me.資産区分.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.資産区分.Location = New System.Drawing.Point(136, 164)
        Me.資産区分.Name = "資産区分"
        Me.資産区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資産区分.Size = New System.Drawing.Size(100, 20)
        Me.資産区分.TabIndex = 6
        '
        'PopUpDataSet1BindingSource
        '
        Me.PopUpDataSet1BindingSource.DataMember = "PopEvent"
        Me.PopUpDataSet1BindingSource.DataSource = Me.PopUpDataSet1
        Me.PopUpDataSet1BindingSource.Position = 0
        '
        'PopUpDataSet1
        '
        Me.PopUpDataSet1.DataSetName = "PopUpDataSet"
        Me.PopUpDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.LightCyan
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnCancel.Location = New System.Drawing.Point(142, 93)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 26)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.Color.LightCyan
        Me.btnUp.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnUp.Location = New System.Drawing.Point(44, 93)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(92, 26)
        Me.btnUp.TabIndex = 1
        Me.btnUp.Text = "登  録"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'AssetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(591, 340)
        Me.Controls.Add(Me.資産価値)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.日)
        Me.Controls.Add(Me.月)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.年)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.備考)
        Me.Controls.Add(Me.資産内容)
        Me.Controls.Add(Me.資産単位)
        Me.Controls.Add(Me.資産区分)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUp)
        Me.MaximizeBox = False
        Me.Name = "AssetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AssetUp"
        CType(Me.PopUpDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 資産価値 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents 日 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents 月 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents 年 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 備考 As System.Windows.Forms.TextBox
    Friend WithEvents 資産内容 As System.Windows.Forms.TextBox
    Friend WithEvents 資産単位 As System.Windows.Forms.ComboBox
    Friend WithEvents 資産区分 As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents PopUpDataSet1 As StopB.PopUpDataSet
    Friend WithEvents PopUpDataSet1BindingSource As System.Windows.Forms.BindingSource
End Class
