Partial Class FXGoldNote
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FXGoldNote))
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.LightGray
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(249, 394)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(171, 12)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "リストで選択されたものを削除します"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.LightGray
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(249, 479)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 12)
        Me.Label19.TabIndex = 58
        Me.Label19.Text = "リスト一覧をメモ帳に出力します"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(249, 442)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(176, 25)
        Me.Button9.TabIndex = 57
        Me.Button9.Text = "テキスト出力"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.LightGray
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(349, 199)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 16)
        Me.Label20.TabIndex = 56
        Me.Label20.Text = "本　　数"
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(249, 263)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(176, 25)
        Me.Button10.TabIndex = 54
        Me.Button10.Text = "追　　　加"
        Me.Button10.UseVisualStyleBackColor = True
        Me.ComboBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox17.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(346, 221)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(79, 27)
        Me.ComboBox17.TabIndex = 53
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(249, 355)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(176, 26)
        Me.Button11.TabIndex = 51
        Me.Button11.Text = "削　　　除"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.LightGray
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(248, 70)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(177, 24)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "選択または直接入力された価格と通" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貨量で左のリストに追加します"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(352, 31)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(73, 27)
        Me.Button12.TabIndex = 48
        Me.Button12.Text = "追　加"
        Me.Button12.UseVisualStyleBackColor = True
        Me.ComboBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox19.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(251, 31)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(95, 27)
        Me.ComboBox19.TabIndex = 47
        Me.ListBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.ListBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 19
        Me.ListBox3.Location = New System.Drawing.Point(10, 70)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(214, 441)
        Me.ListBox3.TabIndex = 41
        Me.Panel7.BackColor = System.Drawing.Color.LightGray
        Me.Panel7.Controls.Add(Me.PictureBox5)
        Me.Panel7.Controls.Add(Me.PictureBox6)
        Me.Panel7.Controls.Add(Me.Label90)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.ComboBox18)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.ComboBox20)
        Me.Panel7.Controls.Add(Me.ComboBox21)
        Me.Panel7.Controls.Add(Me.ComboBox22)
        Me.Panel7.Controls.Add(Me.ComboBox23)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.ComboBox24)
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(444, 517)
        Me.Panel7.TabIndex = 62
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(250, 129)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox5.TabIndex = 63
        Me.PictureBox5.TabStop = False
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(357, 129)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox6.TabIndex = 64
        Me.PictureBox6.TabStop = False
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(47, 12)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(152, 16)
        Me.Label90.TabIndex = 62
        Me.Label90.Text = "購入ポジション価格"
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(252, 199)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "値　　幅"
        Me.ComboBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox18.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(249, 221)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(81, 27)
        Me.ComboBox18.TabIndex = 52
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(274, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "通貨量"
        Me.ComboBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox20.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(90, 31)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox20.TabIndex = 44
        Me.ComboBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox21.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(140, 31)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox21.TabIndex = 45
        Me.ComboBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox22.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(181, 31)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox22.TabIndex = 46
        Me.ComboBox23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox23.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(50, 31)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox23.TabIndex = 43
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.LightGray
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(127, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 35)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "."
        Me.ComboBox24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox24.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(10, 31)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox24.TabIndex = 42
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.ListBox4)
        Me.TabPage4.Controls.Add(Me.Panel8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(436, 513)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "NZD/JPY"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.LightGray
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(248, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(177, 24)
        Me.Label30.TabIndex = 71
        Me.Label30.Text = "選択または直接入力された価格と通" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貨量で左のリストに追加します"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ListBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.ListBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 19
        Me.ListBox4.Location = New System.Drawing.Point(10, 70)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(214, 441)
        Me.ListBox4.TabIndex = 62
        Me.Panel8.BackColor = System.Drawing.Color.LightGray
        Me.Panel8.Controls.Add(Me.PictureBox7)
        Me.Panel8.Controls.Add(Me.PictureBox8)
        Me.Panel8.Controls.Add(Me.Label91)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Button13)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.Button14)
        Me.Panel8.Controls.Add(Me.ComboBox25)
        Me.Panel8.Controls.Add(Me.ComboBox26)
        Me.Panel8.Controls.Add(Me.Button15)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.Button16)
        Me.Panel8.Controls.Add(Me.ComboBox27)
        Me.Panel8.Controls.Add(Me.ComboBox28)
        Me.Panel8.Controls.Add(Me.ComboBox29)
        Me.Panel8.Controls.Add(Me.ComboBox30)
        Me.Panel8.Controls.Add(Me.ComboBox31)
        Me.Panel8.Controls.Add(Me.ComboBox32)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(444, 517)
        Me.Panel8.TabIndex = 83
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(250, 129)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox7.TabIndex = 84
        Me.PictureBox7.TabStop = False
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(357, 129)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox8.TabIndex = 85
        Me.PictureBox8.TabStop = False
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(47, 12)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(152, 16)
        Me.Label91.TabIndex = 83
        Me.Label91.Text = "購入ポジション価格"
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(252, 303)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(173, 12)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "設定された値幅・本数で追加します"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(249, 394)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(171, 12)
        Me.Label26.TabIndex = 80
        Me.Label26.Text = "リストで選択されたものを削除します"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(249, 479)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(152, 12)
        Me.Label27.TabIndex = 79
        Me.Label27.Text = "リスト一覧をメモ帳に出力します"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(249, 442)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(176, 25)
        Me.Button13.TabIndex = 78
        Me.Button13.Text = "テキスト出力"
        Me.Button13.UseVisualStyleBackColor = False
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(349, 199)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 16)
        Me.Label28.TabIndex = 77
        Me.Label28.Text = "本　　数"
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(252, 199)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 16)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "値　　幅"
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(249, 263)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(176, 25)
        Me.Button14.TabIndex = 75
        Me.Button14.Text = "追　　　加"
        Me.Button14.UseVisualStyleBackColor = False
        Me.ComboBox25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox25.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(346, 221)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(79, 27)
        Me.ComboBox25.TabIndex = 74
        Me.ComboBox26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox26.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(249, 221)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(81, 27)
        Me.ComboBox26.TabIndex = 73
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(249, 355)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(176, 26)
        Me.Button15.TabIndex = 72
        Me.Button15.Text = "削　　　除"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(274, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 16)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "通貨量"
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(352, 31)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(73, 27)
        Me.Button16.TabIndex = 69
        Me.Button16.Text = "追　加"
        Me.Button16.UseVisualStyleBackColor = False
        Me.ComboBox27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox27.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(251, 31)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(95, 27)
        Me.ComboBox27.TabIndex = 68
        Me.ComboBox28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox28.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(90, 31)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox28.TabIndex = 65
        Me.ComboBox29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox29.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(140, 31)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox29.TabIndex = 66
        Me.ComboBox30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox30.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(181, 31)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox30.TabIndex = 67
        Me.ComboBox31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox31.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Location = New System.Drawing.Point(50, 31)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox31.TabIndex = 64
        Me.ComboBox32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox32.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Location = New System.Drawing.Point(10, 31)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox32.TabIndex = 63
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.LightGray
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(127, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 35)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "."
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Button17)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.ComboBox33)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Button20)
        Me.TabPage5.Controls.Add(Me.ComboBox35)
        Me.TabPage5.Controls.Add(Me.ComboBox40)
        Me.TabPage5.Controls.Add(Me.ListBox5)
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(436, 513)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "GBP/JPY"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.LightGray
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(252, 303)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(173, 12)
        Me.Label33.TabIndex = 102
        Me.Label33.Text = "設定された値幅・本数で追加します"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.LightGray
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(249, 394)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(171, 12)
        Me.Label34.TabIndex = 101
        Me.Label34.Text = "リストで選択されたものを削除します"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.LightGray
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(249, 479)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 12)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = "リスト一覧をメモ帳に出力します"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(249, 442)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(176, 25)
        Me.Button17.TabIndex = 99
        Me.Button17.Text = "テキスト出力"
        Me.Button17.UseVisualStyleBackColor = False
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.LightGray
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(349, 199)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 16)
        Me.Label36.TabIndex = 98
        Me.Label36.Text = "本　　数"
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(249, 263)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(176, 25)
        Me.Button18.TabIndex = 96
        Me.Button18.Text = "追　　　加"
        Me.Button18.UseVisualStyleBackColor = False
        Me.ComboBox33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox33.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Location = New System.Drawing.Point(346, 221)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(79, 27)
        Me.ComboBox33.TabIndex = 95
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(249, 355)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(176, 26)
        Me.Button19.TabIndex = 93
        Me.Button19.Text = "削　　　除"
        Me.Button19.UseVisualStyleBackColor = False
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.LightGray
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(248, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(177, 24)
        Me.Label38.TabIndex = 92
        Me.Label38.Text = "選択または直接入力された価格と通" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貨量で左のリストに追加します"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(352, 31)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(73, 27)
        Me.Button20.TabIndex = 90
        Me.Button20.Text = "追　加"
        Me.Button20.UseVisualStyleBackColor = False
        Me.ComboBox35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox35.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Location = New System.Drawing.Point(251, 31)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(95, 27)
        Me.ComboBox35.TabIndex = 89
        Me.ComboBox40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox40.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Location = New System.Drawing.Point(10, 31)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox40.TabIndex = 84
        Me.ListBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.ListBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 19
        Me.ListBox5.Location = New System.Drawing.Point(10, 70)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(214, 441)
        Me.ListBox5.TabIndex = 83
        Me.Panel9.BackColor = System.Drawing.Color.LightGray
        Me.Panel9.Controls.Add(Me.PictureBox9)
        Me.Panel9.Controls.Add(Me.PictureBox10)
        Me.Panel9.Controls.Add(Me.Label92)
        Me.Panel9.Controls.Add(Me.Label37)
        Me.Panel9.Controls.Add(Me.ComboBox34)
        Me.Panel9.Controls.Add(Me.Label39)
        Me.Panel9.Controls.Add(Me.ComboBox36)
        Me.Panel9.Controls.Add(Me.ComboBox37)
        Me.Panel9.Controls.Add(Me.ComboBox38)
        Me.Panel9.Controls.Add(Me.ComboBox39)
        Me.Panel9.Controls.Add(Me.Label40)
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(440, 517)
        Me.Panel9.TabIndex = 104
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(250, 129)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox9.TabIndex = 105
        Me.PictureBox9.TabStop = False
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(357, 129)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox10.TabIndex = 106
        Me.PictureBox10.TabStop = False
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(47, 12)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(152, 16)
        Me.Label92.TabIndex = 104
        Me.Label92.Text = "購入ポジション価格"
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(252, 199)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 16)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "値　　幅"
        Me.ComboBox34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox34.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Location = New System.Drawing.Point(249, 221)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(81, 27)
        Me.ComboBox34.TabIndex = 94
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(274, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 16)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "通貨量"
        Me.ComboBox36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox36.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Location = New System.Drawing.Point(90, 31)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox36.TabIndex = 86
        Me.ComboBox37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox37.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Location = New System.Drawing.Point(140, 31)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox37.TabIndex = 87
        Me.ComboBox38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox38.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Location = New System.Drawing.Point(181, 31)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox38.TabIndex = 88
        Me.ComboBox39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox39.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Location = New System.Drawing.Point(50, 31)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(43, 27)
        Me.ComboBox39.TabIndex = 85
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.LightGray
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(127, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 35)
        Me.Label40.TabIndex = 103
        Me.Label40.Text = "."
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.Controls.Add(Me.Panel10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(436, 513)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "CAD/JPY"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Controls.Add(Me.PictureBox11)
        Me.Panel10.Controls.Add(Me.PictureBox12)
        Me.Panel10.Controls.Add(Me.Label93)
        Me.Panel10.Controls.Add(Me.Label41)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Controls.Add(Me.Label43)
        Me.Panel10.Controls.Add(Me.Button21)
        Me.Panel10.Controls.Add(Me.Label44)
        Me.Panel10.Controls.Add(Me.Label45)
        Me.Panel10.Controls.Add(Me.Button22)
        Me.Panel10.Controls.Add(Me.ComboBox41)
        Me.Panel10.Controls.Add(Me.ComboBox42)
        Me.Panel10.Controls.Add(Me.Button23)
        Me.Panel10.Controls.Add(Me.Label46)
        Me.Panel10.Controls.Add(Me.Label47)
        Me.Panel10.Controls.Add(Me.Button24)
        Me.Panel10.Controls.Add(Me.ComboBox43)
        Me.Panel10.Controls.Add(Me.ComboBox44)
        Me.Panel10.Controls.Add(Me.ComboBox45)
        Me.Panel10.Controls.Add(Me.ComboBox46)
        Me.Panel10.Controls.Add(Me.ComboBox47)
        Me.Panel10.Controls.Add(Me.ComboBox48)
        Me.Panel10.Controls.Add(Me.ListBox6)
        Me.Panel10.Controls.Add(Me.Label48)
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(444, 517)
        Me.Panel10.TabIndex = 125
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(250, 129)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox11.TabIndex = 126
        Me.PictureBox11.TabStop = False
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(357, 129)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(68, 46)
        Me.PictureBox12.TabIndex = 127
        Me.PictureBox12.TabStop = False
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(47, 12)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(152, 16)
        Me.Label93.TabIndex = 125
        Me.Label93.Text = "購入ポジション価格"
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(252, 303)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(173, 12)
        Me.Label41.TabIndex = 123
        Me.Label41.Text = "設定された値幅・本数で追加します"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(249, 394)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(171, 12)
        Me.Label42.TabIndex = 122
        Me.Label42.Text = "リストで選択されたものを削除します"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(249, 479)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(152, 12)
        Me.Label43.TabIndex = 121
        Me.Label43.Text = "リスト一覧をメモ帳に出力します"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.Location = New System.Drawing.Point(249, 442)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(176, 25)
        Me.Button21.TabIndex = 120
        Me.Button21.Text = "テキスト出力"
        Me.Button21.UseVisualStyleBackColor = False
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(349, 199)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(72, 16)
        Me.Label44.TabIndex = 119
        Me.Label44.Text = "本　　数"
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(252, 199)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 16)
        Me.Label45.TabIndex = 118
        Me.Label45.Text = "値　　幅"
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button22.Location = New System.Drawing.Point(249, 263)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(176, 25)
        Me.Button22.TabIndex = 117
        Me.Button22.Text = "追　　　加"
        Me.Button22.UseVisualStyleBackColor = False
        Me.ComboBox41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox41.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Location = New System.Drawing.Point(346, 221)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(79, 27)
        Me.ComboBox41.TabIndex = 116
        Me.ComboBox42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox42.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Location = New System.Drawing.Point(249, 221)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(81, 27)
        Me.ComboBox42.TabIndex = 115
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.Location = New System.Drawing.Point(249, 355)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(176, 26)
        Me.Button23.TabIndex = 114
        Me.Button23.Text = "削　　　除"
        Me.Button23.UseVisualStyleBackColor = False
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(248, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(177, 24)
        Me.Label46.TabIndex = 113
        Me.Label46.Text = "選択または直接入力された価格と通" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貨量で左のリストに追加します"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(274, 12)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 16)
        Me.Label47.TabIndex = 112
        Me.Label47.Text = "通貨量"
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button24.Location = New System.Drawing.Point(352, 31)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(73, 27)
        Me.Button24.TabIndex = 111
        Me.Button24.Text = "追　加"
        Me.Button24.UseVisualStyleBackColor = False
        Me.ComboBox43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox43.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Location = New System.Drawing.Point(251, 31)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(95, 27)
        Me.ComboBox43.TabIndex = 110
        Me.ComboBox44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox44.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Location = New System.Drawing.Point(90, 31)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(43, 27)
    End Sub
End Class
