' Recomputes a summary of yen-cross currency positions and writes it into the form's labels. It
' shows the margin total, each pair's weighted average price and unrealised profit, total equity
' and its percentage change, cost-to-margin ratios, projected swap income, and the gain or loss if
' every pair were revalued at six fixed rate sets. Button29's click handler checks three text box
' values and then calls goldenCalculation. That method first calls datakumikomi and then reads
' form-level fields shared with the rest of the class: stage margin amounts counted in units of
' 10,000 yen, per-pair arrays A and B indexed from 1 to each pair's count, current rates, swap
' values, and the thresholds hasanhyouji and kikenhyouji. Later steps reuse earlier results, so
' the per-pair sums must be built before the totals, and the cost sum jpykansan before the ratios
' and the scenarios.
Partial Public Class FXGoldNote
    Inherits Form

    ''' <summary>
    ''' Rebuilds every displayed result from scratch on each call. Each accumulator is reset to 0
    ''' before it is summed, so pressing the button repeatedly does not stack earlier totals.
    ''' </summary>
    Private Sub goldenCalculation()

        ' Runs datakumikomi before any arithmetic. Every field read below is used exactly as it
        ' stands after that call.
        datakumikomi()


        '-------------------------------------------
        '     証拠金計算
        '-------------------------------------------

        TextBox11.Text = stage1money + stage2money + stage3money & " 万円"
        ' The stage inputs are counted in 万 (10,000 yen), so 50 + 30 + 20 becomes 1,000,000 yen
        ' here. This yen figure is the base for the percentage and scenario ratios further down.
        stageallmoney = (stage1money + stage2money + stage3money) * 10000

        '-------------------------------------------
        '      平均値計算（USD/JPY)
        '-------------------------------------------
        usdjpyryou = 0
        usdjpykaine = 0
        goukeituukaryou = 0

        ' Arrays are read from index 1 through usdjpycount. A count of 0 skips the loop, leaves
        ' the sums at 0, and takes the blanking branch below.
        For i As Integer = 1 To usdjpycount

            usdjpyryou = usdjpyB(i) + usdjpyryou
            ' The amount is summed into ryou and price × amount into kaine. kaine / ryou is then
            ' the amount-weighted average price.
            usdjpykaine = usdjpykaine + (usdjpyA(i) * usdjpyB(i))


        Next


        ' For example, 10,000 at 110.00 plus 20,000 at 107.00 gives ryou 30,000 and kaine
        ' 3,240,000, which is an average of 108.00.
        If usdjpyryou <> 0 Then
            Label117.Text = usdjpyryou
            ' Int(x * 100) / 100 truncates to two decimals instead of rounding, so an average of
            ' 108.129 shows as 108.12.
            Label110.Text = Format(Int(usdjpykaine / usdjpyryou * 100) / 100, "###.00")

            ' kaine / ryou * ryou is simply kaine, so this is rate × amount minus cost. At a rate
            ' of 109 in the example above: 3,270,000 − 3,240,000 = 30,000 yen, with Int dropping
            ' any fraction.
            Label155.Text = Int(usdjpyRate * usdjpyryou - (usdjpykaine / usdjpyryou * usdjpyryou))
        Else
            ' Blank labels are read by Val as 0 in the grand total, so a pair with no positions
            ' adds nothing there.
            Label117.Text = ""
            Label110.Text = ""
            Label155.Text = ""

        End If

        '-------------------------------------------
        '      平均値計算（AUD/JPY)
        '-------------------------------------------
        audjpyryou = 0
        audjpykaine = 0

        ' AUD/JPY repeats the USD/JPY steps exactly, writing to Label116, Label109 and Label171.
        For i As Integer = 1 To audjpycount

            audjpyryou = audjpyB(i) + audjpyryou
            audjpykaine = audjpykaine + (audjpyA(i) * audjpyB(i))


        Next


        If audjpyryou <> 0 Then
            Label116.Text = audjpyryou
            Label109.Text = Format(Int(audjpykaine / audjpyryou * 100) / 100, "###.00")

            Label171.Text = Int(audjpyRate * audjpyryou - (audjpykaine / audjpyryou * audjpyryou))
        Else
            Label116.Text = ""
            Label109.Text = ""
            Label171.Text = ""

        End If

        '-------------------------------------------
        '      平均値計算（EUR/JPY)
        '-------------------------------------------
        eurjpyryou = 0
        eurjpykaine = 0

        ' EUR/JPY uses the same steps, with results in Label115, Label108 and Label172.
        For i As Integer = 1 To eurjpycount

            eurjpyryou = eurjpyB(i) + eurjpyryou
            eurjpykaine = eurjpykaine + (eurjpyA(i) * eurjpyB(i))


        Next


        If eurjpyryou <> 0 Then
            Label115.Text = eurjpyryou
            Label108.Text = Format(Int(eurjpykaine / eurjpyryou * 100) / 100, "###.00")

            Label172.Text = Int(eurjpyRate * eurjpyryou - (eurjpykaine / eurjpyryou * eurjpyryou))
        Else
            Label115.Text = ""
            Label108.Text = ""
            Label172.Text = ""

        End If


        '-------------------------------------------
        '      平均値計算（NZD/JPY)
        '-------------------------------------------
        nzdjpyryou = 0
        nzdjpykaine = 0

        ' NZD/JPY uses the same steps, with results in Label114, Label107 and Label173.
        For i As Integer = 1 To nzdjpycount

            nzdjpyryou = nzdjpyB(i) + nzdjpyryou
            nzdjpykaine = nzdjpykaine + (nzdjpyA(i) * nzdjpyB(i))


        Next


        If nzdjpyryou <> 0 Then
            Label114.Text = nzdjpyryou
            Label107.Text = Format(Int(nzdjpykaine / nzdjpyryou * 100) / 100, "###.00")

            Label173.Text = Int(nzdjpyRate * nzdjpyryou - (nzdjpykaine / nzdjpyryou * nzdjpyryou))
        Else
            Label114.Text = ""
            Label107.Text = ""
            Label173.Text = ""

        End If


        '-------------------------------------------
        '      平均値計算（GBP/JPY)
        '-------------------------------------------
        gbpjpyryou = 0
        gbpjpykaine = 0

        ' GBP/JPY uses the same steps, with results in Label113, Label106 and Label174.
        For i As Integer = 1 To gbpjpycount

            gbpjpyryou = gbpjpyB(i) + gbpjpyryou
            gbpjpykaine = gbpjpykaine + (gbpjpyA(i) * gbpjpyB(i))


        Next


        If gbpjpyryou <> 0 Then
            Label113.Text = gbpjpyryou
            Label106.Text = Format(Int(gbpjpykaine / gbpjpyryou * 100) / 100, "###.00")

            Label174.Text = Int(gbpjpyRate * gbpjpyryou - (gbpjpykaine / gbpjpyryou * gbpjpyryou))
        Else
            Label113.Text = ""
            Label106.Text = ""
            Label174.Text = ""

        End If

        '-------------------------------------------
        '      平均値計算（CAD/JPY)
        '-------------------------------------------
        cadjpyryou = 0
        cadjpykaine = 0

        ' CAD/JPY uses the same steps, with results in Label112, Label105 and Label175.
        For i As Integer = 1 To cadjpycount

            cadjpyryou = cadjpyB(i) + cadjpyryou
            cadjpykaine = cadjpykaine + (cadjpyA(i) * cadjpyB(i))


        Next


        If cadjpyryou <> 0 Then
            Label112.Text = cadjpyryou
            Label105.Text = Format(Int(cadjpykaine / cadjpyryou * 100) / 100, "###.00")

            Label175.Text = Int(cadjpyRate * cadjpyryou - (cadjpykaine / cadjpyryou * cadjpyryou))
        Else
            Label112.Text = ""
            Label105.Text = ""
            Label175.Text = ""

        End If

        '-------------------------------------------
        '      平均値計算（ZAR/JPY)
        '-------------------------------------------
        zarjpyryou = 0
        zarjpykaine = 0

        ' ZAR/JPY uses the same steps, with results in Label111, Label104 and Label176.
        For i As Integer = 1 To zarjpycount

            zarjpyryou = zarjpyB(i) + zarjpyryou
            zarjpykaine = zarjpykaine + (zarjpyA(i) * zarjpyB(i))


        Next


        If zarjpyryou <> 0 Then
            Label111.Text = zarjpyryou
            Label104.Text = Format(Int(zarjpykaine / zarjpyryou * 100) / 100, "###.00")

            Label176.Text = Int(zarjpyRate * zarjpyryou - (zarjpykaine / zarjpyryou * zarjpyryou))
        Else
            Label111.Text = ""
            Label104.Text = ""
            Label176.Text = ""

        End If


        '合計金額
        suuti = Val(Label155.Text) + Val(Label171.Text) + Val(Label172.Text) + Val(Label173.Text) + Val(Label174.Text) + Val(Label175.Text) + Val(Label176.Text)
        ' suuti is built by reading the seven profit labels back with Val rather than from the
        ' sums, so it depends on the labels having been written just above.
        Label165.Text = Format(suuti, "###,###,###")

        ' Adds the yen margin to the profit to give equity. For example, 1,000,000 + 30,000 =
        ' 1,030,000.
        suuti = stageallmoney + suuti

        Label163.Text = Format(suuti, "###,###,###")

        'パーセント
        If (stageallmoney > 0) Then
            ' This is the percentage change of equity over margin: 1,030,000 / 1,000,000 × 100 −
            ' 100 = 3.00. The stageallmoney > 0 guard keeps this division from running on an empty
            ' or negative margin.
            suuti = suuti / stageallmoney * 100 - 100
            Label162.Text = Format(suuti, "#####.00")
            suuti = 0
            ' The colour test reads the formatted text, so a change that rounds to .00 is shown in
            ' black even if it was slightly negative.
            If Val(Label162.Text) < 0 Then

                Label162.ForeColor = Color.Red

            Else

                Label162.ForeColor = Color.Black

            End If

        Else
            ' With no positive margin there is no base for a percentage, so the label is cleared.
            Label162.Text = ""
        End If

        '総合計
        goukeituukaryou = usdjpyryou + audjpyryou + eurjpyryou + nzdjpyryou + gbpjpyryou + cadjpyryou + zarjpyryou

        ' Shows the raw sum of amounts across all seven pairs, regardless of which currency each
        ' belongs to.
        Label120.Text = goukeituukaryou


        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '  円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansan = 0

        If usdjpyryou <> 0 Then
            ' Each term equals that pair's kaine, so jpykansan is the total yen cost of all
            ' positions. The guard keeps a pair with zero amount from dividing by zero.
            jpykansan = jpykansan + usdjpyryou * (usdjpykaine / usdjpyryou)
        End If

        If audjpyryou <> 0 Then
            jpykansan = jpykansan + audjpyryou * (audjpykaine / audjpyryou)
        End If

        If eurjpyryou <> 0 Then
            jpykansan = jpykansan + eurjpyryou * (eurjpykaine / eurjpyryou)
        End If

        If nzdjpyryou <> 0 Then
            jpykansan = jpykansan + nzdjpyryou * (nzdjpykaine / nzdjpyryou)
        End If

        If gbpjpyryou <> 0 Then
            jpykansan = jpykansan + gbpjpyryou * (gbpjpykaine / gbpjpyryou)
        End If
        If cadjpyryou <> 0 Then
            jpykansan = jpykansan + cadjpyryou * (cadjpykaine / cadjpyryou)
        End If
        If zarjpyryou <> 0 Then
            jpykansan = jpykansan + zarjpyryou * (zarjpykaine / zarjpyryou)
        End If

        If stage1money + stage2money + stage3money <> 0 Then
            ' Cost divided by the margin committed up to each stage gives leverage: 10,000,000 yen
            ' of positions on 100 万円 shows 10.00. A ratio whose stages hold no margin is left blank.
            If stage1money <> 0 Then Label82.Text = Format(jpykansan / (stage1money * 10000), "####0.00") Else Label82.Text = ""
            If stage1money + stage2money <> 0 Then Label81.Text = Format(jpykansan / ((stage1money + stage2money) * 10000), "####0.00") Else Label81.Text = ""
            Label83.Text = Format(jpykansan / ((stage1money + stage2money + stage3money) * 10000), "####0.00")
        End If

        If stage1money + stage2money + stage3money <> 0 Then
            ' These are the same three leverage ratios as above, repeated to three decimal places
            ' for a second set of labels.
            If stage1money <> 0 Then Label148.Text = Format(jpykansan / (stage1money * 10000), "####0.000") Else Label148.Text = ""
            If stage1money + stage2money <> 0 Then Label149.Text = Format(jpykansan / ((stage1money + stage2money) * 10000), "####0.000") Else Label149.Text = ""
            Label150.Text = Format(jpykansan / ((stage1money + stage2money + stage3money) * 10000), "####0.000")
        End If

        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   スワップ・ポイント計算
        '         約定額×スワップ×約定日数÷１００００
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        swapall = 0
        ' Each pair contributes swap × yakutei / 10000. For example, a swap of 50 on 100,000 gives
        ' 50 × 10 = 500.
        swapall = ((usdjpyswap * (usdjpyyakutei / 10000)) + (audjpyswap * (audjpyyakutei / 10000)) + (eurjpyswap * (eurjpyyakutei / 10000)))
        swapall = swapall + ((nzdjpyswap * (nzdjpyyakutei / 10000)) + (gbpjpyswap * (gbpjpyyakutei / 10000)))
        swapall = swapall + ((cadjpyswap * (cadjpyyakutei / 10000)) + (zarjpyswap * (zarjpyyakutei / 10000)))

        ' The single-period total is shown as is, then scaled by 30 and by 365 in the next two
        ' labels.
        Label75.Text = Format(swapall, "#,####,###")
        Label76.Text = Format(swapall * 30, "#,####,###")
        Label77.Text = Format(swapall * 365, "#,####,###")


        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '         １００オーバーナイトした場合
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansanYASUNE = 0
        ' Each of the six scenario blocks revalues every held pair at its own fixed table of rates
        ' and compares the result with jpykansan. The first term assigns rather than adds, which
        ' works only because jpykansanYASUNE was reset just above.
        hasan = 0

        If usdjpyryou <> 0 Then
            jpykansanYASUNE = usdjpyryou * 79.75
        End If

        If audjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + audjpyryou * 55.05
        End If

        If eurjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + eurjpyryou * 88.94
        End If

        If nzdjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + nzdjpyryou * 41.97
        End If

        If gbpjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + gbpjpyryou * 118.78
        End If
        If cadjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + cadjpyryou * 58.24
        End If
        If zarjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + zarjpyryou * 7.71
        End If


        ' This is the yen gain or loss if every position were marked at the scenario rates instead
        ' of the average cost.
        hasan = jpykansanYASUNE - jpykansan

        ' Converts to 万. Int floors toward minus infinity, so −1,234,567 becomes −124, not −123.
        hasan = Int(hasan / 10000)

        Label142.Text = Format(hasan, " ###,###  万円")

        ' The same difference is taken as a percentage of the yen margin, before the 万 rounding,
        ' so the colour follows the unrounded value.
        Dim hasanritu1 As Double = ((jpykansanYASUNE - jpykansan) / stageallmoney * 100)

        ' The hasanhyouji test runs first and so wins over kikenhyouji. For example, with 50 and
        ' 30, a ratio of −60 turns red, −40 gold and −10 pale turquoise.
        If hasanritu1 <= -1 * hasanhyouji Then
            Label135.BackColor = Color.Red
        ElseIf hasanritu1 <= -1 * kikenhyouji Then
            Label135.BackColor = Color.Gold
        ElseIf hasanritu1 > -1 * kikenhyouji Then
            Label135.BackColor = Color.PaleTurquoise
        End If

        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '         ２００オーバーナイトした場合
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansanYASUNE = 0
        hasan = 0

        If usdjpyryou <> 0 Then
            ' This is the second rate table. The steps match the first block, with results in
            ' Label143 and Label126.
            jpykansanYASUNE = usdjpyryou * 107.82
        End If

        If audjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + audjpyryou * 55.52
        End If

        If eurjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + eurjpyryou * 91.34
        End If

        If nzdjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + nzdjpyryou * 41.97
        End If

        If gbpjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + gbpjpyryou * 154.94
        End If
        If cadjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + cadjpyryou * 71.12
        End If
        If zarjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + zarjpyryou * 14.32
        End If

        hasan = jpykansanYASUNE - jpykansan
        hasan = Int(hasan / 10000)

        Label143.Text = Format(hasan, " ###,###  万円")

        Dim hasanritu2 As Double = ((jpykansanYASUNE - jpykansan) / stageallmoney * 100)

        If hasanritu2 <= -1 * hasanhyouji Then
            Label126.BackColor = Color.Red
        ElseIf hasanritu2 <= -1 * kikenhyouji Then
            Label126.BackColor = Color.Gold
        ElseIf hasanritu2 > -1 * kikenhyouji Then
            Label126.BackColor = Color.PaleTurquoise
        End If
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '         ３００オーバーナイトした場合
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansanYASUNE = 0
        hasan = 0

        If usdjpyryou <> 0 Then
            ' This is the third rate table, with results in Label144 and Label127.
            jpykansanYASUNE = usdjpyryou * 107.6
        End If

        If audjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + audjpyryou * 55.83
        End If

        If eurjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + eurjpyryou * 88.94
        End If

        If nzdjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + nzdjpyryou * 43.24
        End If

        If gbpjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + gbpjpyryou * 154.32
        End If
        If cadjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + cadjpyryou * 71.34
        End If
        If zarjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + zarjpyryou * 14.12
        End If

        hasan = jpykansanYASUNE - jpykansan
        hasan = Int(hasan / 10000)

        Label144.Text = Format(hasan, " ###,###  万円")

        Dim hasanritu3 As Double = ((jpykansanYASUNE - jpykansan) / stageallmoney * 100)

        If hasanritu3 <= -1 * hasanhyouji Then
            Label127.BackColor = Color.Red
        ElseIf hasanritu3 <= -1 * kikenhyouji Then
            Label127.BackColor = Color.Gold
        ElseIf hasanritu3 > -1 * kikenhyouji Then
            Label127.BackColor = Color.PaleTurquoise
        End If
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '         ４００オーバーナイトした場合
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansanYASUNE = 0
        hasan = 0

        If usdjpyryou <> 0 Then
            ' This is the fourth rate table, with results in Label145 and Label128.
            jpykansanYASUNE = usdjpyryou * 90.92
        End If

        If audjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + audjpyryou * 55.05
        End If

        If eurjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + eurjpyryou * 113.79
        End If

        If nzdjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + nzdjpyryou * 50.09
        End If

        If gbpjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + gbpjpyryou * 139.06
        End If
        If cadjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + cadjpyryou * 71
        End If
        If zarjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + zarjpyryou * 7.71
        End If

        hasan = jpykansanYASUNE - jpykansan
        hasan = Int(hasan / 10000)

        Label145.Text = Format(hasan, " ###,###  万円")

        Dim hasanritu4 As Double = ((jpykansanYASUNE - jpykansan) / stageallmoney * 100)

        If hasanritu4 <= -1 * hasanhyouji Then
            Label128.BackColor = Color.Red

        ElseIf hasanritu4 <= -1 * kikenhyouji Then
            Label128.BackColor = Color.Gold
        ElseIf hasanritu4 > -1 * kikenhyouji Then
            Label128.BackColor = Color.PaleTurquoise
        End If

        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '         ５００オーバーナイトした場合
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansanYASUNE = 0
        hasan = 0

        If usdjpyryou <> 0 Then

            ' This is the fifth rate table, with results in Label146 and Label129.
            jpykansanYASUNE = usdjpyryou * 79.75
        End If

        If audjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + audjpyryou * 59.88
        End If

        If eurjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + eurjpyryou * 109.79
        End If

        If nzdjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + nzdjpyryou * 54.18
        End If

        If gbpjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + gbpjpyryou * 129.37
        End If
        If cadjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + cadjpyryou * 58.24
        End If
        If zarjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + zarjpyryou * 22.51
        End If

        hasan = jpykansanYASUNE - jpykansan
        hasan = Int(hasan / 10000)

        Label146.Text = Format(hasan, " ###,###  万円")

        Dim hasanritu5 As Double = ((jpykansanYASUNE - jpykansan) / stageallmoney * 100)

        If hasanritu5 <= -1 * hasanhyouji Then
            Label129.BackColor = Color.Red
        ElseIf hasanritu5 <= -1 * kikenhyouji Then
            Label129.BackColor = Color.Gold
        ElseIf hasanritu5 > -1 * kikenhyouji Then
            Label129.BackColor = Color.PaleTurquoise
        End If
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        '   円他通貨に対する円換算額
        '     計算数量×円平均単価＝円換算額
        '         ６００オーバーナイトした場合
        '・・・・・・・・・・・・・・・・・・・・・・・・・・・
        jpykansanYASUNE = 0
        hasan = 0

        If usdjpyryou <> 0 Then
            ' This is the sixth rate table, with results in Label189 and Label191.
            jpykansanYASUNE = usdjpyryou * 87.97
        End If

        If audjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + audjpyryou * 56.48
        End If

        If eurjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + eurjpyryou * 112.47
        End If

        If nzdjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + nzdjpyryou * 46.71
        End If

        If gbpjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + gbpjpyryou * 118.78
        End If

        If cadjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + cadjpyryou * 70.66
        End If

        If zarjpyryou <> 0 Then
            jpykansanYASUNE = jpykansanYASUNE + zarjpyryou * 8.67

        End If


        hasan = jpykansanYASUNE - jpykansan
        hasan = Int(hasan / 10000)

        Label189.Text = Format(hasan, " ###,###  万円")

        Dim hasanritu6 As Double = ((jpykansanYASUNE - jpykansan) / stageallmoney * 100)

        If hasanritu6 <= -1 * hasanhyouji Then
            Label191.BackColor = Color.Red
        ElseIf hasanritu6 <= -1 * kikenhyouji Then
            Label191.BackColor = Color.Gold
        ElseIf hasanritu6 > -1 * kikenhyouji Then
            Label191.BackColor = Color.PaleTurquoise
        End If


    End Sub

    ''' <summary>
    ''' Recalculates the whole summary on demand.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' The inputs are in 万, so a sum over 10000 means more than 100 million yen. The message
        ' only warns, and the calculation below still runs.
        If Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text) > 10000 Then
            MessageBox.Show("入力単位は万単位です。間違いはありませんでしょうか", "合計金額が１億円を超えています")
        End If
        ' Runs whether or not the warning was shown, so the labels always reflect the current
        ' field values.
        Call goldenCalculation()
    End Sub
End Class
