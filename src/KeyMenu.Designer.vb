<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyMenu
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
        Me.btnTime = New System.Windows.Forms.Button
        Me.btnTime2 = New System.Windows.Forms.Button
        Me.btnKey = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnTimeManu = New System.Windows.Forms.Button
        Me.M = New System.Windows.Forms.Label
        Me.N = New System.Windows.Forms.Label
        Me.B = New System.Windows.Forms.Label
        Me.V = New System.Windows.Forms.Label
        Me.C = New System.Windows.Forms.Label
        Me.X = New System.Windows.Forms.Label
        Me.Z = New System.Windows.Forms.Label
        Me.P = New System.Windows.Forms.Label
        Me.O = New System.Windows.Forms.Label
        Me.I = New System.Windows.Forms.Label
        Me.U = New System.Windows.Forms.Label
        Me.Y = New System.Windows.Forms.Label
        Me.T = New System.Windows.Forms.Label
        Me.R = New System.Windows.Forms.Label
        Me.EE = New System.Windows.Forms.Label
        Me.W = New System.Windows.Forms.Label
        Me.Q = New System.Windows.Forms.Label
        Me.L = New System.Windows.Forms.Label
        Me.K = New System.Windows.Forms.Label
        Me.J = New System.Windows.Forms.Label
        Me.H = New System.Windows.Forms.Label
        Me.G = New System.Windows.Forms.Label
        Me.F = New System.Windows.Forms.Label
        Me.D = New System.Windows.Forms.Label
        Me.S = New System.Windows.Forms.Label
        Me.A = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTime
        '
        Me.btnTime.BackColor = System.Drawing.Color.White
        Me.btnTime.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTime.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnTime.Location = New System.Drawing.Point(84, 130)
        Me.btnTime.Name = "btnTime"
        Me.btnTime.Size = New System.Drawing.Size(295, 31)
        Me.btnTime.TabIndex = 0
        Me.btnTime.Text = "AからZまでの入力練習"
        Me.btnTime.UseVisualStyleBackColor = False
        '
        'btnTime2
        '
        Me.btnTime2.BackColor = System.Drawing.Color.White
        Me.btnTime2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTime2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnTime2.Location = New System.Drawing.Point(84, 167)
        Me.btnTime2.Name = "btnTime2"
        Me.btnTime2.Size = New System.Drawing.Size(295, 31)
        Me.btnTime2.TabIndex = 1
        Me.btnTime2.Text = "かなのローマ字入力練習"
        Me.btnTime2.UseVisualStyleBackColor = False
        '
        'btnKey
        '
        Me.btnKey.BackColor = System.Drawing.Color.White
        Me.btnKey.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKey.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnKey.Location = New System.Drawing.Point(84, 93)
        Me.btnKey.Name = "btnKey"
        Me.btnKey.Size = New System.Drawing.Size(295, 31)
        Me.btnKey.TabIndex = 2
        Me.btnKey.Text = "キーボードゲーム"
        Me.btnKey.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Violet
        Me.Label12.Location = New System.Drawing.Point(408, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 16)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "jalrilin"
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(300, 28)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 27)
        Me.btnReturn.TabIndex = 78
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(252, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 12)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "※記録には残りません・・・"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Violet
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(58, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 59)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "ｷｰﾎﾞｰﾄﾞ操作練習"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTimeManu
        '
        Me.btnTimeManu.BackColor = System.Drawing.Color.Violet
        Me.btnTimeManu.ForeColor = System.Drawing.Color.White
        Me.btnTimeManu.Location = New System.Drawing.Point(300, 60)
        Me.btnTimeManu.Name = "btnTimeManu"
        Me.btnTimeManu.Size = New System.Drawing.Size(100, 27)
        Me.btnTimeManu.TabIndex = 81
        Me.btnTimeManu.Text = "トレーニング説明"
        Me.btnTimeManu.UseVisualStyleBackColor = False
        '
        'M
        '
        Me.M.BackColor = System.Drawing.Color.CornflowerBlue
        Me.M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.M.Location = New System.Drawing.Point(295, 289)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(23, 22)
        Me.M.TabIndex = 98
        Me.M.Text = "M"
        Me.M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N
        '
        Me.N.BackColor = System.Drawing.Color.CornflowerBlue
        Me.N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.N.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N.Location = New System.Drawing.Point(265, 289)
        Me.N.Name = "N"
        Me.N.Size = New System.Drawing.Size(23, 22)
        Me.N.TabIndex = 99
        Me.N.Text = "N"
        Me.N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.CornflowerBlue
        Me.B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B.Location = New System.Drawing.Point(234, 289)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(23, 22)
        Me.B.TabIndex = 100
        Me.B.Text = "B"
        Me.B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'V
        '
        Me.V.BackColor = System.Drawing.Color.CornflowerBlue
        Me.V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.V.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.V.Location = New System.Drawing.Point(205, 289)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(23, 22)
        Me.V.TabIndex = 95
        Me.V.Text = "V"
        Me.V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C
        '
        Me.C.BackColor = System.Drawing.Color.CornflowerBlue
        Me.C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.C.Location = New System.Drawing.Point(175, 289)
        Me.C.Name = "C"
        Me.C.Size = New System.Drawing.Size(23, 22)
        Me.C.TabIndex = 96
        Me.C.Text = "C"
        Me.C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X
        '
        Me.X.BackColor = System.Drawing.Color.CornflowerBlue
        Me.X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.X.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.X.Location = New System.Drawing.Point(144, 289)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(23, 22)
        Me.X.TabIndex = 97
        Me.X.Text = "X"
        Me.X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Z
        '
        Me.Z.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Z.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Z.Location = New System.Drawing.Point(114, 289)
        Me.Z.Name = "Z"
        Me.Z.Size = New System.Drawing.Size(23, 22)
        Me.Z.TabIndex = 101
        Me.Z.Text = "Z"
        Me.Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P
        '
        Me.P.BackColor = System.Drawing.Color.CornflowerBlue
        Me.P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.P.Location = New System.Drawing.Point(356, 241)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(23, 22)
        Me.P.TabIndex = 105
        Me.P.Text = "P"
        Me.P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'O
        '
        Me.O.BackColor = System.Drawing.Color.CornflowerBlue
        Me.O.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.O.Location = New System.Drawing.Point(325, 241)
        Me.O.Name = "O"
        Me.O.Size = New System.Drawing.Size(23, 22)
        Me.O.TabIndex = 106
        Me.O.Text = "O"
        Me.O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I
        '
        Me.I.BackColor = System.Drawing.Color.CornflowerBlue
        Me.I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I.Location = New System.Drawing.Point(295, 241)
        Me.I.Name = "I"
        Me.I.Size = New System.Drawing.Size(23, 22)
        Me.I.TabIndex = 107
        Me.I.Text = "I"
        Me.I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'U
        '
        Me.U.BackColor = System.Drawing.Color.CornflowerBlue
        Me.U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.U.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.U.Location = New System.Drawing.Point(265, 241)
        Me.U.Name = "U"
        Me.U.Size = New System.Drawing.Size(23, 22)
        Me.U.TabIndex = 102
        Me.U.Text = "U"
        Me.U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y
        '
        Me.Y.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Y.Location = New System.Drawing.Point(235, 241)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(23, 22)
        Me.Y.TabIndex = 103
        Me.Y.Text = "Y"
        Me.Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T
        '
        Me.T.BackColor = System.Drawing.Color.CornflowerBlue
        Me.T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.T.Location = New System.Drawing.Point(205, 241)
        Me.T.Name = "T"
        Me.T.Size = New System.Drawing.Size(23, 22)
        Me.T.TabIndex = 104
        Me.T.Text = "T"
        Me.T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R
        '
        Me.R.BackColor = System.Drawing.Color.CornflowerBlue
        Me.R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.R.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.R.Location = New System.Drawing.Point(175, 241)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(23, 22)
        Me.R.TabIndex = 85
        Me.R.Text = "R"
        Me.R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EE
        '
        Me.EE.BackColor = System.Drawing.Color.CornflowerBlue
        Me.EE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EE.Location = New System.Drawing.Point(144, 241)
        Me.EE.Name = "EE"
        Me.EE.Size = New System.Drawing.Size(23, 22)
        Me.EE.TabIndex = 86
        Me.EE.Text = "E"
        Me.EE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'W
        '
        Me.W.BackColor = System.Drawing.Color.CornflowerBlue
        Me.W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.W.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W.Location = New System.Drawing.Point(114, 241)
        Me.W.Name = "W"
        Me.W.Size = New System.Drawing.Size(23, 22)
        Me.W.TabIndex = 87
        Me.W.Text = "W"
        Me.W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Q.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Q.Location = New System.Drawing.Point(84, 241)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(23, 22)
        Me.Q.TabIndex = 82
        Me.Q.Text = "Q"
        Me.Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L
        '
        Me.L.BackColor = System.Drawing.Color.CornflowerBlue
        Me.L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L.Location = New System.Drawing.Point(343, 265)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(23, 22)
        Me.L.TabIndex = 83
        Me.L.Text = "L"
        Me.L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K
        '
        Me.K.BackColor = System.Drawing.Color.CornflowerBlue
        Me.K.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.K.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K.Location = New System.Drawing.Point(312, 265)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(23, 22)
        Me.K.TabIndex = 84
        Me.K.Text = "K"
        Me.K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J
        '
        Me.J.BackColor = System.Drawing.Color.CornflowerBlue
        Me.J.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.J.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.J.Location = New System.Drawing.Point(282, 265)
        Me.J.Name = "J"
        Me.J.Size = New System.Drawing.Size(23, 22)
        Me.J.TabIndex = 88
        Me.J.Text = "J"
        Me.J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'H
        '
        Me.H.BackColor = System.Drawing.Color.CornflowerBlue
        Me.H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.H.Location = New System.Drawing.Point(252, 265)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(23, 22)
        Me.H.TabIndex = 92
        Me.H.Text = "H"
        Me.H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G
        '
        Me.G.BackColor = System.Drawing.Color.CornflowerBlue
        Me.G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.G.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G.Location = New System.Drawing.Point(221, 265)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(23, 22)
        Me.G.TabIndex = 93
        Me.G.Text = "G"
        Me.G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F
        '
        Me.F.BackColor = System.Drawing.Color.CornflowerBlue
        Me.F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.F.Location = New System.Drawing.Point(191, 265)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(23, 22)
        Me.F.TabIndex = 94
        Me.F.Text = "F"
        Me.F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D
        '
        Me.D.BackColor = System.Drawing.Color.CornflowerBlue
        Me.D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.D.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.D.Location = New System.Drawing.Point(161, 265)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(23, 22)
        Me.D.TabIndex = 89
        Me.D.Text = "D"
        Me.D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S
        '
        Me.S.BackColor = System.Drawing.Color.CornflowerBlue
        Me.S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.S.Location = New System.Drawing.Point(130, 265)
        Me.S.Name = "S"
        Me.S.Size = New System.Drawing.Size(23, 22)
        Me.S.TabIndex = 90
        Me.S.Text = "S"
        Me.S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A
        '
        Me.A.BackColor = System.Drawing.Color.CornflowerBlue
        Me.A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.A.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.A.Location = New System.Drawing.Point(100, 265)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(23, 22)
        Me.A.TabIndex = 91
        Me.A.Text = "A"
        Me.A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(58, 212)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 111)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "キーボード・ナビ"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(267, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 22)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "<"
        '
        'Timer1
        '
        '
        'KeyMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(452, 361)
        Me.Controls.Add(Me.M)
        Me.Controls.Add(Me.N)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.C)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Z)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.O)
        Me.Controls.Add(Me.I)
        Me.Controls.Add(Me.U)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.T)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.EE)
        Me.Controls.Add(Me.W)
        Me.Controls.Add(Me.Q)
        Me.Controls.Add(Me.L)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.J)
        Me.Controls.Add(Me.H)
        Me.Controls.Add(Me.G)
        Me.Controls.Add(Me.F)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.S)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.btnTimeManu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnTime2)
        Me.Controls.Add(Me.btnKey)
        Me.Controls.Add(Me.btnTime)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "KeyMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KeyMenu"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTime As System.Windows.Forms.Button
    Friend WithEvents btnTime2 As System.Windows.Forms.Button
    Friend WithEvents btnKey As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnTimeManu As System.Windows.Forms.Button
    Friend WithEvents M As System.Windows.Forms.Label
    Friend WithEvents N As System.Windows.Forms.Label
    Friend WithEvents B As System.Windows.Forms.Label
    Friend WithEvents V As System.Windows.Forms.Label
    Friend WithEvents C As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.Label
    Friend WithEvents Z As System.Windows.Forms.Label
    Friend WithEvents P As System.Windows.Forms.Label
    Friend WithEvents O As System.Windows.Forms.Label
    Friend WithEvents I As System.Windows.Forms.Label
    Friend WithEvents U As System.Windows.Forms.Label
    Friend WithEvents Y As System.Windows.Forms.Label
    Friend WithEvents T As System.Windows.Forms.Label
    Friend WithEvents R As System.Windows.Forms.Label
    Friend WithEvents EE As System.Windows.Forms.Label
    Friend WithEvents W As System.Windows.Forms.Label
    Friend WithEvents Q As System.Windows.Forms.Label
    Friend WithEvents L As System.Windows.Forms.Label
    Friend WithEvents K As System.Windows.Forms.Label
    Friend WithEvents J As System.Windows.Forms.Label
    Friend WithEvents H As System.Windows.Forms.Label
    Friend WithEvents G As System.Windows.Forms.Label
    Friend WithEvents F As System.Windows.Forms.Label
    Friend WithEvents D As System.Windows.Forms.Label
    Friend WithEvents S As System.Windows.Forms.Label
    Friend WithEvents A As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
