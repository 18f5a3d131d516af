<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Log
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
    'コードエディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.btnSelName = New System.Windows.Forms.Button()
        Me.btnSelKubn = New System.Windows.Forms.Button()
        Me.btnSelDate = New System.Windows.Forms.Button()
        Me.抽出文言 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnBest = New System.Windows.Forms.Button()
        Me.LogTableDgv = New System.Windows.Forms.DataGridView()
        Me.LogTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogData = New StopB.LogData()
        Me.LogTableSelDgv = New System.Windows.Forms.DataGridView()
        Me.LogTableSelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnDel = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LogTableDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogTableSelDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogTableSelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(582, 25)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(75, 49)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'btnSelName
        '
        Me.btnSelName.BackColor = System.Drawing.Color.LightCyan
        Me.btnSelName.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnSelName.Location = New System.Drawing.Point(10, 46)
        Me.btnSelName.Name = "btnSelName"
        Me.btnSelName.Size = New System.Drawing.Size(86, 23)
        Me.btnSelName.TabIndex = 3
        Me.btnSelName.Text = "名前で抽出"
        Me.btnSelName.UseVisualStyleBackColor = False
        '
        'btnSelKubn
        '
        Me.btnSelKubn.BackColor = System.Drawing.Color.LightCyan
        Me.btnSelKubn.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnSelKubn.Location = New System.Drawing.Point(102, 46)
        Me.btnSelKubn.Name = "btnSelKubn"
        Me.btnSelKubn.Size = New System.Drawing.Size(86, 23)
        Me.btnSelKubn.TabIndex = 3
        Me.btnSelKubn.Text = "区分１で抽出"
        Me.btnSelKubn.UseVisualStyleBackColor = False
        '
        'btnSelDate
        '
        Me.btnSelDate.BackColor = System.Drawing.Color.LightCyan
        Me.btnSelDate.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnSelDate.Location = New System.Drawing.Point(194, 46)
        Me.btnSelDate.Name = "btnSelDate"
        Me.btnSelDate.Size = New System.Drawing.Size(86, 23)
        Me.btnSelDate.TabIndex = 3
        Me.btnSelDate.Text = "日付で抽出"
        Me.btnSelDate.UseVisualStyleBackColor = False
        '
        '抽出文言
        '
        Me.抽出文言.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.抽出文言.Location = New System.Drawing.Point(10, 21)
        Me.抽出文言.MaxLength = 20
        Me.抽出文言.Name = "抽出文言"
        Me.抽出文言.Size = New System.Drawing.Size(267, 19)
        Me.抽出文言.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(40, 378)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "名前・区分１・日付で抽出"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSelName)
        Me.GroupBox1.Controls.Add(Me.抽出文言)
        Me.GroupBox1.Controls.Add(Me.btnSelKubn)
        Me.GroupBox1.Controls.Add(Me.btnSelDate)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(274, 319)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 75)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "中間一致で抽出"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Violet
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(157, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(325, 49)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "実  績  履  歴"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Violet
        Me.Label3.Location = New System.Drawing.Point(654, 608)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "jalrilin"
        '
        'btnBest
        '
        Me.btnBest.BackColor = System.Drawing.Color.LightCyan
        Me.btnBest.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBest.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnBest.Location = New System.Drawing.Point(501, 26)
        Me.btnBest.Name = "btnBest"
        Me.btnBest.Size = New System.Drawing.Size(75, 48)
        Me.btnBest.TabIndex = 11
        Me.btnBest.Text = "ベスト５"
        Me.btnBest.UseVisualStyleBackColor = False
        '
        'LogTableDgv
        '
        Me.LogTableDgv.AutoGenerateColumns = False
        Me.LogTableDgv.BackgroundColor = System.Drawing.Color.LightCyan
        Me.LogTableDgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn15})
        Me.LogTableDgv.DataSource = Me.LogTableBindingSource
        Me.LogTableDgv.Location = New System.Drawing.Point(43, 103)
        Me.LogTableDgv.Name = "LogTableDgv"
        Me.LogTableDgv.RowTemplate.Height = 21
        Me.LogTableDgv.Size = New System.Drawing.Size(614, 210)
        Me.LogTableDgv.TabIndex = 11
        '
        'LogTableBindingSource
        '
        Me.LogTableBindingSource.DataMember = "LogTable"
        Me.LogTableBindingSource.DataSource = Me.LogData
        '
        'LogData
        '
        Me.LogData.DataSetName = "LogData"
        Me.LogData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogTableSelDgv
        '
        Me.LogTableSelDgv.AutoGenerateColumns = False
        Me.LogTableSelDgv.BackgroundColor = System.Drawing.Color.LightCyan
        Me.LogTableSelDgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16})
        Me.LogTableSelDgv.DataSource = Me.LogTableSelBindingSource
        Me.LogTableSelDgv.Location = New System.Drawing.Point(43, 400)
        Me.LogTableSelDgv.Name = "LogTableSelDgv"
        Me.LogTableSelDgv.RowTemplate.Height = 21
        Me.LogTableSelDgv.Size = New System.Drawing.Size(614, 197)
        Me.LogTableSelDgv.TabIndex = 11
        '
        'LogTableSelBindingSource
        '
        Me.LogTableSelBindingSource.DataMember = "LogTableSel"
        Me.LogTableSelBindingSource.DataSource = Me.LogData
        '
        'btnDel
        '
        Me.btnDel.BackColor = System.Drawing.Color.LightCyan
        Me.btnDel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnDel.Location = New System.Drawing.Point(43, 74)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(76, 23)
        Me.btnDel.TabIndex = 12
        Me.btnDel.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.btnDel, "削除したい行をクリックしてからボタンを押す")
        Me.btnDel.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "名前"
        Me.DataGridViewTextBoxColumn8.HeaderText = "名前"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "区分１"
        Me.DataGridViewTextBoxColumn9.HeaderText = "区分１"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "区分２"
        Me.DataGridViewTextBoxColumn10.HeaderText = "区分２"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn11.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "時間"
        Me.DataGridViewTextBoxColumn12.HeaderText = "時間"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "得点"
        Me.DataGridViewTextBoxColumn13.HeaderText = "得点"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 60
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn14.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SortKey"
        Me.DataGridViewTextBoxColumn16.HeaderText = "SortKey"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "名前"
        Me.DataGridViewTextBoxColumn1.HeaderText = "名前"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "区分１"
        Me.DataGridViewTextBoxColumn2.HeaderText = "区分１"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "区分２"
        Me.DataGridViewTextBoxColumn3.HeaderText = "区分２"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn4.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "時間"
        Me.DataGridViewTextBoxColumn5.HeaderText = "時間"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "得点"
        Me.DataGridViewTextBoxColumn6.HeaderText = "得点"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn7.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SortKey"
        Me.DataGridViewTextBoxColumn15.HeaderText = "SortKey"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(705, 633)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.LogTableSelDgv)
        Me.Controls.Add(Me.LogTableDgv)
        Me.Controls.Add(Me.btnBest)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LogTableDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogTableSelDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogTableSelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogData As StopB.LogData
    Friend WithEvents LogTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnSelName As System.Windows.Forms.Button
    Friend WithEvents btnSelKubn As System.Windows.Forms.Button
    Friend WithEvents btnSelDate As System.Windows.Forms.Button
    Friend WithEvents LogTableSelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 抽出文言 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBest As System.Windows.Forms.Button
    Friend WithEvents LogTableDgv As System.Windows.Forms.DataGridView
    Friend WithEvents LogTableSelDgv As System.Windows.Forms.DataGridView
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
