Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label112
        '
        Me.Label112.Size = New System.Drawing.Size(74, 16)
        Me.Label112.TabIndex = 58
        Me.Label112.Text = "　　　　　　"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.White
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(202, 422)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(74, 16)
        Me.Label113.TabIndex = 57
        Me.Label113.Text = "　　　　　　"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(202, 402)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(74, 16)
        Me.Label114.TabIndex = 56
        Me.Label114.Text = "　　　　　　"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(202, 382)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(74, 16)
        Me.Label115.TabIndex = 55
        Me.Label115.Text = "　　　　　　"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(202, 362)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(74, 16)
        Me.Label116.TabIndex = 54
        Me.Label116.Text = "　　　　　　"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(202, 342)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(74, 16)
        Me.Label117.TabIndex = 53
        Me.Label117.Text = "　　　　　　"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(113, 462)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(74, 16)
        Me.Label104.TabIndex = 52
        Me.Label104.Text = "　　　　　　"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(113, 442)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(74, 16)
        Me.Label105.TabIndex = 51
        Me.Label105.Text = "　　　　　　"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(113, 422)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(74, 16)
        Me.Label106.TabIndex = 50
        Me.Label106.Text = "　　　　　　"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.White
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(113, 402)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(74, 16)
        Me.Label107.TabIndex = 49
        Me.Label107.Text = "　　　　　　"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.White
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(113, 382)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(74, 16)
        Me.Label108.TabIndex = 48
        Me.Label108.Text = "　　　　　　"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(113, 362)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(74, 16)
        Me.Label109.TabIndex = 47
        Me.Label109.Text = "　　　　　　"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.White
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(113, 342)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(74, 16)
        Me.Label110.TabIndex = 46
        Me.Label110.Text = "　　　　　　"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(26, 462)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(73, 16)
        Me.Label97.TabIndex = 45
        Me.Label97.Text = "ZAR/JPY"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(27, 442)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(75, 16)
        Me.Label98.TabIndex = 44
        Me.Label98.Text = "CAD/JPY"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(26, 422)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(75, 16)
        Me.Label99.TabIndex = 43
        Me.Label99.Text = "GBP/JPY"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(26, 402)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(73, 16)
        Me.Label100.TabIndex = 42
        Me.Label100.Text = "NZD/JPY"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(26, 382)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(73, 16)
        Me.Label101.TabIndex = 41
        Me.Label101.Text = "EUR/JPY"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(26, 362)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(74, 16)
        Me.Label102.TabIndex = 40
        Me.Label102.Text = "AUD/JPY"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(26, 342)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(74, 16)
        Me.Label103.TabIndex = 39
        Me.Label103.Text = "USD/JPY"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(111, 245)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(166, 32)
        Me.Button29.TabIndex = 35
        Me.Button29.Text = "入力完了"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(25, 150)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 21)
        Me.Label62.TabIndex = 38
        Me.Label62.Text = "Stage3"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(25, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 21)
        Me.Label61.TabIndex = 37
        Me.Label61.Text = "Stage2"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(26, 35)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(75, 21)
        Me.Label60.TabIndex = 36
        Me.Label60.Text = "Stage１"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(112, 140)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(162, 26)
        Me.Label59.TabIndex = 34
        Me.Label59.Text = "ＦＸ口座に２、３日程度で入金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可能な金額を入力してください"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(113, 169)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(163, 22)
        Me.TextBox3.TabIndex = 33
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(110, 81)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(161, 26)
        Me.Label58.TabIndex = 32
        Me.Label58.Text = "ＦＸ口座に即日追加入金が可" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能な金額を入力してください"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(113, 110)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(163, 22)
        Me.TextBox2.TabIndex = 31
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(113, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(163, 26)
        Me.Label57.TabIndex = 30
        Me.Label57.Text = "ＦＸ口座に預けてある金額を入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "力してください　（単位：万円）"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(111, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(163, 22)
        Me.TextBox1.TabIndex = 1
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel5)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(315, 517)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "耐性診断"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.Label189)
        Me.Panel5.Controls.Add(Me.Label190)
        Me.Panel5.Controls.Add(Me.Label191)
        Me.Panel5.Controls.Add(Me.ListBox13)
        Me.Panel5.Controls.Add(Me.Label147)
        Me.Panel5.Controls.Add(Me.Button31)
        Me.Panel5.Controls.Add(Me.ComboBox65)
        Me.Panel5.Controls.Add(Me.ComboBox64)
        Me.Panel5.Controls.Add(Me.Label146)
        Me.Panel5.Controls.Add(Me.Label145)
        Me.Panel5.Controls.Add(Me.Label144)
        Me.Panel5.Controls.Add(Me.Label143)
        Me.Panel5.Controls.Add(Me.Label142)
        Me.Panel5.Controls.Add(Me.Label140)
        Me.Panel5.Controls.Add(Me.Label141)
        Me.Panel5.Controls.Add(Me.Label138)
        Me.Panel5.Controls.Add(Me.Label139)
        Me.Panel5.Controls.Add(Me.Label137)
        Me.Panel5.Controls.Add(Me.Label136)
        Me.Panel5.Controls.Add(Me.Label134)
        Me.Panel5.Controls.Add(Me.Label135)
        Me.Panel5.Controls.Add(Me.ListBox12)
        Me.Panel5.Controls.Add(Me.Label133)
        Me.Panel5.Controls.Add(Me.Label132)
        Me.Panel5.Controls.Add(Me.Label131)
        Me.Panel5.Controls.Add(Me.Label130)
        Me.Panel5.Controls.Add(Me.Label129)
        Me.Panel5.Controls.Add(Me.ListBox11)
        Me.Panel5.Controls.Add(Me.Label128)
        Me.Panel5.Controls.Add(Me.ListBox10)
        Me.Panel5.Controls.Add(Me.Label127)
        Me.Panel5.Controls.Add(Me.ListBox9)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.ListBox8)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(312, 516)
        Me.Panel5.TabIndex = 0
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.Location = New System.Drawing.Point(183, 96)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(107, 19)
        Me.Label189.TabIndex = 33
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.Location = New System.Drawing.Point(183, 115)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(97, 15)
        Me.Label190.TabIndex = 32
        Me.Label190.Text = "2009/01/23"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.Location = New System.Drawing.Point(183, 23)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(101, 15)
        Me.Label191.TabIndex = 31
        Me.Label191.Text = "ポンド通貨危機"
        '
        'ListBox13
        '
        Me.ListBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.ItemHeight = 12
        Me.ListBox13.Location = New System.Drawing.Point(170, 41)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(122, 52)
        Me.ListBox13.TabIndex = 30
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(183, 450)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(113, 48)
        Me.Label147.TabIndex = 29
        Me.Label147.Text = "全資産の何％が失わ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "れたら破産表示させ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "るか／危険水域表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "させるかの設定です"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(115, 488)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(58, 20)
        Me.Button31.TabIndex = 28
        Me.Button31.Text = "設定"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'ComboBox65
        '
        Me.ComboBox65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Location = New System.Drawing.Point(115, 466)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(59, 20)
        Me.ComboBox65.TabIndex = 27
        '
        'ComboBox64
        '
        Me.ComboBox64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Location = New System.Drawing.Point(115, 442)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(59, 20)
        Me.ComboBox64.TabIndex = 26
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(183, 377)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(113, 19)
        Me.Label146.TabIndex = 25
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(31, 377)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(111, 19)
        Me.Label145.TabIndex = 24
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(183, 234)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(108, 19)
        Me.Label144.TabIndex = 23
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(31, 234)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(111, 19)
        Me.Label143.TabIndex = 22
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(31, 96)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(107, 19)
        Me.Label142.TabIndex = 21
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(55, 492)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(29, 12)
        Me.Label140.TabIndex = 20
        Me.Label140.Text = "安全"
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.Location = New System.Drawing.Point(20, 488)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(29, 18)
        Me.Label141.TabIndex = 19
        Me.Label141.Text = "　　　"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(55, 471)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(53, 12)
        Me.Label138.TabIndex = 18
        Me.Label138.Text = "危険水域"
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Gold
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Location = New System.Drawing.Point(20, 466)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(29, 18)
        Me.Label139.TabIndex = 17
        Me.Label139.Text = "　　　"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(55, 447)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(41, 12)
        Me.Label137.TabIndex = 16
        Me.Label137.Text = "破産！"
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Red
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.Location = New System.Drawing.Point(20, 442)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(29, 18)
        Me.Label136.TabIndex = 15
        Me.Label136.Text = "　　　"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(31, 115)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(103, 15)
        Me.Label134.TabIndex = 14
        Me.Label134.Text = "20XX/XX/XX"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(31, 23)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(97, 15)
        Me.Label135.TabIndex = 13
        Me.Label135.Text = "全通貨最安値"
        '
        'ListBox12
        '
        Me.ListBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.ItemHeight = 12
        Me.ListBox12.Location = New System.Drawing.Point(18, 41)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(122, 52)
        Me.ListBox12.TabIndex = 12
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(185, 396)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(97, 15)
        Me.Label133.TabIndex = 11
        Me.Label133.Text = "1995/04/19"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(32, 396)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(97, 15)
        Me.Label132.TabIndex = 10
        Me.Label132.Text = "2008/10/24"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(185, 253)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(97, 15)
        Me.Label131.TabIndex = 9
        Me.Label131.Text = "2000/10/26"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(32, 253)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(97, 15)
        Me.Label130.TabIndex = 8
        Me.Label130.Text = "2000/10/18"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(182, 303)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(105, 15)
        Me.Label129.TabIndex = 7
        Me.Label129.Text = "米ドル通貨危機"
        '
        'ListBox11
        '
        Me.ListBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.ItemHeight = 12
        Me.ListBox11.Location = New System.Drawing.Point(173, 322)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(122, 52)
        Me.ListBox11.TabIndex = 6
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(22, 303)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(120, 13)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "ランド豪ドル通貨危機"
        '
        'ListBox10
        '
        Me.ListBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.ItemHeight = 12
        Me.ListBox10.Location = New System.Drawing.Point(20, 322)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(122, 52)
        Me.ListBox10.TabIndex = 4
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.LightGray
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(182, 160)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(102, 15)
        Me.Label127.TabIndex = 3
        Me.Label127.Text = "ユーロ通貨危機"
        '
        'ListBox9
        '
        Me.ListBox9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 12
        Me.ListBox9.Location = New System.Drawing.Point(173, 179)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(122, 52)
        Me.ListBox9.TabIndex = 2
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.LightGray
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(31, 160)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(101, 15)
        Me.Label126.TabIndex = 1
        Me.Label126.Text = "キウイ通貨危機"
        '
        'ListBox8
        '
        Me.ListBox8.BackColor = System.Drawing.Color.White
        Me.ListBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 12
        Me.ListBox8.Location = New System.Drawing.Point(20, 179)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(122, 52)
        Me.ListBox8.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel12)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(315, 517)
        Me.TabPage12.TabIndex = 4
        Me.TabPage12.Text = "シミュレ"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.LightGray
        Me.Panel12.Controls.Add(Me.Label188)
        Me.Panel12.Controls.Add(Me.Label177)
        Me.Panel12.Controls.Add(Me.Label176)
        Me.Panel12.Controls.Add(Me.Label175)
        Me.Panel12.Controls.Add(Me.Label174)
        Me.Panel12.Controls.Add(Me.Label173)
        Me.Panel12.Controls.Add(Me.Label172)
        Me.Panel12.Controls.Add(Me.Label171)
        Me.Panel12.Controls.Add(Me.Label155)
        Me.Panel12.Controls.Add(Me.Label151)
        Me.Panel12.Controls.Add(Me.Label152)
        Me.Panel12.Controls.Add(Me.Label153)
        Me.Panel12.Controls.Add(Me.Label154)
        Me.Panel12.Controls.Add(Me.Label156)
        Me.Panel12.Controls.Add(Me.Label157)
        Me.Panel12.Controls.Add(Me.ComboBox66)
        Me.Panel12.Controls.Add(Me.ComboBox67)
        Me.Panel12.Controls.Add(Me.Label158)
        Me.Panel12.Controls.Add(Me.ComboBox68)
        Me.Panel12.Controls.Add(Me.ComboBox69)
        Me.Panel12.Controls.Add(Me.Label159)
        Me.Panel12.Controls.Add(Me.ComboBox70)
        Me.Panel12.Controls.Add(Me.ComboBox71)
        Me.Panel12.Controls.Add(Me.Label160)
        Me.Panel12.Controls.Add(Me.ComboBox72)
        Me.Panel12.Controls.Add(Me.Button32)
        Me.Panel12.Controls.Add(Me.Label161)
        Me.Panel12.Controls.Add(Me.Label162)
        Me.Panel12.Controls.Add(Me.Label163)
        Me.Panel12.Controls.Add(Me.Label164)
        Me.Panel12.Controls.Add(Me.Label165)
        Me.Panel12.Controls.Add(Me.Label166)
        Me.Panel12.Controls.Add(Me.Label167)
        Me.Panel12.Controls.Add(Me.Label168)
        Me.Panel12.Controls.Add(Me.Label169)
        Me.Panel12.Controls.Add(Me.Label170)
        Me.Panel12.Location = New System.Drawing.Point(1, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(312, 517)
        Me.Panel12.TabIndex = 49
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(19, 143)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(77, 12)
        Me.Label188.TabIndex = 68
        Me.Label188.Text = "-100%で資金０"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(197, 232)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(72, 16)
        Me.Label177.TabIndex = 67
        Me.Label177.Text = "個別損益"
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.White
        Me.Label176.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label176.Location = New System.Drawing.Point(197, 452)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(84, 20)
        Me.Label176.TabIndex = 66
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.White
        Me.Label175.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label175.Location = New System.Drawing.Point(197, 418)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(84, 20)
        Me.Label175.TabIndex = 65
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.White
        Me.Label174.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label174.Location = New System.Drawing.Point(197, 384)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(84, 20)
        Me.Label174.TabIndex = 64
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.White
        Me.Label173.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label173.Location = New System.Drawing.Point(197, 352)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(84, 20)
        Me.Label173.TabIndex = 63
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label172.Location = New System.Drawing.Point(197, 317)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(84, 20)
        Me.Label172.TabIndex = 62
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.White
        Me.Label171.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label171.Location = New System.Drawing.Point(197, 285)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(84, 20)
        Me.Label171.TabIndex = 61
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label155.Location = New System.Drawing.Point(197, 252)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(84, 20)
        Me.Label155.TabIndex = 60
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.LightGray
        Me.Label151.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label151.Location = New System.Drawing.Point(255, 122)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(26, 23)
        Me.Label151.TabIndex = 59
        Me.Label151.Text = "％"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.LightGray
        Me.Label152.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label152.Location = New System.Drawing.Point(255, 79)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(26, 23)
        Me.Label152.TabIndex = 58
        Me.Label152.Text = "円　"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.LightGray
        Me.Label153.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label153.Location = New System.Drawing.Point(255, 35)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(26, 23)
        Me.Label153.TabIndex = 57
        Me.Label153.Text = "円　"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(107, 232)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(76, 16)
        Me.Label154.TabIndex = 56
        Me.Label154.Text = "想定レート"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(19, 202)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(253, 13)
        Me.Label156.TabIndex = 40
        Me.Label156.Text = "想定レートを入力して決定ボタンを押してください"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(19, 455)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(73, 16)
        Me.Label157.TabIndex = 12
        Me.Label157.Text = "ZAR/JPY"
        '
        'ComboBox66
        '
        Me.ComboBox66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Location = New System.Drawing.Point(97, 452)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox66.TabIndex = 54
        '
        'ComboBox67
        '
        Me.ComboBox67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Location = New System.Drawing.Point(97, 418)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox67.TabIndex = 53
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(19, 420)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(75, 16)
        Me.Label158.TabIndex = 10
        Me.Label158.Text = "CAD/JPY"
        '
        'ComboBox68
        '
        Me.ComboBox68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Location = New System.Drawing.Point(97, 384)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox68.TabIndex = 52
        '
        'ComboBox69
        '
        Me.ComboBox69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Location = New System.Drawing.Point(97, 352)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox69.TabIndex = 51
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(19, 387)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(75, 16)
        Me.Label159.TabIndex = 8
        Me.Label159.Text = "GBP/JPY"
        '
        'ComboBox70
        '
        Me.ComboBox70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Location = New System.Drawing.Point(97, 317)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox70.TabIndex = 50
        '
        'ComboBox71
        '
        Me.ComboBox71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Location = New System.Drawing.Point(97, 285)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox71.TabIndex = 49
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(19, 354)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(73, 16)
        Me.Label160.TabIndex = 6
        Me.Label160.Text = "NZD/JPY"
        '
        'ComboBox72
        '
        Me.ComboBox72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Location = New System.Drawing.Point(97, 252)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox72.TabIndex = 48
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(116, 483)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(112, 21)
        Me.Button32.TabIndex = 14
        Me.Button32.Text = "決　定"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(19, 320)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(73, 16)
        Me.Label161.TabIndex = 4
        Me.Label161.Text = "EUR/JPY"
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.LightGray
        Me.Label162.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label162.Location = New System.Drawing.Point(104, 122)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(145, 23)
        Me.Label162.TabIndex = 47
        Me.Label162.Text = "　　　　　　"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.LightGray
        Me.Label163.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label163.Location = New System.Drawing.Point(104, 77)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(145, 24)
        Me.Label163.TabIndex = 46
        Me.Label163.Text = "　　　　　　"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.Location = New System.Drawing.Point(19, 288)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(74, 16)
        Me.Label164.TabIndex = 2
        Me.Label164.Text = "AUD/JPY"
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.LightGray
        Me.Label165.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label165.Location = New System.Drawing.Point(100, 31)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(149, 27)
        Me.Label165.TabIndex = 45
        Me.Label165.Text = "　　　　　　"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.Location = New System.Drawing.Point(19, 257)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(74, 16)
        Me.Label166.TabIndex = 0
        Me.Label166.Text = "USD/JPY"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.Location = New System.Drawing.Point(107, 16)
        Me.Label167.Name = "Label167"
    End Sub

End Class
