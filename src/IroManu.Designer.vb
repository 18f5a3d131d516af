<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IroManu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IroManu))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.move1 = New System.Windows.Forms.Label()
        Me.move2 = New System.Windows.Forms.Label()
        Me.move3 = New System.Windows.Forms.Label()
        Me.move4 = New System.Windows.Forms.Label()
        Me.move5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightCyan
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(28, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(407, 312)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Violet
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(28, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 46)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "色々・・ﾄﾚｰﾆﾝｸﾞの説明"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(346, 25)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(89, 46)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "閉じる"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Violet
        Me.Label3.Location = New System.Drawing.Point(417, 437)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "jalrilin"
        '
        'Timer1
        '
        '
        'move1
        '
        Me.move1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move1.Location = New System.Drawing.Point(213, 92)
        Me.move1.Name = "move1"
        Me.move1.Size = New System.Drawing.Size(23, 15)
        Me.move1.TabIndex = 13
        Me.move1.Text = "●"
        Me.move1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'move2
        '
        Me.move2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move2.Location = New System.Drawing.Point(242, 91)
        Me.move2.Name = "move2"
        Me.move2.Size = New System.Drawing.Size(23, 16)
        Me.move2.TabIndex = 13
        Me.move2.Text = "●"
        Me.move2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'move3
        '
        Me.move3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move3.Location = New System.Drawing.Point(271, 80)
        Me.move3.Name = "move3"
        Me.move3.Size = New System.Drawing.Size(33, 30)
        Me.move3.TabIndex = 13
        Me.move3.Text = "●"
        Me.move3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'move4
        '
        Me.move4.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move4.Location = New System.Drawing.Point(310, 78)
        Me.move4.Name = "move4"
        Me.move4.Size = New System.Drawing.Size(47, 34)
        Me.move4.TabIndex = 13
        Me.move4.Text = "●"
        Me.move4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'move5
        '
        Me.move5.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.move5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.move5.Location = New System.Drawing.Point(354, 80)
        Me.move5.Name = "move5"
        Me.move5.Size = New System.Drawing.Size(40, 34)
        Me.move5.TabIndex = 13
        Me.move5.Text = "●"
        Me.move5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'IroManu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(468, 462)
        Me.Controls.Add(Me.move5)
        Me.Controls.Add(Me.move4)
        Me.Controls.Add(Me.move3)
        Me.Controls.Add(Me.move2)
        Me.Controls.Add(Me.move1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnReturn)
        Me.MaximizeBox = False
        Me.Name = "IroManu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "色々・メモ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents move1 As System.Windows.Forms.Label
    Friend WithEvents move2 As System.Windows.Forms.Label
    Friend WithEvents move3 As System.Windows.Forms.Label
    Friend WithEvents move4 As System.Windows.Forms.Label
    Friend WithEvents move5 As System.Windows.Forms.Label
End Class
