<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IroA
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
        Me.Iro13 = New System.Windows.Forms.Label
        Me.Iro15 = New System.Windows.Forms.Label
        Me.Iro16 = New System.Windows.Forms.Label
        Me.Iro19 = New System.Windows.Forms.Label
        Me.Iro18 = New System.Windows.Forms.Label
        Me.Iro17 = New System.Windows.Forms.Label
        Me.Iro14 = New System.Windows.Forms.Label
        Me.Iro12 = New System.Windows.Forms.Label
        Me.Iro11 = New System.Windows.Forms.Label
        Me.Iro21 = New System.Windows.Forms.Label
        Me.Iro22 = New System.Windows.Forms.Label
        Me.Iro24 = New System.Windows.Forms.Label
        Me.Iro27 = New System.Windows.Forms.Label
        Me.Iro28 = New System.Windows.Forms.Label
        Me.Iro29 = New System.Windows.Forms.Label
        Me.Iro26 = New System.Windows.Forms.Label
        Me.Iro25 = New System.Windows.Forms.Label
        Me.Iro23 = New System.Windows.Forms.Label
        Me.Iro31 = New System.Windows.Forms.Label
        Me.Iro32 = New System.Windows.Forms.Label
        Me.Iro34 = New System.Windows.Forms.Label
        Me.Iro37 = New System.Windows.Forms.Label
        Me.Iro38 = New System.Windows.Forms.Label
        Me.Iro39 = New System.Windows.Forms.Label
        Me.Iro36 = New System.Windows.Forms.Label
        Me.Iro35 = New System.Windows.Forms.Label
        Me.Iro33 = New System.Windows.Forms.Label
        Me.Iro41 = New System.Windows.Forms.Label
        Me.Iro42 = New System.Windows.Forms.Label
        Me.Iro44 = New System.Windows.Forms.Label
        Me.Iro47 = New System.Windows.Forms.Label
        Me.Iro48 = New System.Windows.Forms.Label
        Me.Iro49 = New System.Windows.Forms.Label
        Me.Iro46 = New System.Windows.Forms.Label
        Me.Iro45 = New System.Windows.Forms.Label
        Me.Iro43 = New System.Windows.Forms.Label
        Me.Iro51 = New System.Windows.Forms.Label
        Me.Iro52 = New System.Windows.Forms.Label
        Me.Iro54 = New System.Windows.Forms.Label
        Me.Iro57 = New System.Windows.Forms.Label
        Me.Iro58 = New System.Windows.Forms.Label
        Me.Iro59 = New System.Windows.Forms.Label
        Me.Iro56 = New System.Windows.Forms.Label
        Me.Iro55 = New System.Windows.Forms.Label
        Me.Iro53 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Ans = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnChk = New System.Windows.Forms.Button
        Me.レベル = New System.Windows.Forms.Label
        Me.Iro1No = New System.Windows.Forms.Label
        Me.Iro2No = New System.Windows.Forms.Label
        Me.Iro3No = New System.Windows.Forms.Label
        Me.Iro4No = New System.Windows.Forms.Label
        Me.Iro5No = New System.Windows.Forms.Label
        Me.Iro6No = New System.Windows.Forms.Label
        Me.Iro7No = New System.Windows.Forms.Label
        Me.Iro8No = New System.Windows.Forms.Label
        Me.Iro9No = New System.Windows.Forms.Label
        Me.AnsNo = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnReturn = New System.Windows.Forms.Button
        Me.swReturn = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.mrk1 = New System.Windows.Forms.Label
        Me.mrk2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Iro13
        '
        Me.Iro13.BackColor = System.Drawing.Color.LightCyan
        Me.Iro13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro13.Location = New System.Drawing.Point(107, 113)
        Me.Iro13.Name = "Iro13"
        Me.Iro13.Size = New System.Drawing.Size(21, 18)
        Me.Iro13.TabIndex = 7
        Me.Iro13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro15
        '
        Me.Iro15.BackColor = System.Drawing.Color.LightCyan
        Me.Iro15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro15.Location = New System.Drawing.Point(80, 138)
        Me.Iro15.Name = "Iro15"
        Me.Iro15.Size = New System.Drawing.Size(21, 18)
        Me.Iro15.TabIndex = 6
        Me.Iro15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro16
        '
        Me.Iro16.BackColor = System.Drawing.Color.LightCyan
        Me.Iro16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro16.Location = New System.Drawing.Point(107, 138)
        Me.Iro16.Name = "Iro16"
        Me.Iro16.Size = New System.Drawing.Size(21, 18)
        Me.Iro16.TabIndex = 9
        Me.Iro16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro19
        '
        Me.Iro19.BackColor = System.Drawing.Color.LightCyan
        Me.Iro19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro19.Location = New System.Drawing.Point(107, 164)
        Me.Iro19.Name = "Iro19"
        Me.Iro19.Size = New System.Drawing.Size(21, 18)
        Me.Iro19.TabIndex = 8
        Me.Iro19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro18
        '
        Me.Iro18.BackColor = System.Drawing.Color.LightCyan
        Me.Iro18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro18.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro18.Location = New System.Drawing.Point(80, 164)
        Me.Iro18.Name = "Iro18"
        Me.Iro18.Size = New System.Drawing.Size(21, 18)
        Me.Iro18.TabIndex = 5
        Me.Iro18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro17
        '
        Me.Iro17.BackColor = System.Drawing.Color.LightCyan
        Me.Iro17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro17.Location = New System.Drawing.Point(53, 164)
        Me.Iro17.Name = "Iro17"
        Me.Iro17.Size = New System.Drawing.Size(21, 18)
        Me.Iro17.TabIndex = 2
        Me.Iro17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro14
        '
        Me.Iro14.BackColor = System.Drawing.Color.LightCyan
        Me.Iro14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro14.Location = New System.Drawing.Point(53, 138)
        Me.Iro14.Name = "Iro14"
        Me.Iro14.Size = New System.Drawing.Size(21, 18)
        Me.Iro14.TabIndex = 1
        Me.Iro14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro12
        '
        Me.Iro12.BackColor = System.Drawing.Color.LightCyan
        Me.Iro12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro12.Location = New System.Drawing.Point(80, 113)
        Me.Iro12.Name = "Iro12"
        Me.Iro12.Size = New System.Drawing.Size(21, 18)
        Me.Iro12.TabIndex = 4
        Me.Iro12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro11
        '
        Me.Iro11.BackColor = System.Drawing.Color.LightCyan
        Me.Iro11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro11.Location = New System.Drawing.Point(53, 113)
        Me.Iro11.Name = "Iro11"
        Me.Iro11.Size = New System.Drawing.Size(21, 18)
        Me.Iro11.TabIndex = 3
        Me.Iro11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro21
        '
        Me.Iro21.BackColor = System.Drawing.Color.LightCyan
        Me.Iro21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro21.Location = New System.Drawing.Point(155, 113)
        Me.Iro21.Name = "Iro21"
        Me.Iro21.Size = New System.Drawing.Size(21, 18)
        Me.Iro21.TabIndex = 3
        Me.Iro21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro22
        '
        Me.Iro22.BackColor = System.Drawing.Color.LightCyan
        Me.Iro22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro22.Location = New System.Drawing.Point(182, 113)
        Me.Iro22.Name = "Iro22"
        Me.Iro22.Size = New System.Drawing.Size(21, 18)
        Me.Iro22.TabIndex = 4
        Me.Iro22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro24
        '
        Me.Iro24.BackColor = System.Drawing.Color.LightCyan
        Me.Iro24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro24.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro24.Location = New System.Drawing.Point(155, 138)
        Me.Iro24.Name = "Iro24"
        Me.Iro24.Size = New System.Drawing.Size(21, 18)
        Me.Iro24.TabIndex = 1
        Me.Iro24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro27
        '
        Me.Iro27.BackColor = System.Drawing.Color.LightCyan
        Me.Iro27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro27.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro27.Location = New System.Drawing.Point(155, 164)
        Me.Iro27.Name = "Iro27"
        Me.Iro27.Size = New System.Drawing.Size(21, 18)
        Me.Iro27.TabIndex = 2
        Me.Iro27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro28
        '
        Me.Iro28.BackColor = System.Drawing.Color.LightCyan
        Me.Iro28.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro28.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro28.Location = New System.Drawing.Point(182, 164)
        Me.Iro28.Name = "Iro28"
        Me.Iro28.Size = New System.Drawing.Size(21, 18)
        Me.Iro28.TabIndex = 5
        Me.Iro28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro29
        '
        Me.Iro29.BackColor = System.Drawing.Color.LightCyan
        Me.Iro29.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro29.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro29.Location = New System.Drawing.Point(209, 164)
        Me.Iro29.Name = "Iro29"
        Me.Iro29.Size = New System.Drawing.Size(21, 18)
        Me.Iro29.TabIndex = 8
        Me.Iro29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro26
        '
        Me.Iro26.BackColor = System.Drawing.Color.LightCyan
        Me.Iro26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro26.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro26.Location = New System.Drawing.Point(209, 138)
        Me.Iro26.Name = "Iro26"
        Me.Iro26.Size = New System.Drawing.Size(21, 18)
        Me.Iro26.TabIndex = 9
        Me.Iro26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro25
        '
        Me.Iro25.BackColor = System.Drawing.Color.LightCyan
        Me.Iro25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro25.Location = New System.Drawing.Point(182, 138)
        Me.Iro25.Name = "Iro25"
        Me.Iro25.Size = New System.Drawing.Size(21, 18)
        Me.Iro25.TabIndex = 6
        Me.Iro25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro23
        '
        Me.Iro23.BackColor = System.Drawing.Color.LightCyan
        Me.Iro23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro23.Location = New System.Drawing.Point(209, 113)
        Me.Iro23.Name = "Iro23"
        Me.Iro23.Size = New System.Drawing.Size(21, 18)
        Me.Iro23.TabIndex = 7
        Me.Iro23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro31
        '
        Me.Iro31.BackColor = System.Drawing.Color.LightCyan
        Me.Iro31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro31.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro31.Location = New System.Drawing.Point(255, 113)
        Me.Iro31.Name = "Iro31"
        Me.Iro31.Size = New System.Drawing.Size(21, 18)
        Me.Iro31.TabIndex = 3
        Me.Iro31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro32
        '
        Me.Iro32.BackColor = System.Drawing.Color.LightCyan
        Me.Iro32.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro32.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro32.Location = New System.Drawing.Point(282, 113)
        Me.Iro32.Name = "Iro32"
        Me.Iro32.Size = New System.Drawing.Size(21, 18)
        Me.Iro32.TabIndex = 4
        Me.Iro32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro34
        '
        Me.Iro34.BackColor = System.Drawing.Color.LightCyan
        Me.Iro34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro34.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro34.Location = New System.Drawing.Point(255, 138)
        Me.Iro34.Name = "Iro34"
        Me.Iro34.Size = New System.Drawing.Size(21, 18)
        Me.Iro34.TabIndex = 1
        Me.Iro34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro37
        '
        Me.Iro37.BackColor = System.Drawing.Color.LightCyan
        Me.Iro37.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro37.Location = New System.Drawing.Point(255, 164)
        Me.Iro37.Name = "Iro37"
        Me.Iro37.Size = New System.Drawing.Size(21, 18)
        Me.Iro37.TabIndex = 2
        Me.Iro37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro38
        '
        Me.Iro38.BackColor = System.Drawing.Color.LightCyan
        Me.Iro38.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro38.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro38.Location = New System.Drawing.Point(282, 164)
        Me.Iro38.Name = "Iro38"
        Me.Iro38.Size = New System.Drawing.Size(21, 18)
        Me.Iro38.TabIndex = 5
        Me.Iro38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro39
        '
        Me.Iro39.BackColor = System.Drawing.Color.LightCyan
        Me.Iro39.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro39.Location = New System.Drawing.Point(309, 164)
        Me.Iro39.Name = "Iro39"
        Me.Iro39.Size = New System.Drawing.Size(21, 18)
        Me.Iro39.TabIndex = 8
        Me.Iro39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro36
        '
        Me.Iro36.BackColor = System.Drawing.Color.LightCyan
        Me.Iro36.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro36.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro36.Location = New System.Drawing.Point(309, 138)
        Me.Iro36.Name = "Iro36"
        Me.Iro36.Size = New System.Drawing.Size(21, 18)
        Me.Iro36.TabIndex = 9
        Me.Iro36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro35
        '
        Me.Iro35.BackColor = System.Drawing.Color.LightCyan
        Me.Iro35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro35.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro35.Location = New System.Drawing.Point(282, 138)
        Me.Iro35.Name = "Iro35"
        Me.Iro35.Size = New System.Drawing.Size(21, 18)
        Me.Iro35.TabIndex = 6
        Me.Iro35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro33
        '
        Me.Iro33.BackColor = System.Drawing.Color.LightCyan
        Me.Iro33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro33.Location = New System.Drawing.Point(309, 113)
        Me.Iro33.Name = "Iro33"
        Me.Iro33.Size = New System.Drawing.Size(21, 18)
        Me.Iro33.TabIndex = 7
        Me.Iro33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro41
        '
        Me.Iro41.BackColor = System.Drawing.Color.LightCyan
        Me.Iro41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro41.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro41.Location = New System.Drawing.Point(354, 113)
        Me.Iro41.Name = "Iro41"
        Me.Iro41.Size = New System.Drawing.Size(21, 18)
        Me.Iro41.TabIndex = 3
        Me.Iro41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro42
        '
        Me.Iro42.BackColor = System.Drawing.Color.LightCyan
        Me.Iro42.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro42.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro42.Location = New System.Drawing.Point(381, 113)
        Me.Iro42.Name = "Iro42"
        Me.Iro42.Size = New System.Drawing.Size(21, 18)
        Me.Iro42.TabIndex = 4
        Me.Iro42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro44
        '
        Me.Iro44.BackColor = System.Drawing.Color.LightCyan
        Me.Iro44.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro44.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro44.Location = New System.Drawing.Point(354, 138)
        Me.Iro44.Name = "Iro44"
        Me.Iro44.Size = New System.Drawing.Size(21, 18)
        Me.Iro44.TabIndex = 1
        Me.Iro44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro47
        '
        Me.Iro47.BackColor = System.Drawing.Color.LightCyan
        Me.Iro47.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro47.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro47.Location = New System.Drawing.Point(354, 164)
        Me.Iro47.Name = "Iro47"
        Me.Iro47.Size = New System.Drawing.Size(21, 18)
        Me.Iro47.TabIndex = 2
        Me.Iro47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro48
        '
        Me.Iro48.BackColor = System.Drawing.Color.LightCyan
        Me.Iro48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro48.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro48.Location = New System.Drawing.Point(381, 164)
        Me.Iro48.Name = "Iro48"
        Me.Iro48.Size = New System.Drawing.Size(21, 18)
        Me.Iro48.TabIndex = 5
        Me.Iro48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro49
        '
        Me.Iro49.BackColor = System.Drawing.Color.LightCyan
        Me.Iro49.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro49.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro49.Location = New System.Drawing.Point(408, 164)
        Me.Iro49.Name = "Iro49"
        Me.Iro49.Size = New System.Drawing.Size(21, 18)
        Me.Iro49.TabIndex = 8
        Me.Iro49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro46
        '
        Me.Iro46.BackColor = System.Drawing.Color.LightCyan
        Me.Iro46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro46.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro46.Location = New System.Drawing.Point(408, 138)
        Me.Iro46.Name = "Iro46"
        Me.Iro46.Size = New System.Drawing.Size(21, 18)
        Me.Iro46.TabIndex = 9
        Me.Iro46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro45
        '
        Me.Iro45.BackColor = System.Drawing.Color.LightCyan
        Me.Iro45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro45.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro45.Location = New System.Drawing.Point(381, 138)
        Me.Iro45.Name = "Iro45"
        Me.Iro45.Size = New System.Drawing.Size(21, 18)
        Me.Iro45.TabIndex = 6
        Me.Iro45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro43
        '
        Me.Iro43.BackColor = System.Drawing.Color.LightCyan
        Me.Iro43.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro43.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro43.Location = New System.Drawing.Point(408, 113)
        Me.Iro43.Name = "Iro43"
        Me.Iro43.Size = New System.Drawing.Size(21, 18)
        Me.Iro43.TabIndex = 7
        Me.Iro43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro51
        '
        Me.Iro51.BackColor = System.Drawing.Color.LightCyan
        Me.Iro51.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro51.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro51.Location = New System.Drawing.Point(452, 113)
        Me.Iro51.Name = "Iro51"
        Me.Iro51.Size = New System.Drawing.Size(21, 18)
        Me.Iro51.TabIndex = 3
        Me.Iro51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro52
        '
        Me.Iro52.BackColor = System.Drawing.Color.LightCyan
        Me.Iro52.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro52.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro52.Location = New System.Drawing.Point(479, 113)
        Me.Iro52.Name = "Iro52"
        Me.Iro52.Size = New System.Drawing.Size(21, 18)
        Me.Iro52.TabIndex = 4
        Me.Iro52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro54
        '
        Me.Iro54.BackColor = System.Drawing.Color.LightCyan
        Me.Iro54.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro54.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro54.Location = New System.Drawing.Point(452, 138)
        Me.Iro54.Name = "Iro54"
        Me.Iro54.Size = New System.Drawing.Size(21, 18)
        Me.Iro54.TabIndex = 1
        Me.Iro54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro57
        '
        Me.Iro57.BackColor = System.Drawing.Color.LightCyan
        Me.Iro57.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro57.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro57.Location = New System.Drawing.Point(452, 164)
        Me.Iro57.Name = "Iro57"
        Me.Iro57.Size = New System.Drawing.Size(21, 18)
        Me.Iro57.TabIndex = 2
        Me.Iro57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro58
        '
        Me.Iro58.BackColor = System.Drawing.Color.LightCyan
        Me.Iro58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro58.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro58.Location = New System.Drawing.Point(479, 164)
        Me.Iro58.Name = "Iro58"
        Me.Iro58.Size = New System.Drawing.Size(21, 18)
        Me.Iro58.TabIndex = 5
        Me.Iro58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro59
        '
        Me.Iro59.BackColor = System.Drawing.Color.LightCyan
        Me.Iro59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro59.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro59.Location = New System.Drawing.Point(506, 164)
        Me.Iro59.Name = "Iro59"
        Me.Iro59.Size = New System.Drawing.Size(21, 18)
        Me.Iro59.TabIndex = 8
        Me.Iro59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro56
        '
        Me.Iro56.BackColor = System.Drawing.Color.LightCyan
        Me.Iro56.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro56.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro56.Location = New System.Drawing.Point(506, 138)
        Me.Iro56.Name = "Iro56"
        Me.Iro56.Size = New System.Drawing.Size(21, 18)
        Me.Iro56.TabIndex = 9
        Me.Iro56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro55
        '
        Me.Iro55.BackColor = System.Drawing.Color.LightCyan
        Me.Iro55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro55.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro55.Location = New System.Drawing.Point(479, 138)
        Me.Iro55.Name = "Iro55"
        Me.Iro55.Size = New System.Drawing.Size(21, 18)
        Me.Iro55.TabIndex = 6
        Me.Iro55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro53
        '
        Me.Iro53.BackColor = System.Drawing.Color.LightCyan
        Me.Iro53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Iro53.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Iro53.Location = New System.Drawing.Point(506, 113)
        Me.Iro53.Name = "Iro53"
        Me.Iro53.Size = New System.Drawing.Size(21, 18)
        Me.Iro53.TabIndex = 7
        Me.Iro53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(56, 255)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(471, 23)
        Me.ProgressBar1.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(56, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "１"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(158, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "２"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(258, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "３"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(357, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "４"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(455, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 23)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "５"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'Ans
        '
        Me.Ans.BackColor = System.Drawing.Color.LightCyan
        Me.Ans.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ans.ForeColor = System.Drawing.Color.DarkGray
        Me.Ans.Location = New System.Drawing.Point(230, 203)
        Me.Ans.Name = "Ans"
        Me.Ans.Size = New System.Drawing.Size(80, 26)
        Me.Ans.TabIndex = 1
        Me.Ans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(129, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "回答番号："
        '
        'btnChk
        '
        Me.btnChk.BackColor = System.Drawing.Color.LightCyan
        Me.btnChk.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnChk.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnChk.Location = New System.Drawing.Point(327, 203)
        Me.btnChk.Name = "btnChk"
        Me.btnChk.Size = New System.Drawing.Size(132, 26)
        Me.btnChk.TabIndex = 2
        Me.btnChk.Text = "回答チェック"
        Me.btnChk.UseVisualStyleBackColor = False
        '
        'レベル
        '
        Me.レベル.BackColor = System.Drawing.Color.White
        Me.レベル.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レベル.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.レベル.Location = New System.Drawing.Point(410, 44)
        Me.レベル.Name = "レベル"
        Me.レベル.Size = New System.Drawing.Size(60, 22)
        Me.レベル.TabIndex = 15
        Me.レベル.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Iro1No
        '
        Me.Iro1No.AutoSize = True
        Me.Iro1No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro1No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro1No.Location = New System.Drawing.Point(32, 240)
        Me.Iro1No.Name = "Iro1No"
        Me.Iro1No.Size = New System.Drawing.Size(0, 12)
        Me.Iro1No.TabIndex = 16
        '
        'Iro2No
        '
        Me.Iro2No.AutoSize = True
        Me.Iro2No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro2No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro2No.Location = New System.Drawing.Point(60, 240)
        Me.Iro2No.Name = "Iro2No"
        Me.Iro2No.Size = New System.Drawing.Size(0, 12)
        Me.Iro2No.TabIndex = 16
        '
        'Iro3No
        '
        Me.Iro3No.AutoSize = True
        Me.Iro3No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro3No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro3No.Location = New System.Drawing.Point(87, 240)
        Me.Iro3No.Name = "Iro3No"
        Me.Iro3No.Size = New System.Drawing.Size(0, 12)
        Me.Iro3No.TabIndex = 16
        '
        'Iro4No
        '
        Me.Iro4No.AutoSize = True
        Me.Iro4No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro4No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro4No.Location = New System.Drawing.Point(110, 240)
        Me.Iro4No.Name = "Iro4No"
        Me.Iro4No.Size = New System.Drawing.Size(0, 12)
        Me.Iro4No.TabIndex = 16
        '
        'Iro5No
        '
        Me.Iro5No.AutoSize = True
        Me.Iro5No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro5No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro5No.Location = New System.Drawing.Point(135, 240)
        Me.Iro5No.Name = "Iro5No"
        Me.Iro5No.Size = New System.Drawing.Size(0, 12)
        Me.Iro5No.TabIndex = 16
        '
        'Iro6No
        '
        Me.Iro6No.AutoSize = True
        Me.Iro6No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro6No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro6No.Location = New System.Drawing.Point(159, 240)
        Me.Iro6No.Name = "Iro6No"
        Me.Iro6No.Size = New System.Drawing.Size(0, 12)
        Me.Iro6No.TabIndex = 16
        '
        'Iro7No
        '
        Me.Iro7No.AutoSize = True
        Me.Iro7No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro7No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro7No.Location = New System.Drawing.Point(182, 240)
        Me.Iro7No.Name = "Iro7No"
        Me.Iro7No.Size = New System.Drawing.Size(0, 12)
        Me.Iro7No.TabIndex = 16
        '
        'Iro8No
        '
        Me.Iro8No.AutoSize = True
        Me.Iro8No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro8No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro8No.Location = New System.Drawing.Point(205, 240)
        Me.Iro8No.Name = "Iro8No"
        Me.Iro8No.Size = New System.Drawing.Size(0, 12)
        Me.Iro8No.TabIndex = 16
        '
        'Iro9No
        '
        Me.Iro9No.AutoSize = True
        Me.Iro9No.BackColor = System.Drawing.Color.RoyalBlue
        Me.Iro9No.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Iro9No.Location = New System.Drawing.Point(228, 240)
        Me.Iro9No.Name = "Iro9No"
        Me.Iro9No.Size = New System.Drawing.Size(0, 12)
        Me.Iro9No.TabIndex = 16
        '
        'AnsNo
        '
        Me.AnsNo.AutoSize = True
        Me.AnsNo.BackColor = System.Drawing.Color.RoyalBlue
        Me.AnsNo.ForeColor = System.Drawing.Color.RoyalBlue
        Me.AnsNo.Location = New System.Drawing.Point(251, 240)
        Me.AnsNo.Name = "AnsNo"
        Me.AnsNo.Size = New System.Drawing.Size(0, 12)
        Me.AnsNo.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Violet
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Location = New System.Drawing.Point(28, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(366, 43)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "さてどれでしょう！番号で答えて！"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(411, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 22)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "難易度"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Violet
        Me.btnReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReturn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.White
        Me.btnReturn.Location = New System.Drawing.Point(482, 26)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(72, 43)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "戻る"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'swReturn
        '
        Me.swReturn.AutoSize = True
        Me.swReturn.ForeColor = System.Drawing.Color.RoyalBlue
        Me.swReturn.Location = New System.Drawing.Point(526, 69)
        Me.swReturn.Name = "swReturn"
        Me.swReturn.Size = New System.Drawing.Size(0, 12)
        Me.swReturn.TabIndex = 73
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Violet
        Me.Label10.Location = New System.Drawing.Point(558, 291)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 16)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "jalrilin"
        '
        'mrk1
        '
        Me.mrk1.AutoSize = True
        Me.mrk1.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.mrk1.Location = New System.Drawing.Point(566, 222)
        Me.mrk1.Name = "mrk1"
        Me.mrk1.Size = New System.Drawing.Size(31, 21)
        Me.mrk1.TabIndex = 75
        Me.mrk1.Text = "？"
        '
        'mrk2
        '
        Me.mrk2.AutoSize = True
        Me.mrk2.Font = New System.Drawing.Font("HGP創英角ｺﾞｼｯｸUB", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mrk2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.mrk2.Location = New System.Drawing.Point(157, 286)
        Me.mrk2.Name = "mrk2"
        Me.mrk2.Size = New System.Drawing.Size(31, 21)
        Me.mrk2.TabIndex = 75
        Me.mrk2.Text = "？"
        '
        'IroA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(598, 311)
        Me.Controls.Add(Me.mrk2)
        Me.Controls.Add(Me.mrk1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.swReturn)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AnsNo)
        Me.Controls.Add(Me.Iro9No)
        Me.Controls.Add(Me.Iro8No)
        Me.Controls.Add(Me.Iro7No)
        Me.Controls.Add(Me.Iro6No)
        Me.Controls.Add(Me.Iro5No)
        Me.Controls.Add(Me.Iro4No)
        Me.Controls.Add(Me.Iro3No)
        Me.Controls.Add(Me.Iro2No)
        Me.Controls.Add(Me.Iro1No)
        Me.Controls.Add(Me.レベル)
        Me.Controls.Add(Me.btnChk)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Ans)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Iro53)
        Me.Controls.Add(Me.Iro43)
        Me.Controls.Add(Me.Iro33)
        Me.Controls.Add(Me.Iro23)
        Me.Controls.Add(Me.Iro13)
        Me.Controls.Add(Me.Iro55)
        Me.Controls.Add(Me.Iro56)
        Me.Controls.Add(Me.Iro45)
        Me.Controls.Add(Me.Iro46)
        Me.Controls.Add(Me.Iro35)
        Me.Controls.Add(Me.Iro36)
        Me.Controls.Add(Me.Iro59)
        Me.Controls.Add(Me.Iro25)
        Me.Controls.Add(Me.Iro49)
        Me.Controls.Add(Me.Iro26)
        Me.Controls.Add(Me.Iro39)
        Me.Controls.Add(Me.Iro58)
        Me.Controls.Add(Me.Iro15)
        Me.Controls.Add(Me.Iro48)
        Me.Controls.Add(Me.Iro29)
        Me.Controls.Add(Me.Iro38)
        Me.Controls.Add(Me.Iro57)
        Me.Controls.Add(Me.Iro16)
        Me.Controls.Add(Me.Iro47)
        Me.Controls.Add(Me.Iro28)
        Me.Controls.Add(Me.Iro37)
        Me.Controls.Add(Me.Iro54)
        Me.Controls.Add(Me.Iro19)
        Me.Controls.Add(Me.Iro44)
        Me.Controls.Add(Me.Iro27)
        Me.Controls.Add(Me.Iro34)
        Me.Controls.Add(Me.Iro52)
        Me.Controls.Add(Me.Iro18)
        Me.Controls.Add(Me.Iro42)
        Me.Controls.Add(Me.Iro24)
        Me.Controls.Add(Me.Iro32)
        Me.Controls.Add(Me.Iro51)
        Me.Controls.Add(Me.Iro17)
        Me.Controls.Add(Me.Iro41)
        Me.Controls.Add(Me.Iro22)
        Me.Controls.Add(Me.Iro31)
        Me.Controls.Add(Me.Iro14)
        Me.Controls.Add(Me.Iro21)
        Me.Controls.Add(Me.Iro12)
        Me.Controls.Add(Me.Iro11)
        Me.MaximizeBox = False
        Me.Name = "IroA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "色々・回答"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Iro13 As System.Windows.Forms.Label
    Friend WithEvents Iro15 As System.Windows.Forms.Label
    Friend WithEvents Iro16 As System.Windows.Forms.Label
    Friend WithEvents Iro19 As System.Windows.Forms.Label
    Friend WithEvents Iro18 As System.Windows.Forms.Label
    Friend WithEvents Iro17 As System.Windows.Forms.Label
    Friend WithEvents Iro14 As System.Windows.Forms.Label
    Friend WithEvents Iro12 As System.Windows.Forms.Label
    Friend WithEvents Iro11 As System.Windows.Forms.Label
    Friend WithEvents Iro21 As System.Windows.Forms.Label
    Friend WithEvents Iro22 As System.Windows.Forms.Label
    Friend WithEvents Iro24 As System.Windows.Forms.Label
    Friend WithEvents Iro27 As System.Windows.Forms.Label
    Friend WithEvents Iro28 As System.Windows.Forms.Label
    Friend WithEvents Iro29 As System.Windows.Forms.Label
    Friend WithEvents Iro26 As System.Windows.Forms.Label
    Friend WithEvents Iro25 As System.Windows.Forms.Label
    Friend WithEvents Iro23 As System.Windows.Forms.Label
    Friend WithEvents Iro31 As System.Windows.Forms.Label
    Friend WithEvents Iro32 As System.Windows.Forms.Label
    Friend WithEvents Iro34 As System.Windows.Forms.Label
    Friend WithEvents Iro37 As System.Windows.Forms.Label
    Friend WithEvents Iro38 As System.Windows.Forms.Label
    Friend WithEvents Iro39 As System.Windows.Forms.Label
    Friend WithEvents Iro36 As System.Windows.Forms.Label
    Friend WithEvents Iro35 As System.Windows.Forms.Label
    Friend WithEvents Iro33 As System.Windows.Forms.Label
    Friend WithEvents Iro41 As System.Windows.Forms.Label
    Friend WithEvents Iro42 As System.Windows.Forms.Label
    Friend WithEvents Iro44 As System.Windows.Forms.Label
    Friend WithEvents Iro47 As System.Windows.Forms.Label
    Friend WithEvents Iro48 As System.Windows.Forms.Label
    Friend WithEvents Iro49 As System.Windows.Forms.Label
    Friend WithEvents Iro46 As System.Windows.Forms.Label
    Friend WithEvents Iro45 As System.Windows.Forms.Label
    Friend WithEvents Iro43 As System.Windows.Forms.Label
    Friend WithEvents Iro51 As System.Windows.Forms.Label
    Friend WithEvents Iro52 As System.Windows.Forms.Label
    Friend WithEvents Iro54 As System.Windows.Forms.Label
    Friend WithEvents Iro57 As System.Windows.Forms.Label
    Friend WithEvents Iro58 As System.Windows.Forms.Label
    Friend WithEvents Iro59 As System.Windows.Forms.Label
    Friend WithEvents Iro56 As System.Windows.Forms.Label
    Friend WithEvents Iro55 As System.Windows.Forms.Label
    Friend WithEvents Iro53 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Ans As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnChk As System.Windows.Forms.Button
    Friend WithEvents レベル As System.Windows.Forms.Label
    Friend WithEvents Iro1No As System.Windows.Forms.Label
    Friend WithEvents Iro2No As System.Windows.Forms.Label
    Friend WithEvents Iro3No As System.Windows.Forms.Label
    Friend WithEvents Iro4No As System.Windows.Forms.Label
    Friend WithEvents Iro5No As System.Windows.Forms.Label
    Friend WithEvents Iro6No As System.Windows.Forms.Label
    Friend WithEvents Iro7No As System.Windows.Forms.Label
    Friend WithEvents Iro8No As System.Windows.Forms.Label
    Friend WithEvents Iro9No As System.Windows.Forms.Label
    Friend WithEvents AnsNo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents swReturn As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mrk1 As System.Windows.Forms.Label
    Friend WithEvents mrk2 As System.Windows.Forms.Label
End Class
