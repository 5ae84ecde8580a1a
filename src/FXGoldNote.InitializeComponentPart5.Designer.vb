Partial Class FXGoldNote
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FXGoldNote))
        '
        'Label167
        '
        Me.Label167.Size = New System.Drawing.Size(0, 16)
        Me.Label167.TabIndex = 44
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label168.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.Location = New System.Drawing.Point(18, 125)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(77, 16)
        Me.Label168.TabIndex = 43
        Me.Label168.Text = "増 減 率"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label169.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(18, 81)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(76, 16)
        Me.Label169.TabIndex = 42
        Me.Label169.Text = "残り金額"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label170.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(18, 37)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(76, 16)
        Me.Label170.TabIndex = 41
        Me.Label170.Text = "損益合計"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightGray
        Me.TabPage13.Controls.Add(Me.Panel13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(315, 517)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "FX"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label183)
        Me.Panel13.Controls.Add(Me.Label178)
        Me.Panel13.Controls.Add(Me.TabControl3)
        Me.Panel13.Location = New System.Drawing.Point(3, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(312, 517)
        Me.Panel13.TabIndex = 0
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label183.Location = New System.Drawing.Point(22, 40)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(281, 24)
        Me.Label183.TabIndex = 2
        Me.Label183.Text = "ＦＸ会社の業務健全性や信託保全性などを調査し、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作者が選択した優良ＦＸ会社を紹介します。"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label178.Location = New System.Drawing.Point(87, 12)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(131, 12)
        Me.Label178.TabIndex = 1
        Me.Label178.Text = "信頼できるＦＸ業者の紹介"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Location = New System.Drawing.Point(3, 102)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(303, 409)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Panel14)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(295, 383)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "マネースクエアジャパン"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Controls.Add(Me.PictureBox15)
        Me.Panel14.Controls.Add(Me.Label185)
        Me.Panel14.Controls.Add(Me.Label184)
        Me.Panel14.Controls.Add(Me.Label180)
        Me.Panel14.Controls.Add(Me.Label179)
        Me.Panel14.Location = New System.Drawing.Point(-4, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(299, 383)
        Me.Panel14.TabIndex = 0
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(68, 179)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(166, 58)
        Me.PictureBox15.TabIndex = 5
        Me.PictureBox15.TabStop = False
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label185.Location = New System.Drawing.Point(6, 31)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(287, 96)
        Me.Label185.TabIndex = 4
        Me.Label185.Text = " マネースクエアジャパンというＦＸ会社の主な特徴" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１．大証ヘラクレス上場企業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２．為替損益までもが保障される完" & _
            "全保全信託" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３．リピート注文ができる唯一のＦＸ会社" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(22, 303)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(228, 12)
        Me.Label184.TabIndex = 3
        Me.Label184.Text = "※ 画像及び記事は2009年5月時点のものです"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Blue
        Me.Label180.Location = New System.Drawing.Point(22, 355)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(242, 12)
        Me.Label180.TabIndex = 2
        Me.Label180.Text = "http://fxnoteblog.example/blog/"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(22, 331)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(254, 12)
        Me.Label179.TabIndex = 1
        Me.Label179.Text = "詳細は下のWebページサイト（作者ブログ）のリンクから"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Panel15)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(295, 383)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "マネーパートナーズ"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Controls.Add(Me.PictureBox16)
        Me.Panel15.Controls.Add(Me.Label187)
        Me.Panel15.Controls.Add(Me.Label186)
        Me.Panel15.Controls.Add(Me.Label181)
        Me.Panel15.Controls.Add(Me.Label182)
        Me.Panel15.Location = New System.Drawing.Point(-2, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(299, 383)
        Me.Panel15.TabIndex = 1
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(38, 179)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(226, 64)
        Me.PictureBox16.TabIndex = 8
        Me.PictureBox16.TabStop = False
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.Location = New System.Drawing.Point(6, 31)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(275, 96)
        Me.Label187.TabIndex = 7
        Me.Label187.Text = " マネーパートナーズというＦＸ会社の主な特徴" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１．大証ヘラクレス上場企業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２．10" & _
            "0通貨単位で取り引きができる口座が持てる" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３．株券を証拠金として充てられる"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(22, 303)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(228, 12)
        Me.Label186.TabIndex = 6
        Me.Label186.Text = "※ 画像及び記事は2009年5月時点のものです"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label181.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Blue
        Me.Label181.Location = New System.Drawing.Point(22, 355)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(242, 12)
        Me.Label181.TabIndex = 4
        Me.Label181.Text = "http://fxnoteblog.example/blog/"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(22, 331)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(254, 12)
        Me.Label182.TabIndex = 3
        Me.Label182.Text = "詳細は下のWebページサイト（作者ブログ）のリンクから"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Panel16)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(295, 383)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "ＦＸプライム"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Controls.Add(Me.PictureBox17)
        Me.Panel16.Controls.Add(Me.Label192)
        Me.Panel16.Controls.Add(Me.Label193)
        Me.Panel16.Controls.Add(Me.Label194)
        Me.Panel16.Controls.Add(Me.Label195)
        Me.Panel16.Location = New System.Drawing.Point(-2, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(299, 383)
        Me.Panel16.TabIndex = 2
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(54, 179)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(184, 57)
        Me.PictureBox17.TabIndex = 8
        Me.PictureBox17.TabStop = False
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.Location = New System.Drawing.Point(6, 31)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(245, 96)
        Me.Label192.TabIndex = 7
        Me.Label192.Text = " ＦＸプライムというＦＸ会社の主な特徴" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１．ＪＡＳＤＡＱ上場企業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "２．取引システムのサーバ" & _
            "ーが非常に強い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "３．本物の固定スプレッドが実現されている"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(22, 303)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(228, 12)
        Me.Label193.TabIndex = 6
        Me.Label193.Text = "※ 画像及び記事は2009年5月時点のものです"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label194.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(22, 355)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(242, 12)
        Me.Label194.TabIndex = 4
        Me.Label194.Text = "http://fxnoteblog.example/blog/"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(22, 331)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(254, 12)
        Me.Label195.TabIndex = 3
        Me.Label195.Text = "詳細は下のWebページサイト（作者ブログ）のリンクから"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ヘルプHToolStripMenuItem1, Me.KouzaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 26)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem12, Me.ToolStripMenuItem11, Me.ToolStripMenuItem10, Me.ToolStripMenuItem9, Me.ToolStripMenuItem2, Me.上書き保存SToolStripMenuItem, Me.ToolStripMenuItem4, Me.終了XToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(85, 22)
        Me.ToolStripMenuItem1.Text = "ファイル(&F)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem13.Text = "メイン口座開く"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem12.Text = "サブ口座１開く"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem11.Text = "サブ口座２開く"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem10.Text = "サブ口座３開く"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripMenuItem9.Text = "サブ口座４開く"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(163, 6)
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.上書き保存SToolStripMenuItem.Text = "口座情報保存(&S)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(163, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'ヘルプHToolStripMenuItem1
        '
        Me.ヘルプHToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプHToolStripMenuItem, Me.ToolStripMenuItem3, Me.バージョン情報ToolStripMenuItem, Me.ToolStripMenuItem5, Me.為替ブログへToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem1.Name = "ヘルプHToolStripMenuItem1"
        Me.ヘルプHToolStripMenuItem1.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプHToolStripMenuItem1.Text = "ヘルプ(&H)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(223, 6)
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報(&V)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(223, 6)
        '
        '為替ブログへToolStripMenuItem
        '
        Me.為替ブログへToolStripMenuItem.Name = "為替ブログへToolStripMenuItem"
        Me.為替ブログへToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.為替ブログへToolStripMenuItem.Text = "インターネットブログへ(&S)"
        '
        'KouzaToolStripMenuItem
        '
        Me.KouzaToolStripMenuItem.Name = "KouzaToolStripMenuItem"
        Me.KouzaToolStripMenuItem.Size = New System.Drawing.Size(54, 22)
        Me.KouzaToolStripMenuItem.Text = "kouza"
        '
        'FXGoldNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 577)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "FXGoldNote"
        Me.Text = "FXGoldNote"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
