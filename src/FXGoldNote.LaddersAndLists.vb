' Builds descending price ladders for seven currency pairs and shows each one in that pair's list
' box. Each pair's button first calls a getter that reads its combo boxes into the shared fields
' position, currency, nehaba and honsuu. It then checks those fields and appends evenly spaced
' rungs, starting at the entry price and going down, to that pair's parallel price and amount
' arrays. The pair's list is then rebuilt from the arrays, sorted highest price first, with its
' selected index restored, and goldenCalculation runs. One more handler writes any pair's list
' rows to positionpath.
Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ComboBox1 to ComboBox8 are read by comboboxusdjpyget: 1 to 5 hold the price digits, 6 the
    ''' amount, 7 the width and 8 the rung count.
    ''' </summary>
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ComboBox9 to ComboBox16 are read by comboboxaudjpyget, which reads the digit boxes in the
    ''' order 14, 13, 10, 11, 12.
    ''' </summary>
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' ComboBox17 to ComboBox24 are read by comboboxeurjpyget, which reads the digit boxes in the
    ''' order 24, 23, 20, 21, 22.
    ''' </summary>
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Decimal loop variables step by hundredths in decimal arithmetic rather than binary
        ' floating point.
        Dim H As Decimal   '///////テストロープ//////
        Dim B As Decimal
        ' The getter must run first because the four shared fields still hold whatever pair was
        ' read last.
        Call comboboxusdjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        ' Without this check a zero width would give Step 0, and the For loops below would never
        ' end.
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        ' honsuu is the entered rung count minus one, so this rejects an entry of 1, 0 or an empty
        ' box.
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        ' Both bounds are inclusive, so 1000 and 500000 are accepted.
        If currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If
        ' The lowest rung is position - honsuu*nehaba/100. For example, 1.20 with 3 rungs (honsuu
        ' 2) and width 60 gives 1.20 - 1.20 = 0, which is rejected.
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If

        '/////////////////////////////////////////////////////////////////////////////////////////『USDJPY』
        testcount = 0                           ' テストロープ処理
        hyoujiyesno = ""
        ' testcount was reset just above, so testA and testB hold only this press's rungs.
        ' Example: 123.45 with width 50 and 5 rungs yields 123.45, 122.95, 122.45, 121.95 and
        ' 121.45 at indexes 1 to 5.
        For H = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            testcount = testcount + 1
            testA(testcount) = H
            testB(testcount) = currency
        Next H
        ' usdjpycount is never reset here, so each press appends honsuu+1 more rows after the
        ' existing ones. Rungs repeated by an identical press are kept as separate entries.
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            usdjpycount = usdjpycount + 1
            usdjpyA(usdjpycount) = B
            usdjpyB(usdjpycount) = currency
        Next B
        ' Items.Clear drops the selection, so the index is saved first. After re-sorting, the
        ' restored index points to the same row position, not necessarily the same rung.
        selectindex = ListBox1.SelectedIndex
        Call listbox1action()
        ListBox1.SelectedIndex = selectindex
        ' goldenCalculation runs only after the arrays and the list have been updated.
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' This follows the same checks and append steps as Button3_Click, but for the audjpy arrays
    ''' and ListBox2, and it fills no test arrays.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim B As Decimal
        Call comboboxaudjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        If currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            audjpycount = audjpycount + 1
            audjpyA(audjpycount) = B
            audjpyB(audjpycount) = currency
        Next B
        selectindex = ListBox2.SelectedIndex
        Call listbox2action()
        ListBox2.SelectedIndex = selectindex
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' This is the same sequence for the eurjpy arrays and ListBox3.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim B As Decimal
        Call comboboxeurjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        If currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            eurjpycount = eurjpycount + 1
            eurjpyA(eurjpycount) = B
            eurjpyB(eurjpycount) = currency
        Next B
        selectindex = ListBox3.SelectedIndex
        Call listbox3action()
        ListBox3.SelectedIndex = selectindex
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' This is the same sequence for the nzdjpy arrays and ListBox4, read through
    ''' comboboxnzdjpyget.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim B As Decimal
        Call comboboxnzdjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        If currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            nzdjpycount = nzdjpycount + 1
            nzdjpyA(nzdjpycount) = B
            nzdjpyB(nzdjpycount) = currency
        Next B
        selectindex = ListBox4.SelectedIndex
        Call listbox4action()
        ListBox4.SelectedIndex = selectindex
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' This is the same sequence for the gbpjpy arrays and ListBox5.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim B As Decimal
        Call comboboxgbpjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        If currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            gbpjpycount = gbpjpycount + 1
            gbpjpyA(gbpjpycount) = B
            gbpjpyB(gbpjpycount) = currency
        Next B
        selectindex = ListBox5.SelectedIndex
        Call listbox5action()
        ListBox5.SelectedIndex = selectindex
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' This is the same sequence for the cadjpy arrays and ListBox6.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim B As Decimal
        Call comboboxcadjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        If currency < 1000 Or currency > 500000 Then
            MessageBox.Show("１千通貨～５０万通貨までとしてください")
            Exit Sub
        End If
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            cadjpycount = cadjpycount + 1
            cadjpyA(cadjpycount) = B
            cadjpyB(cadjpycount) = currency
        Next B
        selectindex = ListBox6.SelectedIndex
        Call listbox6action()
        ListBox6.SelectedIndex = selectindex
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' This is the same sequence for the zarjpy arrays and ListBox7, except that the amount range
    ''' differs.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim B As Decimal
        Call comboboxzarjpyget()
        If position = 0 Then
            MessageBox.Show("ポジション価格が設定されていません")
            Exit Sub
        End If
        If currency = 0 Then
            MessageBox.Show("通貨量が設定されていません")
            Exit Sub
        End If
        If nehaba = 0 Then
            MessageBox.Show("値幅が設定されていません")
            Exit Sub
        End If
        If honsuu <= 0 Then
            MessageBox.Show("本数が設定されていません")
            Exit Sub
        End If
        ' This pair accepts 10000 up to 1000000 inclusive, ten times the other pairs' bounds.
        If currency < 10000 Or currency >= 1000001 Then
            MessageBox.Show("１万通貨～１００万通貨までとしてください")
            Exit Sub
        End If
        If position - (nehaba * honsuu) / 100 <= 0 Then
            MessageBox.Show("ポジション価格が０になってしまいます")
            Exit Sub
        End If
        For B = position To position - (honsuu * nehaba) / 100 Step -nehaba / 100
            zarjpycount = zarjpycount + 1
            zarjpyA(zarjpycount) = B
            zarjpyB(zarjpycount) = currency
        Next B
        selectindex = ListBox7.SelectedIndex
        Call listbox7action()
        ListBox7.SelectedIndex = selectindex
        Call goldenCalculation()
    End Sub
    ''' <summary>
    ''' Sorts the usdjpy arrays in place by price, highest first, and then redraws ListBox1 from
    ''' them, so the arrays themselves end up in display order.
    ''' </summary>
    Sub listbox1action()
        ListBox1.Items.Clear()                          ' リストクリアー
        ' There are count*2 passes, more than the count-1 that a bubble sort needs, so the order
        ' is always complete. Because only a strict < swaps, equal prices keep their insertion
        ' order.
        For j = 1 To usdjpycount * 2                               ' バブルソート
            ' With a count of 0 or 1 this loop does not run and nothing is swapped.
            For i = 1 To usdjpycount - 1
                If usdjpyA(i) < usdjpyA(i + 1) Then
                    ' The amount is swapped along with the price, so index i in both arrays still
                    ' describes the same rung.
                    tempA = usdjpyA(i)
                    tempB = usdjpyB(i)
                    usdjpyA(i) = usdjpyA(i + 1)
                    usdjpyB(i) = usdjpyB(i + 1)
                    usdjpyA(i + 1) = tempA
                    usdjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To usdjpycount
            positionstr = Format(usdjpyA(i), "###.00")
            ' For example, row 1 at 123.45 with 10000 becomes " 001 123.45×10000". PadLeft(7)
            ' right-aligns prices of up to seven characters.
            ListBox1.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & usdjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' This is the same sort and redraw as listbox1action, over the audjpy arrays into ListBox2.
    ''' </summary>
    Sub listbox2action()
        ListBox2.Items.Clear()                          ' リストクリアー
        For j = 1 To audjpycount * 2                               ' バブルソート
            For i = 1 To audjpycount - 1
                If audjpyA(i) < audjpyA(i + 1) Then
                    tempA = audjpyA(i)
                    tempB = audjpyB(i)
                    audjpyA(i) = audjpyA(i + 1)
                    audjpyB(i) = audjpyB(i + 1)
                    audjpyA(i + 1) = tempA
                    audjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To audjpycount
            positionstr = Format(audjpyA(i), "###.00")
            ListBox2.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & audjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' This is the same sort and redraw over the eurjpy arrays into ListBox3.
    ''' </summary>
    Sub listbox3action()
        ListBox3.Items.Clear()                          ' リストクリアー
        For j = 1 To eurjpycount * 2                               ' バブルソート
            For i = 1 To eurjpycount - 1
                If eurjpyA(i) < eurjpyA(i + 1) Then
                    tempA = eurjpyA(i)
                    tempB = eurjpyB(i)
                    eurjpyA(i) = eurjpyA(i + 1)
                    eurjpyB(i) = eurjpyB(i + 1)
                    eurjpyA(i + 1) = tempA
                    eurjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To eurjpycount
            positionstr = Format(eurjpyA(i), "###.00")
            ListBox3.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & eurjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' This is the same sort and redraw over the nzdjpy arrays into ListBox4.
    ''' </summary>
    Sub listbox4action()
        ListBox4.Items.Clear()                          ' リストクリアー
        For j = 1 To nzdjpycount * 2                               ' バブルソート
            For i = 1 To nzdjpycount - 1
                If nzdjpyA(i) < nzdjpyA(i + 1) Then
                    tempA = nzdjpyA(i)
                    tempB = nzdjpyB(i)
                    nzdjpyA(i) = nzdjpyA(i + 1)
                    nzdjpyB(i) = nzdjpyB(i + 1)
                    nzdjpyA(i + 1) = tempA
                    nzdjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To nzdjpycount
            positionstr = Format(nzdjpyA(i), "###.00")
            ListBox4.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & nzdjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' This is the same sort and redraw over the gbpjpy arrays into ListBox5.
    ''' </summary>
    Sub listbox5action()
        ListBox5.Items.Clear()                          ' リストクリアー
        For j = 1 To gbpjpycount * 2                               ' バブルソート
            For i = 1 To gbpjpycount - 1
                If gbpjpyA(i) < gbpjpyA(i + 1) Then
                    tempA = gbpjpyA(i)
                    tempB = gbpjpyB(i)
                    gbpjpyA(i) = gbpjpyA(i + 1)
                    gbpjpyB(i) = gbpjpyB(i + 1)
                    gbpjpyA(i + 1) = tempA
                    gbpjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To gbpjpycount
            positionstr = Format(gbpjpyA(i), "###.00")
            ListBox5.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & gbpjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' This is the same sort and redraw over the cadjpy arrays into ListBox6.
    ''' </summary>
    Sub listbox6action()
        ListBox6.Items.Clear()                          ' リストクリアー
        For j = 1 To cadjpycount * 2                               ' バブルソート
            For i = 1 To cadjpycount - 1
                If cadjpyA(i) < cadjpyA(i + 1) Then
                    tempA = cadjpyA(i)
                    tempB = cadjpyB(i)
                    cadjpyA(i) = cadjpyA(i + 1)
                    cadjpyB(i) = cadjpyB(i + 1)
                    cadjpyA(i + 1) = tempA
                    cadjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To cadjpycount
            positionstr = Format(cadjpyA(i), "###.00")
            ListBox6.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & cadjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' This is the same sort and redraw over the zarjpy arrays into ListBox7.
    ''' </summary>
    Sub listbox7action()
        ListBox7.Items.Clear()                          ' リストクリアー
        For j = 1 To zarjpycount * 2                               ' バブルソート
            For i = 1 To zarjpycount - 1
                If zarjpyA(i) < zarjpyA(i + 1) Then
                    tempA = zarjpyA(i)
                    tempB = zarjpyB(i)
                    zarjpyA(i) = zarjpyA(i + 1)
                    zarjpyB(i) = zarjpyB(i + 1)
                    zarjpyA(i + 1) = tempA
                    zarjpyB(i + 1) = tempB
                End If
            Next i
        Next j
        For i = 1 To zarjpycount
            positionstr = Format(zarjpyA(i), "###.00")
            ListBox7.Items.Add(Format(i, " 00#") & positionstr.PadLeft(7) & "×" & zarjpyB(i))
        Next i
    End Sub
    ''' <summary>
    ''' テキスト出力: writes the pair's list, row by row as shown, over positionpath and opens it in
    ''' Notepad. The seven buttons differ only in their list.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, Button6.Click, Button9.Click, Button13.Click, Button17.Click, Button21.Click, Button25.Click
        ' Button4 keeps the default list, and each later test compares the sender by reference.
        Dim list As ListBox = ListBox1
        If sender Is Button6 Then list = ListBox2
        If sender Is Button9 Then list = ListBox3
        If sender Is Button13 Then list = ListBox4
        If sender Is Button17 Then list = ListBox5
        If sender Is Button21 Then list = ListBox6
        If sender Is Button25 Then list = ListBox7
        ' A StreamWriter built from a path alone replaces any earlier file contents. The Using
        ' block closes the file before Notepad is started on it.
        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(positionpath)
            For Each item As Object In list.Items
                sw.WriteLine(item)
            Next
        End Using
        ' The path is wrapped in quotes so that a path containing spaces reaches Notepad as one
        ' argument.
        Process.Start("notepad.exe", """" & positionpath & """")
    End Sub
    Sub comboboxusdjpyget()
        ' Val returns 0 for empty or non-numeric text, so a blank box leaves its field at 0 and
        ' trips the matching zero check in the caller.
        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0
        ' Each box supplies one digit place. For example, boxes holding 1, 2, 3, 4 and 5 give 100
        ' + 20 + 3 + 0.4 + 0.05 = 123.45.
        position = Val(ComboBox1.Text) * 100 + Val(ComboBox2.Text) * 10 + Val(ComboBox3.Text) + Val(ComboBox4.Text) / 10 + Val(ComboBox5.Text) / 100
        currency = Val(ComboBox6.Text)
        ' Int drops any fraction, so 12.7 becomes a width of 12, which the callers treat as
        ' hundredths (0.12).
        nehaba = Int(Val(ComboBox7.Text))
        ' The For loops include both endpoints, so storing one less than the entered count yields
        ' exactly that many rungs. An entry of 5 gives honsuu 4 and 5 rungs.
        honsuu = Int(Val(ComboBox8.Text)) - 1
    End Sub
    Sub comboboxaudjpyget()
        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0
        ' This uses the same place values as comboboxusdjpyget, taken from ComboBox14 (hundreds)
        ' down to ComboBox12 (hundredths).
        position = Val(ComboBox14.Text) * 100 + Val(ComboBox13.Text) * 10 + Val(ComboBox10.Text) + Val(ComboBox11.Text) / 10 + Val(ComboBox12.Text) / 100
        currency = Val(ComboBox9.Text)
        ' Width comes from ComboBox16 and the count from ComboBox15, while ComboBox9 supplies the
        ' amount.
        nehaba = Int(Val(ComboBox16.Text))
        honsuu = Int(Val(ComboBox15.Text)) - 1
    End Sub
    Sub comboboxeurjpyget()
        position = 0
        nehaba = 0
        honsuu = 0
        currency = 0
        ' This uses the same place values, from ComboBox24 (hundreds) down to ComboBox22
        ' (hundredths).
        position = Val(ComboBox24.Text) * 100 + Val(ComboBox23.Text) * 10 + Val(ComboBox20.Text) + Val(ComboBox21.Text) / 10 + Val(ComboBox22.Text) / 100
        currency = Val(ComboBox19.Text)
        ' Width comes from ComboBox18 and the count from ComboBox17, while ComboBox19 supplies the
        ' amount.
        nehaba = Int(Val(ComboBox18.Text))
        honsuu = Int(Val(ComboBox17.Text)) - 1
    End Sub
End Class
