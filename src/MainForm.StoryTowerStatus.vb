' Runs the story text, the tower climb mode and the stat-editing controls for the L-prefixed and
' R-prefixed fighters. StorySentence advances StoryNumber by one on each call and writes that
' scene, so callers choose a scene by setting the number first. Clearing the game changes
' ClearFlag, which unlocks abilities and may write an afterword file. TowerClimb moves up one
' floor per call, builds a random opponent with AutoNaming, AutoAllocate and AutoFace, and records
' the best floor. Every stat button changes an LDefault* or RDefault* value and then calls
' StatusUpDate, which copies those defaults into the live values and redraws. The point budget
' counts HP at half weight against a cap of 300.
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' StoryNumber is raised before the Select runs, so a caller sets it one below the scene it
    ''' wants. For example, StoryNumber = 100 shows scene 101 on the next call. Numbers with no
    ''' case, such as 7 to 10, write no text but still reach ImageWrite.
    ''' </summary>
    Private Sub StorySentence()
        'ストーリーでストーリーラベルに書き込まれる文章を管理するサブルーチン
        StoryNumber += 1
        ' SoftReset runs before the skip button setup and before any SentenceWrite, so each
        ' scene's lines are written after it.
        SoftReset()
        ' The skip button is turned on only when SkipFlag is not 1. Case 6 sets SkipFlag back to
        ' 0, so every call after it turns the button on again.
        If SkipFlag <> 1 Then
            MainButton.Enabled = True
            MainButton.Text = "スキップ"
        End If
        ' The number ranges are chained: 101 to 108 are the opening and 109 closes it; 1 to 6 are
        ' the post-clear walk; 11 to 18 are the complete-clear ending, where 18 loops back.
        Select Case StoryNumber
            Case 101
                'オープニングストーリー
                SentenceWrite("あるところに、平和な世界がありました。")
            Case 102
                SentenceWrite("しかし、突如として《悪》が現れました。")
                SentenceWrite("それは本当に唐突に、何の脈拍も伏線もなく現れました。")
                SentenceWrite("何のために現れたのかも分からない存在です。")
            Case 103
                SentenceWrite("その《悪》は魔王と呼ばれました。")
                SentenceWrite("魔王は人類と敵対し、配下を従え、次々と国を支配しました。")
                SentenceWrite("何人もの勇者が魔王に挑みましたが、決して成功しません。")
            Case 104
                SentenceWrite("さて、あなたは旅人です。")
                SentenceWrite("自由を愛する旅人です。")
            Case 105
                SentenceWrite("あなたは自由に飢えていました。")
                SentenceWrite("どれほど自由であるように振る舞っても、")
                SentenceWrite("心が満たされることはありませんでした。")
            Case 106
                SentenceWrite("あなたに正義感はありません。")
                SentenceWrite("しかし、自由を愛する心だけは人一倍にあります。")
                SentenceWrite("あなたはただただ自由な旅を求めました。")
                SentenceWrite("その旅を続けるのに邪魔な存在がいます――。")
            Case 107
                SentenceWrite("魔王です。")
            Case 108
                SentenceWrite("あなたは自由な旅を続けるために、")
                SentenceWrite("それを邪魔するものを排除しなくてはなりません。")
                SentenceWrite("あなたは何者にも邪魔されない純粋な自由を求め、")
                SentenceWrite("ゆっくりと歩き出しました。")
            ' The unlock messages and HiddenAbilityRelease run only while ClearFlag is 0. Once the
            ' flag is 1 or 2, replaying this scene shows only the clear banner.
            Case 1
                SentenceWrite("*ゲームクリア*")
                If ClearFlag = 0 Then
                    ClearFlag = 1
                    SentenceWrite("すべての能力が開放されました。")
                    SentenceWrite("塔モードが開放されました。")
                    SentenceWrite("ルールが更新されました。")
                    ToravelRecordLabel.Text = "旅の記録：　　　クリア"
                    HiddenAbilityRelease()
                End If
            Case 2
                SentenceWrite("再び歩きはじめた。")
            Case 3
                SentenceWrite("不思議な違和感を覚える。")
            Case 4
                SentenceWrite("何かがおかしい。")
            Case 5
                SentenceWrite("それでも奥へ奥へと旅を続ける。")
            Case 6
                SentenceWrite("ついに、世界の果てにたどり着いた。")
                ' This clears SkipFlag so the skip button is turned on at the next scene.
                SkipFlag = 0
            Case 11
                ' LName is joined into the sentence, so renaming the player changes the ending
                ' text.
                SentenceWrite(LName & "は世界そのものを壊した。")
                If ClearFlag = 2 Then
                End If
            Case 12
                SentenceWrite(LName & "はすべてを理解した。")
                SentenceWrite("思えば簡単なことであった。")

            Case 13
                SentenceWrite("なぜ、自分は旅をするのか")
                SentenceWrite("なぜ、魔王は悪であったのか。")
                SentenceWrite("なぜ、太陽は大地を照らし、風は吹き、雨は降るのか。")
                SentenceWrite("本当に我々は自由なのか――。")
            Case 14
                SentenceWrite("いいや、自由じゃなかった。")
                SentenceWrite("どれほど自由を愛しても、自由を感じられなかった理由。")
                SentenceWrite("それは、世界が我々を支配していたからだ。")
            Case 15
                SentenceWrite("自分が旅をするのも、魔王が悪になるのも、")
                SentenceWrite("繰り返し負けても数値を修整して何度も世界へ挑み直すのも、")
                SentenceWrite("すべては世界が我々にそうさせたのである。")
                SentenceWrite("だが、その世界はもう壊れた。")
            Case 16
                SentenceWrite("もう、自由だ。")
            Case 17
                SentenceWrite("*ゲーム完全クリア*")
                ' The test is "< 2", so this branch runs from ClearFlag 0 or 1. A complete clear
                ' is recorded even without the first clear, and it is recorded only once.
                If ClearFlag < 2 Then
                    ClearFlag = 2
                    ToravelRecordLabel.Text = "旅の記録：　完全クリア"
                    ' Dir returns an empty string when no file of that name exists in the current
                    ' directory. The afterword is therefore written only if it is missing, and an
                    ' existing copy is never replaced.
                    If Dir("あとがき.txt") = "" Then
                        AtogakiCreate()
                        SentenceWrite("あとがき.txtが生成されました。")
                    End If
                End If
                ' This runs on every visit to case 17, including each return from the loop in case
                ' 18, so the button caption is restored every time.
                SubButton.Text = "旅の終わり"
            Case 18
                SentenceWrite(LName & "は遠くの空を眺めた。")
                ' Setting 17 here means the next call raises it back to 18, so this line repeats
                ' for as long as the player keeps pressing.
                StoryNumber = 17
            Case 109

                ' This resets the counter to 0 after the opening, so the next call lands on case 1
                ' only if a caller does not set StoryNumber first. ButtonSwitch("StoryReset") then
                ' rearranges the buttons.
                StoryNumber = 0
                ButtonSwitch("StoryReset")
        End Select
        ' ImageWrite runs for every StoryNumber, including numbers with no matching case.
        ImageWrite()
    End Sub

    ''' <summary>
    ''' Writes fixed afterword text to あとがき.txt in the current directory using Shift_JIS. Append is
    ''' False, so the file is truncated if it exists. The lines are separated by vbCr alone, and
    ''' only the final WriteLine adds the platform newline.
    ''' </summary>
    Private Sub AtogakiCreate()
        Dim ShiftJISencoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim Writer As New System.IO.StreamWriter("あとがき.txt", False, ShiftJISencoding)
        Writer.WriteLine("完全クリアおめでとうございます！" & vbCr &
            "風変わりな文章や絵ですが、よくぞクリアしてくれました。" & vbCr &
            "なかなかの難度だったと思いますが、クリアしてもらえて嬉しいです。" & vbCr &
            vbCr &
            "今作は初めて製作したフリーゲームでしたので" & vbCr &
            "ゲームバランスの調整やバグ確認等に至らない点があったかもしれませんが、" & vbCr &
            "少しでも楽しんでいただけたなら幸いです。" & vbCr &
            vbCr &
            "旅モードはこれで完全クリアとなりますが、" & vbCr &
            "《世界》を倒すことは、複数の能力で可能となってます。" & vbCr &
            "ぜひ、他の能力でも《世界》へ挑戦してみてください。" & vbCr &
            "また、塔モードでは最高記録更新を目指して挑んでもらえると嬉しいです。" & vbCr &
            vbCr &
            "読んでくれてありがとう！" & vbCr &
            "そして、プレイしてくれてありがとう！" & vbCr &
            vbCr &
            vbCr &
            "sellarex")
        ' Close flushes the StreamWriter buffer to disk. Without it, the text may never reach the
        ' file.
        Writer.Close()
    End Sub

    ''' <summary>
    ''' Each call advances the tower by one floor. The setup block runs only on the first climb
    ''' (TowerFloor 0) and is skipped when OneThousantDaysFlag equals 1000. It saves the R fighter's
    ''' default stats and name into the BackUpR* fields before they are replaced by generated
    ''' opponents.
    ''' </summary>
    Private Sub TowerClimb()
        ' --- タワークライムモード
        If TowerFloor = 0 And OneThousantDaysFlag <> 1000 Then
            ButtonSwitch("TowerStart")
            TowerMode = 1
            EnemyPicture.Visible = True
            BackUpRHp = RDefaultHp
            BackUpRAt = RDefaultAt
            BackUpRSp = RDefaultSp
            BackUpRAb = RDefaultAb
            BackUpRName = RName
        End If
        ' Once the floor counter reaches 99, no new opponent is made and the record is fixed at
        ' 99. This branch does not change TowerFloor, so later calls repeat this message.
        If TowerFloor >= 99 Then
            SoftReset()
            SentenceWrite(LName & "は最上階にたどり着いた。")
            SentenceWrite("もうどこにも対戦相手はいない。")
            HighScore = 99
            TowerRecordLabel.Text = "最上99階"
            ImageWrite()
        Else
            ' MiddleReset runs before the floor increment. Fase and OneThousantDaysFlag are
            ' cleared on every climb, so the 1000 value only matters for the first-entry test
            ' above.
            MiddleReset()
            Fase = 0
            OneThousantDaysFlag = 0
            Dim NewTowerEnemy As String = ""
            TowerFloor += 1
            ' NewTowerEnemy starts empty and is read back after AutoNaming as the opponent's name.
            AutoNaming(NewTowerEnemy)
            RName = NewTowerEnemy
            AutoAllocate(5)
            ' AutoFace may overwrite RName with a fixed portrait name. RNameLabel takes
            ' NewTowerEnemy, while the floor sentence reads RName, so the two can differ.
            AutoFace()
            RNameLabel.Text = NewTowerEnemy
            MainButton.Enabled = True
            TurnSkipButton.Enabled = True
            SoftReset()
            SentenceWrite("現在は" & TowerFloor & "階。")
            SentenceWrite("対戦相手は" & RName & "だ！")
            ImageWrite()
            ' GameMode is set to 1 only after the floor text is written and the image is drawn.
            GameMode = 1
            ' The record counts floors already cleared, which is one below the floor just entered.
            ' For example, entering floor 5 gives 4, and that is stored only if it beats the old
            ' HighScore.
            If HighScore < TowerFloor - 1 Then
                HighScore = TowerFloor - 1
                TowerRecordLabel.Text = (TowerFloor - 1) & "階"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Random.Next(11, 32) returns 11 to 31. Values 11 to 30 (20 of the 21 outcomes) pick a generic
    ''' portrait, Data/P11.bmp to P30.bmp. Only 31 leads to a second draw of 1 to 10, which picks a
    ''' named portrait and sets RName.
    ''' </summary>
    Private Sub AutoFace()
        Dim Random As New Random
        Dim RNumber As Int64
        RNumber = Random.Next(11, 32)
        If RNumber <= 30 Then
            EnemyPicture.ImageLocation = "Data/P" & RNumber & ".bmp"
        Else
            ' Portraits 1 to 9 use a zero-padded file name, while 10 does not. For example, 3
            ' becomes Data/P03.bmp and 10 becomes Data/P10.bmp.
            RNumber = Random.Next(1, 11)
            If RNumber = 10 Then
                EnemyPicture.ImageLocation = "Data/P10.bmp"
            Else
                EnemyPicture.ImageLocation = "Data/P0" & RNumber & ".bmp"
            End If
            Select Case RNumber
                Case 1
                    RName = "桃太郎"
                Case 2
                    RName = "茜"
                Case 3
                    RName = "ジャック"
                Case 4
                    RName = "翡翠"
                Case 5
                    RName = "ミファ"
                Case 6
                    RName = "青柳"
                Case 7
                    RName = "闘仙"
                Case 8
                    RName = "クラス"
                Case 9
                    RName = "ハサン"
                Case 10
                    RName = "ルカイヤ"
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Copies each default into both the Real and Max value for all four stats on both sides. This
    ''' discards any current in-battle values. It then recomputes the derived values, the point
    ''' labels and the picture, in that order.
    ''' </summary>
    Private Sub StatusUpDate()
        '値を格納しているコントロールの再定義　実測値等の書き換え
        LRealHp = LDefaultHp
        LMaxHp = LDefaultHp
        LRealAt = LDefaultAt
        LMaxAt = LDefaultAt
        LRealSp = LDefaultSp
        LMaxSp = LDefaultSp
        LRealAb = LDefaultAb
        LMaxAb = LDefaultAb
        RRealHp = RDefaultHp
        RMaxHp = RDefaultHp
        RRealAt = RDefaultAt
        RMaxAt = RDefaultAt
        RRealSp = RDefaultSp
        RMaxSp = RDefaultSp
        RRealAb = RDefaultAb
        RMaxAb = RDefaultAb
        ParameterCalculation()
        BasicPointWrite()
        ImageWrite()
    End Sub

    ''' <summary>
    ''' Points are HP/2 + At + Sp, checked against a budget of 300. Because &amp; binds more loosely
    ''' than + in VB, the sum is computed before it is joined to the text. For example, HP 200, At
    ''' 100, Sp 80 gives 100 + 100 + 80 = 280, so the label shows 残量：20. Any total over 300 shows
    ''' "-" instead of a negative number.
    ''' </summary>
    Private Sub BasicPointWrite()
        LBPsumLabel.Text = "合計：" & LDefaultHp / 2 + LDefaultAt + LDefaultSp
        ' "/" is floating-point division in VB, so an odd HP gives a total ending in .5.
        If LDefaultHp / 2 + LDefaultAt + LDefaultSp > 300 Then
            LBPleastLabel.Text = "残量：-"
        Else
            LBPleastLabel.Text = "残量：" & 300 - (LDefaultHp / 2 + LDefaultAt + LDefaultSp)
        End If
        RBPsumLabel.Text = "合計：" & RDefaultHp / 2 + RDefaultAt + RDefaultSp
        If RDefaultHp / 2 + RDefaultAt + RDefaultSp > 300 Then
            RBPleastLabel.Text = "残量：-"
        Else
            RBPleastLabel.Text = "残量：" & 300 - (RDefaultHp / 2 + RDefaultAt + RDefaultSp)
        End If
    End Sub
    ''' <summary>
    ''' The gap to 300 is doubled because HP counts half. For example, HP 200, At 100, Sp 80 gives a
    ''' total of 280, so HP becomes 200 + 40 = 240 and the total becomes 300. With At 150 and Sp
    ''' 100, HP 200 gives 350, so HP becomes 100.
    ''' </summary>
    Private Sub LHPcenter_Click(sender As Object, e As EventArgs) Handles LHPcenter.Click
        'Hpの合計を300ぴったりに調節する
        If LDefaultHp / 2 + LDefaultAt + LDefaultSp <> 300 Then
            LDefaultHp += (300 - (LDefaultHp / 2 + LDefaultAt + LDefaultSp)) * 2
            ' If At + Sp alone exceed 300, the needed HP is negative. It is clamped to 0, and the
            ' total then stays above 300.
            If LDefaultHp < 0 Then LDefaultHp = 0
        Else
            ' When the total is already exactly 300, the button sets HP to 0 instead, freeing its
            ' points.
            LDefaultHp = 0
        End If
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' Same fill-to-300 rule as the HP button, but At counts one-for-one, so the gap is not
    ''' doubled. For example, a total of 280 raises At by 20. Pressing again at exactly 300 sets At
    ''' to 0.
    ''' </summary>
    Private Sub LATcenter_Click(sender As Object, e As EventArgs) Handles LATcenter.Click
        If LDefaultHp / 2 + LDefaultAt + LDefaultSp <> 300 Then
            LDefaultAt += 300 - (LDefaultHp / 2 + LDefaultAt + LDefaultSp)
            If LDefaultAt < 0 Then LDefaultAt = 0
        Else
            LDefaultAt = 0
        End If
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' Fills or trims Sp so the L total is exactly 300, clamped at 0. When the total is already
    ''' 300, Sp is set to 0.
    ''' </summary>
    Private Sub LSPcenter_Click(sender As Object, e As EventArgs) Handles LSPcenter.Click
        If LDefaultHp / 2 + LDefaultAt + LDefaultSp <> 300 Then
            LDefaultSp += 300 - (LDefaultHp / 2 + LDefaultAt + LDefaultSp)
            If LDefaultSp < 0 Then LDefaultSp = 0
        Else
            LDefaultSp = 0
        End If
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' This is the R-side copy of the HP fill, reading only RDefault* values. For example,
    ''' RDefaultHp 100, At 100, Sp 100 gives a total of 250, so HP rises by 100 to 200.
    ''' </summary>
    Private Sub RHPcenter_Click(sender As Object, e As EventArgs) Handles RHPcenter.Click
        'Hpの合計を300ぴったりに調節する
        If RDefaultHp / 2 + RDefaultAt + RDefaultSp <> 300 Then
            RDefaultHp += (300 - (RDefaultHp / 2 + RDefaultAt + RDefaultSp)) * 2
            If RDefaultHp < 0 Then RDefaultHp = 0
        Else
            RDefaultHp = 0
        End If
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' Fills or trims the R fighter's At to reach exactly 300, with the same clamp and the same
    ''' reset to 0 when already at 300.
    ''' </summary>
    Private Sub RATcenter_Click(sender As Object, e As EventArgs) Handles RATcenter.Click
        If RDefaultHp / 2 + RDefaultAt + RDefaultSp <> 300 Then
            RDefaultAt += 300 - (RDefaultHp / 2 + RDefaultAt + RDefaultSp)
            If RDefaultAt < 0 Then RDefaultAt = 0
        Else
            RDefaultAt = 0
        End If
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' Fills or trims the R fighter's Sp to reach exactly 300, with the same clamp and the same
    ''' reset to 0 when already at 300.
    ''' </summary>
    Private Sub RSPcenter_Click(sender As Object, e As EventArgs) Handles RSPcenter.Click
        If RDefaultHp / 2 + RDefaultAt + RDefaultSp <> 300 Then
            RDefaultSp += 300 - (RDefaultHp / 2 + RDefaultAt + RDefaultSp)
            If RDefaultSp < 0 Then RDefaultSp = 0
        Else
            RDefaultSp = 0
        End If
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' HP steps are twice the point step, because HP/2 is what counts. This +2 HP adds exactly one
    ''' budget point.
    ''' </summary>
    Private Sub LHPplus1_Click(sender As Object, e As EventArgs) Handles LHPplus1.Click
        LDefaultHp += 2
        StatusUpDate()
    End Sub
    Private Sub LHPplus10_Click(sender As Object, e As EventArgs) Handles LHPplus10.Click
        LDefaultHp += 20
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' The +100 HP button adds 50 points, matching the 50-point steps of the At and Sp "100"
    ''' buttons.
    ''' </summary>
    Private Sub LHPplus100_Click(sender As Object, e As EventArgs) Handles LHPplus100.Click
        LDefaultHp += 100
        StatusUpDate()
    End Sub
    Private Sub LATplus1_Click(sender As Object, e As EventArgs) Handles LATplus1.Click
        LDefaultAt += 1
        StatusUpDate()
    End Sub
    Private Sub LATplus10_Click(sender As Object, e As EventArgs) Handles LATplus10.Click
        LDefaultAt += 10
        StatusUpDate()
    End Sub
    Private Sub LATplus100_Click(sender As Object, e As EventArgs) Handles LATplus100.Click
        ' The "100" At button adds 50, not 100.
        LDefaultAt += 50
        StatusUpDate()
    End Sub
    Private Sub LSPplus1_Click(sender As Object, e As EventArgs) Handles LSPplus1.Click
        LDefaultSp += 1
        StatusUpDate()
    End Sub
    Private Sub LSPplus10_Click(sender As Object, e As EventArgs) Handles LSPplus10.Click
        LDefaultSp += 10
        StatusUpDate()
    End Sub
    Private Sub LSPplus100_Click(sender As Object, e As EventArgs) Handles LSPplus100.Click
        LDefaultSp += 50
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' None of the minus buttons has a floor, so a default can go below zero. The next StatusUpDate
    ''' copies it into the Real and Max values as it is.
    ''' </summary>
    Private Sub LHPminus1_Click(sender As Object, e As EventArgs) Handles LHPminus1.Click
        LDefaultHp -= 2
        StatusUpDate()
    End Sub
    Private Sub LHPminus10_Click(sender As Object, e As EventArgs) Handles LHPminus10.Click
        LDefaultHp -= 20
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' This subtracts 100 HP, which is 50 budget points.
    ''' </summary>
    Private Sub LHPminus100_Click(sender As Object, e As EventArgs) Handles LHPminus100.Click
        LDefaultHp -= 100
        StatusUpDate()
    End Sub
    Private Sub LATminus1_Click(sender As Object, e As EventArgs) Handles LATminus1.Click
        LDefaultAt -= 1
        StatusUpDate()
    End Sub
    Private Sub LATminus10_Click(sender As Object, e As EventArgs) Handles LATminus10.Click
        LDefaultAt -= 10
        StatusUpDate()
    End Sub
    Private Sub LATminus100_Click(sender As Object, e As EventArgs) Handles LATminus100.Click
        ' The "100" At minus button subtracts 50.
        LDefaultAt -= 50
        StatusUpDate()
    End Sub
    Private Sub LSPminus1_Click(sender As Object, e As EventArgs) Handles LSPminus1.Click
        LDefaultSp -= 1
        StatusUpDate()
    End Sub
    Private Sub LSPminus10_Click(sender As Object, e As EventArgs) Handles LSPminus10.Click
        LDefaultSp -= 10
        StatusUpDate()
    End Sub
    Private Sub LSPminus100_Click(sender As Object, e As EventArgs) Handles LSPminus100.Click
        ' The "100" Sp minus button subtracts 50.
        LDefaultSp -= 50
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' The R-side step buttons mirror the L side: HP moves by 2, 20 or 100, and At and Sp move by
    ''' 1, 10 or 50.
    ''' </summary>
    Private Sub RHPplus1_Click(sender As Object, e As EventArgs) Handles RHPplus1.Click
        RDefaultHp += 2
        StatusUpDate()
    End Sub
    Private Sub RHPplus10_Click(sender As Object, e As EventArgs) Handles RHPplus10.Click
        RDefaultHp += 20
        StatusUpDate()
    End Sub
    Private Sub RHPplus100_Click(sender As Object, e As EventArgs) Handles RHPplus100.Click
        RDefaultHp += 100
        StatusUpDate()
    End Sub
    Private Sub RATplus1_Click(sender As Object, e As EventArgs) Handles RATplus1.Click
        RDefaultAt += 1
        StatusUpDate()
    End Sub
    Private Sub RATplus10_Click(sender As Object, e As EventArgs) Handles RATplus10.Click
        RDefaultAt += 10
        StatusUpDate()
    End Sub
    Private Sub RATplus100_Click(sender As Object, e As EventArgs) Handles RATplus100.Click
        RDefaultAt += 50
        StatusUpDate()
    End Sub
    Private Sub RSPplus1_Click(sender As Object, e As EventArgs) Handles RSPplus1.Click
        RDefaultSp += 1
        StatusUpDate()
    End Sub
    Private Sub RSPplus10_Click(sender As Object, e As EventArgs) Handles RSPplus10.Click
        RDefaultSp += 10
        StatusUpDate()
    End Sub
    Private Sub RSPplus100_Click(sender As Object, e As EventArgs) Handles RSPplus100.Click
        RDefaultSp += 50
        StatusUpDate()
    End Sub
    Private Sub RHPminus1_Click(sender As Object, e As EventArgs) Handles RHPminus1.Click
        RDefaultHp -= 2
        StatusUpDate()
    End Sub
    Private Sub RHPminus10_Click(sender As Object, e As EventArgs) Handles RHPminus10.Click
        RDefaultHp -= 20
        StatusUpDate()
    End Sub
    Private Sub RHPminus100_Click(sender As Object, e As EventArgs) Handles RHPminus100.Click
        RDefaultHp -= 100
        StatusUpDate()
    End Sub
    Private Sub RATminus1_Click(sender As Object, e As EventArgs) Handles RATminus1.Click
        RDefaultAt -= 1
        StatusUpDate()
    End Sub
    Private Sub RATminus10_Click(sender As Object, e As EventArgs) Handles RATminus10.Click
        RDefaultAt -= 10
        StatusUpDate()
    End Sub
    Private Sub RATminus100_Click(sender As Object, e As EventArgs) Handles RATminus100.Click
        RDefaultAt -= 50
        StatusUpDate()
    End Sub
    Private Sub RSPminus1_Click(sender As Object, e As EventArgs) Handles RSPminus1.Click
        RDefaultSp -= 1
        StatusUpDate()
    End Sub
    Private Sub RSPminus10_Click(sender As Object, e As EventArgs) Handles RSPminus10.Click
        RDefaultSp -= 10
        StatusUpDate()
    End Sub
    Private Sub RSPminus100_Click(sender As Object, e As EventArgs) Handles RSPminus100.Click
        RDefaultSp -= 50
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' Only names of 1 to 6 UTF-16 characters are kept. Cancelling the InputBox returns an empty
    ''' string, which is rejected, so the old name and label stay.
    ''' </summary>
    Private Sub LNAMEinputButton_Click(sender As Object, e As EventArgs) Handles LNAMEinputButton.Click
        Dim NameInput As String
        NameInput = InputBox("名前の入力" & vbCr & "6文字以内", "名前入力", LName)
        If Len(NameInput) <= 6 And Len(NameInput) > 0 Then
            LName = NameInput
            LNameLabel.Text = LName
        End If
    End Sub
    ''' <summary>
    ''' Same 1 to 6 character rule for the R name. RNameLabel is updated only when the input is
    ''' accepted.
    ''' </summary>
    Private Sub RNAMEinputButton_Click(sender As Object, e As EventArgs) Handles RNAMEinputButton.Click
        Dim NameInput As String
        NameInput = InputBox("名前の入力" & vbCr & "6文字以内", "名前入力", RName)
        If Len(NameInput) <= 6 And Len(NameInput) > 0 Then
            RName = NameInput
            RNameLabel.Text = RName
        End If
    End Sub
    ''' <summary>
    ''' Input that does not parse as Int64 is ignored without a message. Negative and odd values are
    ''' refused with a dialog, because an odd HP would put a half point into the budget. Only even
    ''' values of zero or more are stored and applied through StatusUpDate.
    ''' </summary>
    Private Sub LHPinputButton_Click(sender As Object, e As EventArgs) Handles LHPinputButton.Click
        Dim NewHp As String
        Dim NewHpInt As Int64
        NewHp = InputBox("HPの入力" & vbCr & "0以上の整数を半角で入力してください", "ステータス入力", CStr(LDefaultHp))
        If Int64.TryParse(NewHp, NewHpInt) Then
            If NewHpInt < 0 Then
                MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf NewHpInt Mod 2 <> 0 Then
                MessageBox.Show("割り振られた数値が整数でありません。" & vbCr & "HPは普通、偶数になります。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                LDefaultHp = NewHpInt
                StatusUpDate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' At input rejects only negative numbers. There is no check against the 300 budget, so
    ''' BasicPointWrite shows "-" when the total goes over.
    ''' </summary>
    Private Sub LATinputButton_Click(sender As Object, e As EventArgs) Handles LATinputButton.Click
        Dim NewAt As String
        Dim NewAtInt As Int64
        NewAt = InputBox("攻撃値の入力" & vbCr & "0以上の整数を半角で入力してください", "ステータス入力", CStr(LDefaultAt))
        If Int64.TryParse(NewAt, NewAtInt) Then
            If NewAtInt < 0 Then
                MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                LDefaultAt = NewAtInt
                StatusUpDate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sp input works like At input: unparsable text is silently ignored and negative numbers are
    ''' refused.
    ''' </summary>
    Private Sub LSPinputButton_Click(sender As Object, e As EventArgs) Handles LSPinputButton.Click
        Dim NewSp As String
        Dim NewSpInt As Int64
        NewSp = InputBox("速度値の入力" & vbCr & "0以上の整数を半角数字で入力してください", "ステータス入力", CStr(LDefaultSp))
        If Int64.TryParse(NewSp, NewSpInt) Then
            If NewSpInt < 0 Then
                MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                LDefaultSp = NewSpInt
                StatusUpDate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The R HP input uses the same rules as the L HP input: it must parse, be zero or more, and be
    ''' even.
    ''' </summary>
    Private Sub RHPinputButton_Click(sender As Object, e As EventArgs) Handles RHPinputButton.Click
        Dim NewHp As String
        Dim NewHpInt As Int64
        NewHp = InputBox("HPの入力" & vbCr & "0以上の整数を半角で入力してください", "ステータス入力", CStr(RDefaultHp))
        If Int64.TryParse(NewHp, NewHpInt) Then
            If NewHpInt < 0 Then
                MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf NewHpInt Mod 2 <> 0 Then
                MessageBox.Show("割り振られた数値が整数でありません。" & vbCr & "HPは普通、偶数になります。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                RDefaultHp = NewHpInt
                StatusUpDate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The R At input rejects negatives only.
    ''' </summary>
    Private Sub RATinputButton_Click(sender As Object, e As EventArgs) Handles RATinputButton.Click
        Dim NewAt As String
        Dim NewAtInt As Int64
        NewAt = InputBox("攻撃値の入力" & vbCr & "0以上の整数を半角で入力してください", "ステータス入力", CStr(RDefaultAt))
        If Int64.TryParse(NewAt, NewAtInt) Then
            If NewAtInt < 0 Then
                MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                RDefaultAt = NewAtInt
                StatusUpDate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The R Sp input rejects negatives only.
    ''' </summary>
    Private Sub RSPinputButton_Click(sender As Object, e As EventArgs) Handles RSPinputButton.Click
        Dim NewSp As String
        Dim NewSpInt As Int64
        NewSp = InputBox("速度値の入力" & vbCr & "0以上の整数を半角数字で入力してください", "ステータス入力", CStr(RDefaultSp))
        If Int64.TryParse(NewSp, NewSpInt) Then
            If NewSpInt < 0 Then
                MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                RDefaultSp = NewSpInt
                StatusUpDate()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each ability button stores a single letter code in LDefaultAb. StatusUpDate then copies it
    ''' into LRealAb and LMaxAb before recalculating.
    ''' </summary>
    Private Sub LAbAButton_Click(sender As Object, e As EventArgs) Handles LAbAButton.Click
        LDefaultAb = "A"
        StatusUpDate()
    End Sub
    Private Sub LAbBButton_Click(sender As Object, e As EventArgs) Handles LAbBButton.Click
        LDefaultAb = "B"
        StatusUpDate()
    End Sub
    Private Sub LAbCButton_Click(sender As Object, e As EventArgs) Handles LAbCButton.Click
        LDefaultAb = "C"
        StatusUpDate()
    End Sub
    Private Sub LAbDButton_Click(sender As Object, e As EventArgs) Handles LAbDButton.Click
        LDefaultAb = "D"
        StatusUpDate()
    End Sub
    Private Sub LAbEButton_Click(sender As Object, e As EventArgs) Handles LAbEButton.Click
        LDefaultAb = "E"
        StatusUpDate()
    End Sub
    Private Sub LAbFButton_Click(sender As Object, e As EventArgs) Handles LAbFButton.Click
        LDefaultAb = "F"
        StatusUpDate()
    End Sub
    Private Sub LAbGButton_Click(sender As Object, e As EventArgs) Handles LAbGButton.Click
        LDefaultAb = "G"
        StatusUpDate()
    End Sub
    Private Sub LAbHButton_Click(sender As Object, e As EventArgs) Handles LAbHButton.Click
        LDefaultAb = "H"
        StatusUpDate()
    End Sub
    Private Sub LAbIButton_Click(sender As Object, e As EventArgs) Handles LAbIButton.Click
        LDefaultAb = "I"
        StatusUpDate()
    End Sub
    Private Sub LAbJButton_Click(sender As Object, e As EventArgs) Handles LAbJButton.Click
        LDefaultAb = "J"
        StatusUpDate()
    End Sub
    Private Sub LAbKButton_Click(sender As Object, e As EventArgs) Handles LAbKButton.Click
        LDefaultAb = "K"
        StatusUpDate()
    End Sub
    Private Sub LAbLButton_Click(sender As Object, e As EventArgs) Handles LAbLButton.Click
        LDefaultAb = "L"
        StatusUpDate()
    End Sub
    Private Sub LAbMButton_Click(sender As Object, e As EventArgs) Handles LAbMButton.Click
        LDefaultAb = "M"
        StatusUpDate()
    End Sub
    Private Sub LAbNButton_Click(sender As Object, e As EventArgs) Handles LAbNButton.Click
        LDefaultAb = "N"
        StatusUpDate()
    End Sub
    Private Sub LAbOButton_Click(sender As Object, e As EventArgs) Handles LAbOButton.Click
        LDefaultAb = "O"
        StatusUpDate()
    End Sub
    Private Sub LAbPButton_Click(sender As Object, e As EventArgs) Handles LAbPButton.Click
        LDefaultAb = "P"
        StatusUpDate()
    End Sub
    Private Sub LAbQButton_Click(sender As Object, e As EventArgs) Handles LAbQButton.Click
        LDefaultAb = "Q"
        StatusUpDate()
    End Sub
    Private Sub LAbRButton_Click(sender As Object, e As EventArgs) Handles LAbRButton.Click
        LDefaultAb = "R"
        StatusUpDate()
    End Sub
    Private Sub LAbSButton_Click(sender As Object, e As EventArgs) Handles LAbSButton.Click
        LDefaultAb = "S"
        StatusUpDate()
    End Sub
    Private Sub LAbTButton_Click(sender As Object, e As EventArgs) Handles LAbTButton.Click
        LDefaultAb = "T"
        StatusUpDate()
    End Sub
    Private Sub LAbUButton_Click(sender As Object, e As EventArgs) Handles LAbUButton.Click
        LDefaultAb = "U"
        StatusUpDate()
    End Sub
    Private Sub LAbVButton_Click(sender As Object, e As EventArgs) Handles LAbVButton.Click
        LDefaultAb = "V"
        StatusUpDate()
    End Sub
    Private Sub LAbWButton_Click(sender As Object, e As EventArgs) Handles LAbWButton.Click
        LDefaultAb = "W"
        StatusUpDate()
    End Sub
    Private Sub LAbXButton_Click(sender As Object, e As EventArgs) Handles LAbXButton.Click
        LDefaultAb = "X"
        StatusUpDate()
    End Sub
    Private Sub LAbYButton_Click(sender As Object, e As EventArgs) Handles LAbYButton.Click
        LDefaultAb = "Y"
        StatusUpDate()
    End Sub
    Private Sub LAbZButton_Click(sender As Object, e As EventArgs) Handles LAbZButton.Click
        LDefaultAb = "Z"
        StatusUpDate()
    End Sub
    ''' <summary>
    ''' The R ability buttons set RDefaultAb in the same way. Each press also resets all live stats
    ''' on both sides through StatusUpDate.
    ''' </summary>
    Private Sub RAbAButton_Click(sender As Object, e As EventArgs) Handles RAbAButton.Click
        RDefaultAb = "A"
        StatusUpDate()
    End Sub
    Private Sub RAbBButton_Click(sender As Object, e As EventArgs) Handles RAbBButton.Click
        RDefaultAb = "B"
        StatusUpDate()
    End Sub
    Private Sub RAbCButton_Click(sender As Object, e As EventArgs) Handles RAbCButton.Click
        RDefaultAb = "C"
        StatusUpDate()
    End Sub
    Private Sub RAbDButton_Click(sender As Object, e As EventArgs) Handles RAbDButton.Click
        RDefaultAb = "D"
        StatusUpDate()
    End Sub
    Private Sub RAbEButton_Click(sender As Object, e As EventArgs) Handles RAbEButton.Click
        RDefaultAb = "E"
        StatusUpDate()
    End Sub

End Class
