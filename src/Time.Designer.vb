<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Time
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
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnReturn = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.難易度 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.解答欄 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.メッセージ = New System.Windows.Forms.Label
        Me.btnChk = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.A = New System.Windows.Forms.Label
        Me.Q = New System.Windows.Forms.Label
        Me.Z = New System.Windows.Forms.Label
        Me.S = New System.Windows.Forms.Label
        Me.W = New System.Windows.Forms.Label
        Me.X = New System.Windows.Forms.Label
        Me.EE = New System.Windows.Forms.Label
        Me.D = New System.Windows.Forms.Label
        Me.C = New System.Windows.Forms.Label
        Me.R = New System.Windows.Forms.Label
        Me.F = New System.Windows.Forms.Label
        Me.V = New System.Windows.Forms.Label
        Me.T = New System.Windows.Forms.Label
        Me.G = New System.Windows.Forms.Label
        Me.B = New System.Windows.Forms.Label
        Me.Y = New System.Windows.Forms.Label
        Me.H = New System.Windows.Forms.Label
        Me.N = New System.Windows.Forms.Label
        Me.U = New System.Windows.Forms.Label
        Me.J = New System.Windows.Forms.Label
        Me.M = New System.Windows.Forms.Label
        Me.K = New System.Windows.Forms.Label
        Me.I = New System.Windows.Forms.Label
        Me.O = New System.Windows.Forms.Label
        Me.L = New System.Windows.Forms.Label
        Me.P = New System.Windows.Forms.Label
        Me.LogData1 = New StopB.LogData
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Violet
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(47, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(364, 57)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "A　から　Z　まで"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(449, 30)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(114, 57)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.LightCyan
        Me.btnStart.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnStart.Location = New System.Drawing.Point(50, 153)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(524, 36)
        Me.btnStart.TabIndex = 3
        Me.btnStart.Text = "ﾄﾚｰﾆﾝｸﾞ開始"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(233, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 29)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "１：約３秒／文字，２：約２秒／文字，３：約１秒・文字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "４：約０．５秒／文字，５：キーボードナビなし" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '難易度
        '
        Me.難易度.BackColor = System.Drawing.Color.LightCyan
        Me.難易度.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.難易度.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.難易度.Location = New System.Drawing.Point(175, 118)
        Me.難易度.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.難易度.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.難易度.Name = "難易度"
        Me.難易度.Size = New System.Drawing.Size(51, 26)
        Me.難易度.TabIndex = 2
        Me.難易度.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.難易度.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(46, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 20)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "レベル設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '解答欄
        '
        Me.解答欄.Location = New System.Drawing.Point(62, 347)
        Me.解答欄.Name = "解答欄"
        Me.解答欄.Size = New System.Drawing.Size(476, 20)
        Me.解答欄.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(270, 408)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 25)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "チェック結果"
        '
        'メッセージ
        '
        Me.メッセージ.BackColor = System.Drawing.Color.White
        Me.メッセージ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.メッセージ.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.メッセージ.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.メッセージ.Location = New System.Drawing.Point(378, 407)
        Me.メッセージ.Name = "メッセージ"
        Me.メッセージ.Size = New System.Drawing.Size(160, 25)
        Me.メッセージ.TabIndex = 40
        '
        'btnChk
        '
        Me.btnChk.BackColor = System.Drawing.Color.LightCyan
        Me.btnChk.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnChk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnChk.Location = New System.Drawing.Point(43, 388)
        Me.btnChk.Name = "btnChk"
        Me.btnChk.Size = New System.Drawing.Size(215, 59)
        Me.btnChk.TabIndex = 4
        Me.btnChk.Text = "解答チェック"
        Me.btnChk.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(42, 458)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(521, 25)
        Me.ProgressBar1.TabIndex = 42
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Violet
        Me.Label7.Location = New System.Drawing.Point(559, 497)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 16)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "jalrilin"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(48, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 19)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "AからZの入力欄"
        '
        'A
        '
        Me.A.BackColor = System.Drawing.Color.CornflowerBlue
        Me.A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.A.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.A.Location = New System.Drawing.Point(161, 271)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(23, 22)
        Me.A.TabIndex = 45
        Me.A.Text = "A"
        Me.A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Q
        '
        Me.Q.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Q.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Q.Location = New System.Drawing.Point(145, 247)
        Me.Q.Name = "Q"
        Me.Q.Size = New System.Drawing.Size(23, 22)
        Me.Q.TabIndex = 45
        Me.Q.Text = "Q"
        Me.Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Z
        '
        Me.Z.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Z.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Z.Location = New System.Drawing.Point(175, 295)
        Me.Z.Name = "Z"
        Me.Z.Size = New System.Drawing.Size(23, 22)
        Me.Z.TabIndex = 45
        Me.Z.Text = "Z"
        Me.Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S
        '
        Me.S.BackColor = System.Drawing.Color.CornflowerBlue
        Me.S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.S.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.S.Location = New System.Drawing.Point(191, 271)
        Me.S.Name = "S"
        Me.S.Size = New System.Drawing.Size(23, 22)
        Me.S.TabIndex = 45
        Me.S.Text = "S"
        Me.S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'W
        '
        Me.W.BackColor = System.Drawing.Color.CornflowerBlue
        Me.W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.W.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W.Location = New System.Drawing.Point(175, 247)
        Me.W.Name = "W"
        Me.W.Size = New System.Drawing.Size(23, 22)
        Me.W.TabIndex = 45
        Me.W.Text = "W"
        Me.W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X
        '
        Me.X.BackColor = System.Drawing.Color.CornflowerBlue
        Me.X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.X.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.X.Location = New System.Drawing.Point(205, 295)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(23, 22)
        Me.X.TabIndex = 45
        Me.X.Text = "X"
        Me.X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EE
        '
        Me.EE.BackColor = System.Drawing.Color.CornflowerBlue
        Me.EE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EE.Location = New System.Drawing.Point(205, 247)
        Me.EE.Name = "EE"
        Me.EE.Size = New System.Drawing.Size(23, 22)
        Me.EE.TabIndex = 45
        Me.EE.Text = "E"
        Me.EE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D
        '
        Me.D.BackColor = System.Drawing.Color.CornflowerBlue
        Me.D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.D.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.D.Location = New System.Drawing.Point(222, 271)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(23, 22)
        Me.D.TabIndex = 45
        Me.D.Text = "D"
        Me.D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C
        '
        Me.C.BackColor = System.Drawing.Color.CornflowerBlue
        Me.C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.C.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.C.Location = New System.Drawing.Point(236, 295)
        Me.C.Name = "C"
        Me.C.Size = New System.Drawing.Size(23, 22)
        Me.C.TabIndex = 45
        Me.C.Text = "C"
        Me.C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R
        '
        Me.R.BackColor = System.Drawing.Color.CornflowerBlue
        Me.R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.R.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.R.Location = New System.Drawing.Point(236, 247)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(23, 22)
        Me.R.TabIndex = 45
        Me.R.Text = "R"
        Me.R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F
        '
        Me.F.BackColor = System.Drawing.Color.CornflowerBlue
        Me.F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.F.Location = New System.Drawing.Point(252, 271)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(23, 22)
        Me.F.TabIndex = 45
        Me.F.Text = "F"
        Me.F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'V
        '
        Me.V.BackColor = System.Drawing.Color.CornflowerBlue
        Me.V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.V.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.V.Location = New System.Drawing.Point(266, 295)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(23, 22)
        Me.V.TabIndex = 45
        Me.V.Text = "V"
        Me.V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T
        '
        Me.T.BackColor = System.Drawing.Color.CornflowerBlue
        Me.T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.T.Location = New System.Drawing.Point(266, 247)
        Me.T.Name = "T"
        Me.T.Size = New System.Drawing.Size(23, 22)
        Me.T.TabIndex = 45
        Me.T.Text = "T"
        Me.T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G
        '
        Me.G.BackColor = System.Drawing.Color.CornflowerBlue
        Me.G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.G.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G.Location = New System.Drawing.Point(282, 271)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(23, 22)
        Me.G.TabIndex = 45
        Me.G.Text = "G"
        Me.G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.CornflowerBlue
        Me.B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.B.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B.Location = New System.Drawing.Point(295, 295)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(23, 22)
        Me.B.TabIndex = 45
        Me.B.Text = "B"
        Me.B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Y
        '
        Me.Y.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Y.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Y.Location = New System.Drawing.Point(296, 247)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(23, 22)
        Me.Y.TabIndex = 45
        Me.Y.Text = "Y"
        Me.Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'H
        '
        Me.H.BackColor = System.Drawing.Color.CornflowerBlue
        Me.H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.H.Location = New System.Drawing.Point(313, 271)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(23, 22)
        Me.H.TabIndex = 45
        Me.H.Text = "H"
        Me.H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N
        '
        Me.N.BackColor = System.Drawing.Color.CornflowerBlue
        Me.N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.N.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N.Location = New System.Drawing.Point(326, 295)
        Me.N.Name = "N"
        Me.N.Size = New System.Drawing.Size(23, 22)
        Me.N.TabIndex = 45
        Me.N.Text = "N"
        Me.N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'U
        '
        Me.U.BackColor = System.Drawing.Color.CornflowerBlue
        Me.U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.U.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.U.Location = New System.Drawing.Point(326, 247)
        Me.U.Name = "U"
        Me.U.Size = New System.Drawing.Size(23, 22)
        Me.U.TabIndex = 45
        Me.U.Text = "U"
        Me.U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J
        '
        Me.J.BackColor = System.Drawing.Color.CornflowerBlue
        Me.J.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.J.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.J.Location = New System.Drawing.Point(343, 271)
        Me.J.Name = "J"
        Me.J.Size = New System.Drawing.Size(23, 22)
        Me.J.TabIndex = 45
        Me.J.Text = "J"
        Me.J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M
        '
        Me.M.BackColor = System.Drawing.Color.CornflowerBlue
        Me.M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.M.Location = New System.Drawing.Point(356, 295)
        Me.M.Name = "M"
        Me.M.Size = New System.Drawing.Size(23, 22)
        Me.M.TabIndex = 45
        Me.M.Text = "M"
        Me.M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'K
        '
        Me.K.BackColor = System.Drawing.Color.CornflowerBlue
        Me.K.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.K.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.K.Location = New System.Drawing.Point(373, 271)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(23, 22)
        Me.K.TabIndex = 45
        Me.K.Text = "K"
        Me.K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I
        '
        Me.I.BackColor = System.Drawing.Color.CornflowerBlue
        Me.I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.I.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.I.Location = New System.Drawing.Point(356, 247)
        Me.I.Name = "I"
        Me.I.Size = New System.Drawing.Size(23, 22)
        Me.I.TabIndex = 45
        Me.I.Text = "I"
        Me.I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'O
        '
        Me.O.BackColor = System.Drawing.Color.CornflowerBlue
        Me.O.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.O.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.O.Location = New System.Drawing.Point(386, 247)
        Me.O.Name = "O"
        Me.O.Size = New System.Drawing.Size(23, 22)
        Me.O.TabIndex = 45
        Me.O.Text = "O"
        Me.O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L
        '
        Me.L.BackColor = System.Drawing.Color.CornflowerBlue
        Me.L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L.Location = New System.Drawing.Point(404, 271)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(23, 22)
        Me.L.TabIndex = 45
        Me.L.Text = "L"
        Me.L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P
        '
        Me.P.BackColor = System.Drawing.Color.CornflowerBlue
        Me.P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.P.Location = New System.Drawing.Point(417, 247)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(23, 22)
        Me.P.TabIndex = 45
        Me.P.Text = "P"
        Me.P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogData1
        '
        Me.LogData1.DataSetName = "LogData"
        Me.LogData1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(126, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 117)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "キーボード・ナビ"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(259, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 22)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "<"
        '
        'Time
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(610, 522)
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
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.メッセージ)
        Me.Controls.Add(Me.btnChk)
        Me.Controls.Add(Me.解答欄)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.難易度)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MaximizeBox = False
        Me.Name = "Time"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ＡtoZ"
        CType(Me.難易度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogData1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 難易度 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 解答欄 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents メッセージ As System.Windows.Forms.Label
    Friend WithEvents btnChk As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LogData1 As StopB.LogData
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents A As System.Windows.Forms.Label
    Friend WithEvents Q As System.Windows.Forms.Label
    Friend WithEvents Z As System.Windows.Forms.Label
    Friend WithEvents S As System.Windows.Forms.Label
    Friend WithEvents W As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.Label
    Friend WithEvents EE As System.Windows.Forms.Label
    Friend WithEvents D As System.Windows.Forms.Label
    Friend WithEvents C As System.Windows.Forms.Label
    Friend WithEvents R As System.Windows.Forms.Label
    Friend WithEvents F As System.Windows.Forms.Label
    Friend WithEvents V As System.Windows.Forms.Label
    Friend WithEvents T As System.Windows.Forms.Label
    Friend WithEvents G As System.Windows.Forms.Label
    Friend WithEvents B As System.Windows.Forms.Label
    Friend WithEvents Y As System.Windows.Forms.Label
    Friend WithEvents H As System.Windows.Forms.Label
    Friend WithEvents N As System.Windows.Forms.Label
    Friend WithEvents U As System.Windows.Forms.Label
    Friend WithEvents J As System.Windows.Forms.Label
    Friend WithEvents M As System.Windows.Forms.Label
    Friend WithEvents K As System.Windows.Forms.Label
    Friend WithEvents I As System.Windows.Forms.Label
    Friend WithEvents O As System.Windows.Forms.Label
    Friend WithEvents L As System.Windows.Forms.Label
    Friend WithEvents P As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
