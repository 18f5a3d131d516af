<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameOver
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.MsgArea = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.mrk1 = New System.Windows.Forms.Label
        Me.mrk2 = New System.Windows.Forms.Label
        Me.mrk3 = New System.Windows.Forms.Label
        Me.mrk4 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(155, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 80)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ゲーム・オーバー"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.menu1
        Me.PictureBox1.Location = New System.Drawing.Point(55, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = My.Resources.Resources.menu1
        Me.PictureBox2.Location = New System.Drawing.Point(299, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 79)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'MsgArea
        '
        Me.MsgArea.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MsgArea.ForeColor = System.Drawing.Color.White
        Me.MsgArea.Location = New System.Drawing.Point(75, 135)
        Me.MsgArea.Name = "MsgArea"
        Me.MsgArea.Size = New System.Drawing.Size(374, 67)
        Me.MsgArea.TabIndex = 3
        Me.MsgArea.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("HG丸ｺﾞｼｯｸM-PRO", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(402, 29)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(61, 80)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Violet
        Me.Label2.Location = New System.Drawing.Point(463, 230)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "jalrilin"
        '
        'mrk1
        '
        Me.mrk1.BackColor = System.Drawing.Color.MidnightBlue
        Me.mrk1.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.mrk1.Location = New System.Drawing.Point(14, 123)
        Me.mrk1.Name = "mrk1"
        Me.mrk1.Size = New System.Drawing.Size(39, 39)
        Me.mrk1.TabIndex = 5
        Me.mrk1.Text = "★"
        '
        'mrk2
        '
        Me.mrk2.BackColor = System.Drawing.Color.MidnightBlue
        Me.mrk2.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.mrk2.Location = New System.Drawing.Point(299, 213)
        Me.mrk2.Name = "mrk2"
        Me.mrk2.Size = New System.Drawing.Size(41, 32)
        Me.mrk2.TabIndex = 6
        Me.mrk2.Text = "★"
        '
        'mrk3
        '
        Me.mrk3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.mrk3.Location = New System.Drawing.Point(170, 213)
        Me.mrk3.Name = "mrk3"
        Me.mrk3.Size = New System.Drawing.Size(31, 28)
        Me.mrk3.TabIndex = 7
        Me.mrk3.Text = "★"
        '
        'mrk4
        '
        Me.mrk4.BackColor = System.Drawing.Color.MidnightBlue
        Me.mrk4.Font = New System.Drawing.Font("MS UI Gothic", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.mrk4.Location = New System.Drawing.Point(455, 135)
        Me.mrk4.Name = "mrk4"
        Me.mrk4.Size = New System.Drawing.Size(47, 47)
        Me.mrk4.TabIndex = 6
        Me.mrk4.Text = "★"
        '
        'GameOver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.ClientSize = New System.Drawing.Size(514, 254)
        Me.Controls.Add(Me.mrk3)
        Me.Controls.Add(Me.mrk4)
        Me.Controls.Add(Me.mrk2)
        Me.Controls.Add(Me.mrk1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.MsgArea)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "GameOver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GameOver"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MsgArea As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mrk1 As System.Windows.Forms.Label
    Friend WithEvents mrk2 As System.Windows.Forms.Label
    Friend WithEvents mrk3 As System.Windows.Forms.Label
    Friend WithEvents mrk4 As System.Windows.Forms.Label
End Class
