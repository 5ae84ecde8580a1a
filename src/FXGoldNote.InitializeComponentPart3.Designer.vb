Partial Class FXGoldNote
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーによって必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FXGoldNote))
        Me.ComboBox44.TabIndex = 107
        Me.ComboBox45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox45.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Location = New System.Drawing.Point(140, 31)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox45.TabIndex = 108
        Me.ComboBox46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox46.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Location = New System.Drawing.Point(181, 31)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox46.TabIndex = 109
        Me.ComboBox47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox47.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Location = New System.Drawing.Point(50, 31)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox47.TabIndex = 106
        Me.ComboBox48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox48.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Location = New System.Drawing.Point(10, 31)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox48.TabIndex = 105
        Me.ListBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.ListBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 19
        Me.ListBox6.Location = New System.Drawing.Point(10, 70)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(214, 441)
        Me.ListBox6.TabIndex = 104
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.LightGray
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(127, 23)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 35)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "."
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.Controls.Add(Me.Panel11)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(436, 513)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "ZAR/JPY"
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.Panel11.BackColor = System.Drawing.Color.LightGray
        Me.Panel11.Controls.Add(Me.PictureBox13)
        Me.Panel11.Controls.Add(Me.PictureBox14)
        Me.Panel11.Controls.Add(Me.Label94)
        Me.Panel11.Controls.Add(Me.Label49)
        Me.Panel11.Controls.Add(Me.Label50)
        Me.Panel11.Controls.Add(Me.Label51)
        Me.Panel11.Controls.Add(Me.Button25)
        Me.Panel11.Controls.Add(Me.Label52)
        Me.Panel11.Controls.Add(Me.Label53)
        Me.Panel11.Controls.Add(Me.Button26)
        Me.Panel11.Controls.Add(Me.ComboBox49)
        Me.Panel11.Controls.Add(Me.ComboBox50)
        Me.Panel11.Controls.Add(Me.Button27)
        Me.Panel11.Controls.Add(Me.Label54)
        Me.Panel11.Controls.Add(Me.Label55)
        Me.Panel11.Controls.Add(Me.Button28)
        Me.Panel11.Controls.Add(Me.ComboBox51)
        Me.Panel11.Controls.Add(Me.ComboBox52)
        Me.Panel11.Controls.Add(Me.ComboBox53)
        Me.Panel11.Controls.Add(Me.ComboBox54)
        Me.Panel11.Controls.Add(Me.ComboBox55)
        Me.Panel11.Controls.Add(Me.ComboBox56)
        Me.Panel11.Controls.Add(Me.ListBox7)
        Me.Panel11.Controls.Add(Me.Label56)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(444, 517)
        Me.Panel11.TabIndex = 125
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(250, 129)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox13.TabIndex = 126
        Me.PictureBox13.TabStop = False
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(357, 129)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox14.TabIndex = 127
        Me.PictureBox14.TabStop = False
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(47, 12)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(152, 16)
        Me.Label94.TabIndex = 125
        Me.Label94.Text = "購入ポジション価格"
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(252, 303)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(173, 12)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "設定された値幅・本数で追加します"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(249, 394)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(171, 12)
        Me.Label50.TabIndex = 122
        Me.Label50.Text = "リストで選択されたものを削除します"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(249, 479)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(152, 12)
        Me.Label51.TabIndex = 121
        Me.Label51.Text = "リスト一覧をメモ帳に出力します"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button25.Location = New System.Drawing.Point(249, 442)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(176, 25)
        Me.Button25.TabIndex = 120
        Me.Button25.Text = "テキスト出力"
        Me.Button25.UseVisualStyleBackColor = False
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(349, 199)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 16)
        Me.Label52.TabIndex = 119
        Me.Label52.Text = "本　　数"
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(252, 199)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 118
        Me.Label53.Text = "値　　幅"
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.Location = New System.Drawing.Point(249, 263)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(176, 25)
        Me.Button26.TabIndex = 117
        Me.Button26.Text = "追　　　加"
        Me.Button26.UseVisualStyleBackColor = False
        Me.ComboBox49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox49.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Location = New System.Drawing.Point(346, 221)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(79, 27)
        Me.ComboBox49.TabIndex = 116
        Me.ComboBox50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox50.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Location = New System.Drawing.Point(249, 221)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(81, 27)
        Me.ComboBox50.TabIndex = 115
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.Location = New System.Drawing.Point(249, 355)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(176, 26)
        Me.Button27.TabIndex = 114
        Me.Button27.Text = "削　　　除"
        Me.Button27.UseVisualStyleBackColor = False
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(248, 70)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(177, 24)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "選択または直接入力された価格と通" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貨量で左のリストに追加します"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(274, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(56, 16)
        Me.Label55.TabIndex = 112
        Me.Label55.Text = "通貨量"
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button28.Location = New System.Drawing.Point(352, 31)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(73, 27)
        Me.Button28.TabIndex = 111
        Me.Button28.Text = "追　加"
        Me.Button28.UseVisualStyleBackColor = False
        Me.ComboBox51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox51.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Location = New System.Drawing.Point(251, 31)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(95, 27)
        Me.ComboBox51.TabIndex = 110
        Me.ComboBox52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox52.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Location = New System.Drawing.Point(90, 31)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox52.TabIndex = 107
        Me.ComboBox53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox53.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Location = New System.Drawing.Point(140, 31)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox53.TabIndex = 108
        Me.ComboBox54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox54.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Location = New System.Drawing.Point(181, 31)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox54.TabIndex = 109
        Me.ComboBox55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox55.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Location = New System.Drawing.Point(50, 31)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox55.TabIndex = 106
        Me.ComboBox56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox56.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Location = New System.Drawing.Point(10, 31)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox56.TabIndex = 105
        Me.ListBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.ListBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 19
        Me.ListBox7.Location = New System.Drawing.Point(10, 70)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(214, 441)
        Me.ListBox7.TabIndex = 104
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.LightGray
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(127, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 35)
        Me.Label56.TabIndex = 124
        Me.Label56.Text = "."
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Location = New System.Drawing.Point(456, 27)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(323, 543)
        Me.TabControl2.TabIndex = 1
        Me.TabPage7.BackColor = System.Drawing.Color.LightGray
        Me.TabPage7.Controls.Add(Me.Panel2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(315, 517)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "レバレッジ"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.Panel2.Controls.Add(Me.Label150)
        Me.Panel2.Controls.Add(Me.Label149)
        Me.Panel2.Controls.Add(Me.Label148)
        Me.Panel2.Controls.Add(Me.Label88)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.Label83)
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.Label85)
        Me.Panel2.Controls.Add(Me.Label78)
        Me.Panel2.Controls.Add(Me.Label82)
        Me.Panel2.Controls.Add(Me.Label79)
        Me.Panel2.Controls.Add(Me.Label80)
        Me.Panel2.Location = New System.Drawing.Point(-4, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(316, 511)
        Me.Panel2.TabIndex = 47
        Me.Label150.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label150.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(219, 442)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(60, 20)
        Me.Label150.TabIndex = 54
        Me.Label150.Text = "　　　　　　　　"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label149.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label149.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(222, 292)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(57, 20)
        Me.Label149.TabIndex = 53
        Me.Label149.Text = "　　　　　　　　"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label148.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label148.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(222, 152)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(57, 20)
        Me.Label148.TabIndex = 52
        Me.Label148.Text = "　　　　　　　　"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(59, 476)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(190, 12)
        Me.Label88.TabIndex = 51
        Me.Label88.Text = "２，３日以内に追加入金が可能な範囲"
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(80, 326)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(145, 12)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = "即日追加入金が可能な範囲"
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(115, 184)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(75, 12)
        Me.Label86.TabIndex = 49
        Me.Label86.Text = "証拠金の範囲"
        Me.Label83.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label83.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(28, 409)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(251, 54)
        Me.Label83.TabIndex = 48
        Me.Label83.Text = "　　　　　　　　"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(27, 258)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(252, 54)
        Me.Label81.TabIndex = 47
        Me.Label81.Text = "　　　　　　　　"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(108, 379)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(82, 24)
        Me.Label85.TabIndex = 46
        Me.Label85.Text = "Stage３"
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(108, 226)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(82, 24)
        Me.Label78.TabIndex = 45
        Me.Label78.Text = "Stage２"
        Me.Label82.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label82.Font = New System.Drawing.Font("ＭＳ ゴシック", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(28, 118)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(251, 54)
        Me.Label82.TabIndex = 43
        Me.Label82.Text = "　　　　　　　　"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(108, 84)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(82, 24)
        Me.Label79.TabIndex = 40
        Me.Label79.Text = "Stage１"
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(33, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(246, 33)
        Me.Label80.TabIndex = 39
        Me.Label80.Text = "－レバレッジ－"
        Me.TabPage8.BackColor = System.Drawing.Color.LightGray
        Me.TabPage8.Controls.Add(Me.Panel4)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(315, 517)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "スワップ"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.Label125)
        Me.Panel4.Controls.Add(Me.Label124)
        Me.Panel4.Controls.Add(Me.Label123)
        Me.Panel4.Controls.Add(Me.Label96)
        Me.Panel4.Controls.Add(Me.Label95)
        Me.Panel4.Controls.Add(Me.TextBox10)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.ComboBox63)
        Me.Panel4.Controls.Add(Me.TextBox9)
        Me.Panel4.Controls.Add(Me.ComboBox62)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.ComboBox61)
        Me.Panel4.Controls.Add(Me.TextBox8)
        Me.Panel4.Controls.Add(Me.ComboBox60)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.ComboBox59)
        Me.Panel4.Controls.Add(Me.TextBox7)
        Me.Panel4.Controls.Add(Me.ComboBox58)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.ComboBox57)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Controls.Add(Me.Button30)
        Me.Panel4.Controls.Add(Me.Label65)
        Me.Panel4.Controls.Add(Me.Label77)
        Me.Panel4.Controls.Add(Me.TextBox5)
        Me.Panel4.Controls.Add(Me.Label76)
        Me.Panel4.Controls.Add(Me.Label64)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Panel4.Controls.Add(Me.Label63)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.Label72)
        Me.Panel4.Controls.Add(Me.Label71)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(312, 517)
        Me.Panel4.TabIndex = 48
        Me.Label125.BackColor = System.Drawing.Color.LightGray
        Me.Label125.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label125.Location = New System.Drawing.Point(255, 120)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(26, 23)
        Me.Label125.TabIndex = 59
        Me.Label125.Text = "円　"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label124.BackColor = System.Drawing.Color.LightGray
        Me.Label124.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label124.Location = New System.Drawing.Point(255, 77)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(26, 23)
        Me.Label124.TabIndex = 58
        Me.Label124.Text = "円　"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.BackColor = System.Drawing.Color.LightGray
        Me.Label123.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.Location = New System.Drawing.Point(255, 33)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(26, 23)
        Me.Label123.TabIndex = 57
        Me.Label123.Text = "円　"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(180, 232)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(88, 16)
        Me.Label96.TabIndex = 56
        Me.Label96.Text = "約定通貨量"
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(113, 232)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(40, 16)
        Me.Label95.TabIndex = 55
        Me.Label95.Text = "金利"
        Me.TextBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(99, 452)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(62, 20)
        Me.TextBox10.TabIndex = 13
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(19, 189)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(271, 30)
        Me.Label70.TabIndex = 40
        Me.Label70.Text = "１万通貨あたりのスワップ金利を入力し、通貨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保有量を調整してください"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(19, 455)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(73, 16)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "ZAR/JPY"
        Me.ComboBox63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Location = New System.Drawing.Point(183, 452)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox63.TabIndex = 54
        Me.TextBox9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(99, 417)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(62, 20)
        Me.TextBox9.TabIndex = 11
        Me.ComboBox62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Location = New System.Drawing.Point(183, 418)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox62.TabIndex = 53
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(19, 420)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(75, 16)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "CAD/JPY"
        Me.ComboBox61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Location = New System.Drawing.Point(183, 384)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox61.TabIndex = 52
        Me.TextBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(99, 384)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(62, 20)
        Me.TextBox8.TabIndex = 9
        Me.ComboBox60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Location = New System.Drawing.Point(183, 352)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox60.TabIndex = 51
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(19, 387)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(75, 16)
        Me.Label67.TabIndex = 8
        Me.Label67.Text = "GBP/JPY"
        Me.ComboBox59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Location = New System.Drawing.Point(183, 317)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox59.TabIndex = 50
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(99, 351)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(62, 20)
        Me.TextBox7.TabIndex = 7
        Me.ComboBox58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Location = New System.Drawing.Point(183, 285)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox58.TabIndex = 49
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(19, 354)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(73, 16)
        Me.Label66.TabIndex = 6
        Me.Label66.Text = "NZD/JPY"
        Me.ComboBox57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Location = New System.Drawing.Point(183, 254)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox57.TabIndex = 48
        Me.TextBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(99, 317)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(62, 20)
        Me.TextBox6.TabIndex = 5
        Me.Button30.Location = New System.Drawing.Point(116, 483)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(112, 21)
        Me.Button30.TabIndex = 14
        Me.Button30.Text = "決　定"
        Me.Button30.UseVisualStyleBackColor = True
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(19, 320)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(73, 16)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "EUR/JPY"
        Me.Label77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label77.Location = New System.Drawing.Point(113, 120)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(136, 23)
        Me.Label77.TabIndex = 47
        Me.Label77.Text = "　　　　　　"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(99, 285)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(62, 20)
        Me.TextBox5.TabIndex = 3
        Me.Label76.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label76.Location = New System.Drawing.Point(113, 77)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(136, 24)
        Me.Label76.TabIndex = 46
        Me.Label76.Text = "　　　　　　"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(19, 288)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 16)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "AUD/JPY"
        Me.Label75.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label75.Location = New System.Drawing.Point(113, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(136, 27)
        Me.Label75.TabIndex = 45
        Me.Label75.Text = "　　　　　　"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(99, 254)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(62, 20)
        Me.TextBox4.TabIndex = 1
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(19, 257)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 16)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "USD/JPY"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(107, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(0, 16)
        Me.Label74.TabIndex = 44
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.LightGray
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(18, 124)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(93, 16)
        Me.Label73.TabIndex = 43
        Me.Label73.Text = "年スワップ"
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.LightGray
        Me.Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(17, 81)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(93, 16)
        Me.Label72.TabIndex = 42
        Me.Label72.Text = "月スワップ"
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.LightGray
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(18, 36)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(93, 16)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "日スワップ"
        Me.TabPage9.BackColor = System.Drawing.Color.Silver
        Me.TabPage9.Controls.Add(Me.Panel3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(315, 517)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "運用資金"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.Label122)
        Me.Panel3.Controls.Add(Me.Label121)
        Me.Panel3.Controls.Add(Me.Label120)
        Me.Panel3.Controls.Add(Me.Label119)
        Me.Panel3.Controls.Add(Me.Label118)
        Me.Panel3.Controls.Add(Me.TextBox11)
        Me.Panel3.Controls.Add(Me.Label111)
        Me.Panel3.Controls.Add(Me.Label112)
        Me.Panel3.Controls.Add(Me.Label113)
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.Label115)
        Me.Panel3.Controls.Add(Me.Label116)
        Me.Panel3.Controls.Add(Me.Label117)
        Me.Panel3.Controls.Add(Me.Label104)
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.Label106)
        Me.Panel3.Controls.Add(Me.Label107)
        Me.Panel3.Controls.Add(Me.Label108)
        Me.Panel3.Controls.Add(Me.Label109)
        Me.Panel3.Controls.Add(Me.Label110)
        Me.Panel3.Controls.Add(Me.Label97)
        Me.Panel3.Controls.Add(Me.Label98)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.Label100)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(315, 517)
        Me.Panel3.TabIndex = 39
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(26, 488)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(67, 15)
        Me.Label122.TabIndex = 65
        Me.Label122.Text = "合計金額"
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(25, 211)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(72, 16)
        Me.Label121.TabIndex = 64
        Me.Label121.Text = "合計金額"
        Me.Label120.BackColor = System.Drawing.Color.LightGray
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(202, 488)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(76, 18)
        Me.Label120.TabIndex = 63
        Me.Label120.Text = "　　　　　　"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.LightGray
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.Location = New System.Drawing.Point(207, 313)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(64, 13)
        Me.Label119.TabIndex = 62
        Me.Label119.Text = "通　貨　量"
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.LightGray
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.Location = New System.Drawing.Point(113, 313)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(71, 13)
        Me.Label118.TabIndex = 61
        Me.Label118.Text = " 平均買値  "
        Me.TextBox11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(111, 207)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(163, 22)
        Me.TextBox11.TabIndex = 60
        Me.Label111.BackColor = System.Drawing.Color.White
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(202, 462)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(74, 16)
        Me.Label111.TabIndex = 59
        Me.Label111.Text = "　　　　　　"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label112.BackColor = System.Drawing.Color.White
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(202, 442)
        Me.Label112.Name = "Label112"
    End Sub
End Class
