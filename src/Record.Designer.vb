<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Record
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
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOutput = New System.Windows.Forms.Button
        Me.btnRecordDel = New System.Windows.Forms.Button
        Me.btnRecordUp = New System.Windows.Forms.Button
        Me.btnRecordNew = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSel3 = New System.Windows.Forms.Button
        Me.抽出区分 = New System.Windows.Forms.TextBox
        Me.btnSel2 = New System.Windows.Forms.Button
        Me.btnSel = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnOut = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnRecordReturn = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.RecordDgv = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecordTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecordDataSet = New StopB.RecordData
        Me.RecordDgvSel = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecordTableSelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopEventBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopUpDataSet1 = New StopB.PopUpDataSet
        Me.move1 = New System.Windows.Forms.Label
        Me.move2 = New System.Windows.Forms.Label
        Me.move3 = New System.Windows.Forms.Label
        Me.move4 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RecordDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordDgvSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordTableSelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopEventBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Violet
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(47, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(322, 23)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "全記録区分一覧"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Violet
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(47, 409)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 23)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "記録区分or記録内容or備考で抽出"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Violet
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(140, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 47)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "日　記・記　録"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOutput
        '
        Me.btnOutput.BackColor = System.Drawing.Color.LightCyan
        Me.btnOutput.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnOutput.Location = New System.Drawing.Point(293, 110)
        Me.btnOutput.Name = "btnOutput"
        Me.btnOutput.Size = New System.Drawing.Size(76, 23)
        Me.btnOutput.TabIndex = 4
        Me.btnOutput.Text = "ファイル出力"
        Me.btnOutput.UseVisualStyleBackColor = False
        '
        'btnRecordDel
        '
        Me.btnRecordDel.BackColor = System.Drawing.Color.LightCyan
        Me.btnRecordDel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnRecordDel.Location = New System.Drawing.Point(211, 110)
        Me.btnRecordDel.Name = "btnRecordDel"
        Me.btnRecordDel.Size = New System.Drawing.Size(76, 23)
        Me.btnRecordDel.TabIndex = 3
        Me.btnRecordDel.Text = "削除"
        Me.btnRecordDel.UseVisualStyleBackColor = False
        '
        'btnRecordUp
        '
        Me.btnRecordUp.BackColor = System.Drawing.Color.LightCyan
        Me.btnRecordUp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnRecordUp.Location = New System.Drawing.Point(129, 110)
        Me.btnRecordUp.Name = "btnRecordUp"
        Me.btnRecordUp.Size = New System.Drawing.Size(76, 23)
        Me.btnRecordUp.TabIndex = 2
        Me.btnRecordUp.Text = "更新"
        Me.btnRecordUp.UseVisualStyleBackColor = False
        '
        'btnRecordNew
        '
        Me.btnRecordNew.BackColor = System.Drawing.Color.LightCyan
        Me.btnRecordNew.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnRecordNew.Location = New System.Drawing.Point(47, 110)
        Me.btnRecordNew.Name = "btnRecordNew"
        Me.btnRecordNew.Size = New System.Drawing.Size(76, 23)
        Me.btnRecordNew.TabIndex = 1
        Me.btnRecordNew.Text = "追加"
        Me.btnRecordNew.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSel3)
        Me.GroupBox1.Controls.Add(Me.抽出区分)
        Me.GroupBox1.Controls.Add(Me.btnSel2)
        Me.GroupBox1.Controls.Add(Me.btnSel)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(352, 363)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 69)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "中間一致で抽出"
        '
        'btnSel3
        '
        Me.btnSel3.BackColor = System.Drawing.Color.LightCyan
        Me.btnSel3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnSel3.Location = New System.Drawing.Point(156, 40)
        Me.btnSel3.Name = "btnSel3"
        Me.btnSel3.Size = New System.Drawing.Size(64, 23)
        Me.btnSel3.TabIndex = 25
        Me.btnSel3.Text = "備　　考"
        Me.btnSel3.UseVisualStyleBackColor = False
        '
        '抽出区分
        '
        Me.抽出区分.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.抽出区分.Location = New System.Drawing.Point(15, 16)
        Me.抽出区分.Name = "抽出区分"
        Me.抽出区分.Size = New System.Drawing.Size(205, 19)
        Me.抽出区分.TabIndex = 21
        '
        'btnSel2
        '
        Me.btnSel2.BackColor = System.Drawing.Color.LightCyan
        Me.btnSel2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnSel2.Location = New System.Drawing.Point(84, 40)
        Me.btnSel2.Name = "btnSel2"
        Me.btnSel2.Size = New System.Drawing.Size(66, 23)
        Me.btnSel2.TabIndex = 24
        Me.btnSel2.Text = "記録内容"
        Me.btnSel2.UseVisualStyleBackColor = False
        '
        'btnSel
        '
        Me.btnSel.BackColor = System.Drawing.Color.LightCyan
        Me.btnSel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnSel.Location = New System.Drawing.Point(15, 40)
        Me.btnSel.Name = "btnSel"
        Me.btnSel.Size = New System.Drawing.Size(63, 23)
        Me.btnSel.TabIndex = 20
        Me.btnSel.Text = "記録区分"
        Me.btnSel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnOut)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(636, 365)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(167, 68)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "抽出情報の出力"
        '
        'btnOut
        '
        Me.btnOut.BackColor = System.Drawing.Color.LightCyan
        Me.btnOut.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnOut.Location = New System.Drawing.Point(13, 40)
        Me.btnOut.Name = "btnOut"
        Me.btnOut.Size = New System.Drawing.Size(134, 23)
        Me.btnOut.TabIndex = 26
        Me.btnOut.Text = "CSVファイル出力"
        Me.btnOut.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "C:\StopB\SelectMyself.txt"
        '
        'btnRecordReturn
        '
        Me.btnRecordReturn.BackColor = System.Drawing.Color.Violet
        Me.btnRecordReturn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRecordReturn.ForeColor = System.Drawing.Color.White
        Me.btnRecordReturn.Location = New System.Drawing.Point(741, 24)
        Me.btnRecordReturn.Name = "btnRecordReturn"
        Me.btnRecordReturn.Size = New System.Drawing.Size(76, 49)
        Me.btnRecordReturn.TabIndex = 5
        Me.btnRecordReturn.Text = "戻る"
        Me.btnRecordReturn.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Violet
        Me.Label4.Location = New System.Drawing.Point(821, 670)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 16)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "jalrilin"
        '
        'RecordDgv
        '
        Me.RecordDgv.AutoGenerateColumns = False
        Me.RecordDgv.BackgroundColor = System.Drawing.Color.LightCyan
        Me.RecordDgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.RecordDgv.DataSource = Me.RecordTableBindingSource
        Me.RecordDgv.Location = New System.Drawing.Point(47, 139)
        Me.RecordDgv.Name = "RecordDgv"
        Me.RecordDgv.RowTemplate.Height = 21
        Me.RecordDgv.Size = New System.Drawing.Size(770, 220)
        Me.RecordDgv.TabIndex = 42
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "年月日"
        Me.DataGridViewTextBoxColumn9.HeaderText = "年月日"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "記録区分"
        Me.DataGridViewTextBoxColumn10.HeaderText = "記録区分"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "記録内容"
        Me.DataGridViewTextBoxColumn11.HeaderText = "記録内容"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn12.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "身長"
        Me.DataGridViewTextBoxColumn13.HeaderText = "身長"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "体重"
        Me.DataGridViewTextBoxColumn14.HeaderText = "体重"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "標準体重"
        Me.DataGridViewTextBoxColumn15.HeaderText = "標準体重"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 60
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "血圧"
        Me.DataGridViewTextBoxColumn16.HeaderText = "血圧(上/下）"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "添付ファイル"
        Me.DataGridViewTextBoxColumn17.HeaderText = "添付ファイル"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'RecordTableBindingSource
        '
        Me.RecordTableBindingSource.DataMember = "RecordTable"
        Me.RecordTableBindingSource.DataSource = Me.RecordDataSet
        '
        'RecordDataSet
        '
        Me.RecordDataSet.DataSetName = "RecordData"
        Me.RecordDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecordDgvSel
        '
        Me.RecordDgvSel.AutoGenerateColumns = False
        Me.RecordDgvSel.BackgroundColor = System.Drawing.Color.LightCyan
        Me.RecordDgvSel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn18})
        Me.RecordDgvSel.DataSource = Me.RecordTableSelBindingSource
        Me.RecordDgvSel.Location = New System.Drawing.Point(47, 446)
        Me.RecordDgvSel.Name = "RecordDgvSel"
        Me.RecordDgvSel.RowTemplate.Height = 21
        Me.RecordDgvSel.Size = New System.Drawing.Size(770, 220)
        Me.RecordDgvSel.TabIndex = 42
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "年月日"
        Me.DataGridViewTextBoxColumn1.HeaderText = "年月日"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "記録区分"
        Me.DataGridViewTextBoxColumn2.HeaderText = "記録区分"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "記録内容"
        Me.DataGridViewTextBoxColumn3.HeaderText = "記録内容"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn4.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "身長"
        Me.DataGridViewTextBoxColumn5.HeaderText = "身長"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "体重"
        Me.DataGridViewTextBoxColumn6.HeaderText = "体重"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "標準体重"
        Me.DataGridViewTextBoxColumn7.HeaderText = "標準体重"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "血圧"
        Me.DataGridViewTextBoxColumn8.HeaderText = "血圧（上/下）"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "添付ファイル"
        Me.DataGridViewTextBoxColumn18.HeaderText = "添付ファイル"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'RecordTableSelBindingSource
        '
        Me.RecordTableSelBindingSource.DataMember = "RecordTableSel"
        Me.RecordTableSelBindingSource.DataSource = Me.RecordDataSet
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
        'move1
        '
        Me.move1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move1.Location = New System.Drawing.Point(492, 100)
        Me.move1.Name = "move1"
        Me.move1.Size = New System.Drawing.Size(25, 23)
        Me.move1.TabIndex = 43
        Me.move1.Text = "★"
        '
        'move2
        '
        Me.move2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move2.Location = New System.Drawing.Point(526, 96)
        Me.move2.Name = "move2"
        Me.move2.Size = New System.Drawing.Size(25, 23)
        Me.move2.TabIndex = 43
        Me.move2.Text = "★"
        '
        'move3
        '
        Me.move3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move3.Location = New System.Drawing.Point(567, 93)
        Me.move3.Name = "move3"
        Me.move3.Size = New System.Drawing.Size(25, 23)
        Me.move3.TabIndex = 43
        Me.move3.Text = "★"
        '
        'move4
        '
        Me.move4.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move4.Location = New System.Drawing.Point(612, 88)
        Me.move4.Name = "move4"
        Me.move4.Size = New System.Drawing.Size(45, 27)
        Me.move4.TabIndex = 43
        Me.move4.Text = "★"
        '
        'Timer1
        '
        '
        'Record
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(872, 695)
        Me.Controls.Add(Me.move4)
        Me.Controls.Add(Me.move3)
        Me.Controls.Add(Me.move2)
        Me.Controls.Add(Me.move1)
        Me.Controls.Add(Me.RecordDgvSel)
        Me.Controls.Add(Me.RecordDgv)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnRecordReturn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOutput)
        Me.Controls.Add(Me.btnRecordDel)
        Me.Controls.Add(Me.btnRecordUp)
        Me.Controls.Add(Me.btnRecordNew)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.Name = "Record"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "日記"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RecordDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordDgvSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordTableSelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopEventBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOutput As System.Windows.Forms.Button
    Friend WithEvents btnRecordDel As System.Windows.Forms.Button
    Friend WithEvents btnRecordUp As System.Windows.Forms.Button
    Friend WithEvents btnRecordNew As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSel3 As System.Windows.Forms.Button
    Friend WithEvents 抽出区分 As System.Windows.Forms.TextBox
    Friend WithEvents btnSel2 As System.Windows.Forms.Button
    Friend WithEvents btnSel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOut As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecordDataSet As StopB.RecordData
    Friend WithEvents RecordTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PopUpDataSet1 As StopB.PopUpDataSet
    Friend WithEvents PopEventBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnRecordReturn As System.Windows.Forms.Button
    Friend WithEvents RecordTableSelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RecordDgv As System.Windows.Forms.DataGridView
    Friend WithEvents RecordDgvSel As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents move1 As System.Windows.Forms.Label
    Friend WithEvents move2 As System.Windows.Forms.Label
    Friend WithEvents move3 As System.Windows.Forms.Label
    Friend WithEvents move4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
