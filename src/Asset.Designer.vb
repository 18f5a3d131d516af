<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Asset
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOutput = New System.Windows.Forms.Button()
        Me.btnAssetReturn = New System.Windows.Forms.Button()
        Me.btnAssetDel = New System.Windows.Forms.Button()
        Me.btnAssetUp = New System.Windows.Forms.Button()
        Me.btnAssetNew = New System.Windows.Forms.Button()
        Me.AssetTableDgv = New System.Windows.Forms.DataGridView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssetTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssetData = New StopB.AssetData()
        Me.PopUpDataSet1 = New StopB.PopUpDataSet()
        CType(Me.AssetTableDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssetTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssetData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Violet
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(62, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 51)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "資  産  管  理"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOutput
        '
        Me.btnOutput.BackColor = System.Drawing.Color.LightCyan
        Me.btnOutput.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnOutput.Location = New System.Drawing.Point(309, 94)
        Me.btnOutput.Name = "btnOutput"
        Me.btnOutput.Size = New System.Drawing.Size(76, 23)
        Me.btnOutput.TabIndex = 22
        Me.btnOutput.Text = "ファイル出力"
        Me.btnOutput.UseVisualStyleBackColor = False
        '
        'btnAssetReturn
        '
        Me.btnAssetReturn.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnAssetReturn.ForeColor = System.Drawing.Color.White
        Me.btnAssetReturn.Location = New System.Drawing.Point(542, 27)
        Me.btnAssetReturn.Name = "btnAssetReturn"
        Me.btnAssetReturn.Size = New System.Drawing.Size(76, 51)
        Me.btnAssetReturn.TabIndex = 19
        Me.btnAssetReturn.Text = "戻る"
        Me.btnAssetReturn.UseVisualStyleBackColor = False
        '
        'btnAssetDel
        '
        Me.btnAssetDel.BackColor = System.Drawing.Color.LightCyan
        Me.btnAssetDel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnAssetDel.Location = New System.Drawing.Point(227, 94)
        Me.btnAssetDel.Name = "btnAssetDel"
        Me.btnAssetDel.Size = New System.Drawing.Size(76, 23)
        Me.btnAssetDel.TabIndex = 21
        Me.btnAssetDel.Text = "削除"
        Me.btnAssetDel.UseVisualStyleBackColor = False
        '
        'btnAssetUp
        '
        Me.btnAssetUp.BackColor = System.Drawing.Color.LightCyan
        Me.btnAssetUp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnAssetUp.Location = New System.Drawing.Point(144, 94)
        Me.btnAssetUp.Name = "btnAssetUp"
        Me.btnAssetUp.Size = New System.Drawing.Size(76, 23)
        Me.btnAssetUp.TabIndex = 20
        Me.btnAssetUp.Text = "更新"
        Me.btnAssetUp.UseVisualStyleBackColor = False
        '
        'btnAssetNew
        '
        Me.btnAssetNew.BackColor = System.Drawing.Color.LightCyan
        Me.btnAssetNew.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnAssetNew.Location = New System.Drawing.Point(62, 94)
        Me.btnAssetNew.Name = "btnAssetNew"
        Me.btnAssetNew.Size = New System.Drawing.Size(76, 23)
        Me.btnAssetNew.TabIndex = 18
        Me.btnAssetNew.Text = "追加"
        Me.btnAssetNew.UseVisualStyleBackColor = False
        '
        'AssetTableDgv
        '
        Me.AssetTableDgv.AutoGenerateColumns = False
        Me.AssetTableDgv.BackgroundColor = System.Drawing.Color.LightCyan
        Me.AssetTableDgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.AssetTableDgv.DataSource = Me.AssetTableBindingSource
        Me.AssetTableDgv.Location = New System.Drawing.Point(62, 123)
        Me.AssetTableDgv.Name = "AssetTableDgv"
        Me.AssetTableDgv.RowTemplate.Height = 21
        Me.AssetTableDgv.Size = New System.Drawing.Size(556, 220)
        Me.AssetTableDgv.TabIndex = 25
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.HotPink
        Me.Label7.Location = New System.Drawing.Point(613, 365)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 16)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Fabrikam"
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "資産区分"
        Me.DataGridViewTextBoxColumn2.HeaderText = "資産区分"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "資産価値"
        Me.DataGridViewTextBoxColumn3.HeaderText = "資産価値"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "単位"
        Me.DataGridViewTextBoxColumn4.HeaderText = "単位"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "資産内容"
        Me.DataGridViewTextBoxColumn5.HeaderText = "資産内容"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn6.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'AssetTableBindingSource
        '
        Me.AssetTableBindingSource.DataMember = "AssetTable"
        Me.AssetTableBindingSource.DataSource = Me.AssetData
        '
        'AssetData
        '
        Me.AssetData.DataSetName = "AssetData"
        Me.AssetData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PopUpDataSet1
        '
        Me.PopUpDataSet1.DataSetName = "PopUpDataSet"
        Me.PopUpDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Asset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(664, 390)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AssetTableDgv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOutput)
        Me.Controls.Add(Me.btnAssetReturn)
        Me.Controls.Add(Me.btnAssetDel)
        Me.Controls.Add(Me.btnAssetUp)
        Me.Controls.Add(Me.btnAssetNew)
        Me.MaximizeBox = False
        Me.Name = "Asset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asset"
        CType(Me.AssetTableDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssetTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssetData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOutput As System.Windows.Forms.Button
    Friend WithEvents btnAssetReturn As System.Windows.Forms.Button
    Friend WithEvents btnAssetDel As System.Windows.Forms.Button
    Friend WithEvents btnAssetUp As System.Windows.Forms.Button
    Friend WithEvents btnAssetNew As System.Windows.Forms.Button
    Friend WithEvents AssetData As StopB.AssetData
    Friend WithEvents AssetTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssetTableDgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PopUpDataSet1 As StopB.PopUpDataSet
End Class
