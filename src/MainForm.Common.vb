' Runs the battle screen for two sides, L and R: it turns ability codes into display names on the
' side labels and recomputes each side's attack and speed from its current HP and ability letter.
' It also reveals extra ability buttons and resets state. HardReset and MiddleReset copy the
' default stats into the real and max fields; HardReset also restores R-side backup stats for
' travel or tower play, clears the mode flags and redraws through ImageWrite. FaseSelect drives a
' turn: it calls DeadCheck, dispatches on Fase to a phase routine, may call EndCheck, and sets the
' main button text. SentenceWrite builds the battle log in Sentence, which SoftReset and HardReset
' clear.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------------------------------------

    'この下はプライベートな関数群


    'アビリティ表記関数
    Private Sub AbilityWrite(Player As String, Ability As String, AbilityMax As String)

        '実行開始

        Ability = Ability.Substring(0, 1)
        ' Both codes are cut to their first character, so a code like "G05" is treated as "G" from
        ' here on, and an empty string makes Substring throw.
        AbilityMax = AbilityMax.Substring(0, 1)
        '二文字目の特殊処理を無視する為

        'アビリティ名処理 ※文字列名を日本語名へ変換

        Dim AbilityHantei As String
        Dim AbilityMaxHantei As String


        ' Any character outside uppercase A to Z, including lowercase letters, falls to Case Else
        ' and shows the same name as "N".
        Select Case Ability
            Case "A"
                AbilityHantei = "吸収"
            Case "B"
                AbilityHantei = "狂気"
            Case "C"
                AbilityHantei = "翻弄"
            Case "D"
                AbilityHantei = "防衛"
            Case "E"
                AbilityHantei = "消去"
            Case "F"
                AbilityHantei = "畏怖"
            Case "G"
                AbilityHantei = "成長"
            Case "H"
                AbilityHantei = "治癒"
            Case "I"
                AbilityHantei = "変身"
            Case "J"
                AbilityHantei = "呪術"
            Case "K"
                AbilityHantei = "根性"
            Case "L"
                AbilityHantei = "封鎖"
            Case "M"
                AbilityHantei = "魔法"
            Case "N"
                AbilityHantei = "無"
            Case "O"
                AbilityHantei = "回避"
            Case "P"
                AbilityHantei = "猛毒"
            Case "Q"
                AbilityHantei = "高速"
            Case "R"
                AbilityHantei = "蘇生"
            Case "S"
                AbilityHantei = "持久"
            Case "T"
                AbilityHantei = "蹂躙"
            Case "U"
                AbilityHantei = "強奪"
            Case "V"
                AbilityHantei = "警戒"
            Case "W"
                AbilityHantei = "戦意"
            Case "X"
                AbilityHantei = "異種"
            Case "Y"
                AbilityHantei = "怒声"
            Case "Z"
                AbilityHantei = "弾丸"
            Case Else
                AbilityHantei = "無"
        End Select

        ' This table must stay identical to the one above, or the current and max labels would
        ' disagree for the same letter.
        Select Case AbilityMax
            Case "A"
                AbilityMaxHantei = "吸収"
            Case "B"
                AbilityMaxHantei = "狂気"
            Case "C"
                AbilityMaxHantei = "翻弄"
            Case "D"
                AbilityMaxHantei = "防衛"
            Case "E"
                AbilityMaxHantei = "消去"
            Case "F"
                AbilityMaxHantei = "畏怖"
            Case "G"
                AbilityMaxHantei = "成長"
            Case "H"
                AbilityMaxHantei = "治癒"
            Case "I"
                AbilityMaxHantei = "変身"
            Case "J"
                AbilityMaxHantei = "呪術"
            Case "K"
                AbilityMaxHantei = "根性"
            Case "L"
                AbilityMaxHantei = "封鎖"
            Case "M"
                AbilityMaxHantei = "魔法"
            Case "N"
                AbilityMaxHantei = "無"
            Case "O"
                AbilityMaxHantei = "回避"
            Case "P"
                AbilityMaxHantei = "猛毒"
            Case "Q"
                AbilityMaxHantei = "高速"
            Case "R"
                AbilityMaxHantei = "蘇生"
            Case "S"
                AbilityMaxHantei = "持久"
            Case "T"
                AbilityMaxHantei = "蹂躙"
            Case "U"
                AbilityMaxHantei = "強奪"
            Case "V"
                AbilityMaxHantei = "警戒"
            Case "W"
                AbilityMaxHantei = "戦意"
            Case "X"
                AbilityMaxHantei = "異種"
            Case "Y"
                AbilityMaxHantei = "怒声"
            Case "Z"
                AbilityMaxHantei = "弾丸"
            Case Else
                AbilityMaxHantei = "無"
        End Select

        'アビリティ名表示処理 ※ラベルへ表示


        'アビリティ名が同じなら名前のみ表示
        If Ability = AbilityMax Then
            ' The comparison uses only the one-letter codes, so "G05" against "G10" counts as
            ' equal and shows a single name. A Player other than "L" or "R" updates no label.
            Select Case Player
                Case "L"
                    LAbLabel.Text = AbilityHantei
                Case "R"
                    RAbLabel.Text = AbilityHantei
            End Select
        Else
            'アビリティ名が違うなら、元のアビリティから変換するアビリティの順で表示
            Select Case Player
                Case "L"
                    ' The max ability is shown first, then the current one; for example,
                    ' AbilityMax "I" and Ability "A" gives "変身 → 吸収".
                    LAbLabel.Text = AbilityMaxHantei & " → " & AbilityHantei
                Case "R"
                    RAbLabel.Text = AbilityMaxHantei & " → " & AbilityHantei
            End Select
        End If


    End Sub


    'パラメータ計算関数
    Private Sub ParameterCalculation()


        '数値処理

        'HPがマイナスなら0、上限を超えても上限を上限値に合わせる
        If LRealHp < 0 Then
            ' HP is clamped into the range 0 to max first, so the ratio RealHp / MaxHp used below
            ' stays between 0 and 1.
            LRealHp = 0
        End If
        If LRealHp > LMaxHp Then
            LRealHp = LMaxHp
        End If

        If RRealHp < 0 Then
            RRealHp = 0
        End If
        If RRealHp > RMaxHp Then
            RRealHp = RMaxHp
        End If

        ' This guard keeps the HP ratio from dividing by zero; a max HP of 0 or less forces attack
        ' and speed to 0.
        If LMaxHp > 0 Then
            '上限HPがいるならば

            Select Case LRealAb.Substring(0, 1)
                ' W keeps full attack whatever the damage; B gives 1.5 times max rounded up, e.g.
                ' LMaxAt 7 gives 10.5, then 11.
                Case "W"
                    LRealAt = LMaxAt
                Case "B"
                    LRealAt = Math.Ceiling(LMaxAt * 1.5)
                Case "S"
                    ' S loses at most half its attack: with max 100 and HP 40 of 100, the result
                    ' is 100 - 0.6 * 0.5 * 100 = 70, and at 0 HP it is 50.
                    LRealAt = Math.Ceiling(LMaxAt - (1 - (LRealHp / LMaxHp)) * 0.5 * LMaxAt)
                Case "G"
                    ' A bare "G" scales like the default case; a longer code multiplies the scaled
                    ' value by the number in characters 2 and 3. For example, "G03" with HP 50 of
                    ' 100 and At 9 gives ceil(4.5) = 5, times 3 = 15. Such codes need at least
                    ' three characters, with digits in those places.
                    If LRealAb = "G" Then
                        LRealAt = Math.Ceiling((LRealHp / LMaxHp) * LMaxAt)
                    Else
                        LRealAt = CLng(Math.Ceiling(LRealHp / LMaxHp * LMaxAt)) * CLng(LRealAb.Substring(1, 2))
                    End If
                Case Else
                    ' Attack falls in proportion to HP lost, rounded up: HP 25 of 100 with At 10
                    ' gives 2.5, then 3. Any HP above 0 therefore leaves at least 1 when max
                    ' attack is positive.
                    LRealAt = Math.Ceiling((LRealHp / LMaxHp) * LMaxAt)
            End Select

            Select Case LRealAb.Substring(0, 1)
                Case "Q"
                    ' Q gives 1.2 times max speed, rounded up, whatever the HP.
                    LRealSp = Math.Ceiling(LMaxSp * 1.2)
                Case "Z"
                    ' Z triples speed only at exactly full HP; any damage drops it to plain
                    ' proportional speed.
                    If LMaxHp = LRealHp Then
                        LRealSp = Math.Ceiling(LMaxSp * 3)
                    Else
                        LRealSp = Math.Ceiling(LRealHp / LMaxHp * LMaxSp)
                    End If
                Case "S"
                    LRealSp = Math.Ceiling(LMaxSp - (1 - (LRealHp / LMaxHp)) * 0.5 * LMaxSp)
                Case "G"
                    If LRealAb = "G" Then
                        LRealSp = Math.Ceiling((LRealHp / LMaxHp) * LMaxSp)
                    Else
                        LRealSp = CLng(Math.Ceiling((LRealHp / LMaxHp) * LMaxSp)) * CLng(LRealAb.Substring(1, 2))
                    End If
                Case Else
                    LRealSp = Math.Ceiling((LRealHp / LMaxHp) * LMaxSp)
            End Select
        Else
            '上限HPがないならば
            LRealAt = 0
            LRealSp = 0
        End If


        '------------------------------------------------------------------------------


        If RMaxHp > 0 Then
            '上限HPがいるならば
            Select Case RRealAb.Substring(0, 1)
                ' The R side uses the same attack rules as the L side above.
                Case "W"
                    RRealAt = RMaxAt
                Case "B"
                    RRealAt = Math.Ceiling(RMaxAt * 1.5)
                Case "S"
                    RRealAt = Math.Ceiling(RMaxAt - (1 - (RRealHp / RMaxHp)) * 0.5 * RMaxAt)
                Case "G"
                    If RRealAb = "G" Then
                        RRealAt = Math.Ceiling((RRealHp / RMaxHp) * RMaxAt)
                    Else
                        RRealAt = CLng(Math.Ceiling(RRealHp / RMaxHp * RMaxAt)) * CLng(RRealAb.Substring(1, 2))
                    End If
                Case Else
                    RRealAt = Math.Ceiling((RRealHp / RMaxHp) * RMaxAt)
            End Select

            ' Each R speed branch ends with Exit Sub, which gives the same result as the L side
            ' only because nothing follows this block; code added after it would be skipped.
            Select Case RRealAb.Substring(0, 1)
                Case "Q"
                    RRealSp = Math.Ceiling(RMaxSp * 1.2)
                    Exit Sub
                Case "Z"
                    If RMaxHp = RRealHp Then
                        RRealSp = Math.Ceiling(RMaxSp * 3)
                        Exit Sub
                    Else
                        RRealSp = Math.Ceiling(RRealHp / RMaxHp * RMaxSp)
                        Exit Sub
                    End If
                Case "S"
                    RRealSp = Math.Ceiling(RMaxSp - (1 - (RRealHp / RMaxHp)) * 0.5 * RMaxSp)
                    Exit Sub
                Case "G"
                    If RRealAb = "G" Then
                        RRealSp = Math.Ceiling((RRealHp / RMaxHp) * RMaxSp)
                        Exit Sub
                    Else
                        RRealSp = CLng(Math.Ceiling((RRealHp / RMaxHp) * RMaxSp)) * CLng(RRealAb.Substring(1, 2))
                        Exit Sub
                    End If
                Case Else
                    RRealSp = Math.Ceiling(RRealHp / RMaxHp * RMaxSp)
                    Exit Sub
            End Select
        Else
            '上限HPがないならば
            RRealAt = 0
            RRealSp = 0
            ' Exit Sub here also ends the method before any later code.
            Exit Sub
        End If

    End Sub

    '隠しアビリティ解放関数
    Private Sub HiddenAbilityRelease()

        ' Makes 17 ability buttons visible on each side. Buttons for B, C, D, F, G, M, Q, S and W
        ' are not touched here, and nothing is hidden.
        LAbAButton.Visible = True
        LAbEButton.Visible = True
        LAbHButton.Visible = True
        LAbIButton.Visible = True
        LAbJButton.Visible = True
        LAbKButton.Visible = True
        LAbLButton.Visible = True
        LAbNButton.Visible = True
        LAbOButton.Visible = True
        LAbPButton.Visible = True
        LAbRButton.Visible = True
        LAbTButton.Visible = True
        LAbUButton.Visible = True
        LAbVButton.Visible = True
        LAbXButton.Visible = True
        LAbYButton.Visible = True
        LAbZButton.Visible = True

        RAbAButton.Visible = True
        RAbEButton.Visible = True
        RAbHButton.Visible = True
        RAbIButton.Visible = True
        RAbJButton.Visible = True
        RAbKButton.Visible = True
        RAbLButton.Visible = True
        RAbNButton.Visible = True
        RAbOButton.Visible = True
        RAbPButton.Visible = True
        RAbRButton.Visible = True
        RAbTButton.Visible = True
        RAbUButton.Visible = True
        RAbVButton.Visible = True
        RAbXButton.Visible = True
        RAbYButton.Visible = True
        RAbZButton.Visible = True

    End Sub

    'ソフトリセット関数
    Private Sub SoftReset()

        ' Clears only the log text and the next-turn label; phase, stats and modes stay as they
        ' are.
        Sentence = ""
        NextTurnLabel.Visible = False

    End Sub

    'ハードリセット(ゲームをメニュー画面へ戻す)関数
    Private Sub HardReset()

        ' Fase 0 sends the next FaseSelect call to StartTurnFase.
        Fase = 0
        OneThousantDaysFlag = 0
        SkipFlag = 0

        MainButton.Text = "フリーファイト"
        StatusButton.Text = "ステータス変更"
        SaveButton.Visible = True
        ToravelButton.Visible = True
        MainButton.Enabled = True
        TurnSkipButton.Enabled = False


        'アビリティ上書きモードを終了させる
        NextTurnLabel.Visible = False


        'リバースモードの処理 ... BackUpステータスを復帰させる
        'ついでリセット処理

        If ToravelMode = 1 Or TowerMode = 1 Or TowerMode = 2 Then

            ' The R defaults must be restored from the backups before they are copied into the
            ' real and max fields below, or R would keep the stats that overwrote them.
            RDefaultHp = BackUpRHp
            RDefaultAt = BackUpRAt
            RDefaultSp = BackUpRSp
            RDefaultAb = BackUpRAb

            RName = BackUpRName
        End If

        ' Real and max are set equal, so both sides start again at full HP with unmodified stats
        ' and ability.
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

        '画像を非表示にする
        If GameMode = 5 Then
            ' These checks read GameMode and the mode flags, so they must run before those values
            ' are cleared further down. More than one ButtonSwitch call runs if more than one flag
            ' is set, and StoryNumber itself is not reset here.
            StatusButtonSwitch(False)
        End If

        'ボタン表示処理サブルーチン
        If ToravelMode = 1 Then
            ButtonSwitch("ToravelReset")
        End If
        If FreeFightMode = 1 Then
            ButtonSwitch("FreeFightReset")
        End If
        If TowerMode >= 1 Then
            ButtonSwitch("TowerReset")
        End If
        If StoryNumber >= 100 Then
            ButtonSwitch("StoryReset")
        End If

        'Sentence内容をリセット
        '各種モードをリセット
        Sentence = ""
        GameMode = 0
        FreeFightMode = 0
        ToravelMode = 0
        TowerMode = 0


        ' ImageWrite runs after stats and modes are reset, so it sees the cleared state.
        ImageWrite()

        EnemyPicture.Visible = False

        ' Setting ImageLocation makes the PictureBox load the file, so this check skips a reload
        ' when the default background is already shown.
        If BackGroundPicture.ImageLocation <> "Data/B1.bmp" Then
            BackGroundPicture.ImageLocation = "Data/B1.bmp"
        End If

    End Sub

    'フェイズが切り替わる度に実行して欲しい処理
    Private Sub MiddleReset()
        '今のパラメータ表示に反映
        'パラメータ上書き
        LRealHp = LDefaultHp
        ' Only the L side is restored here; R keeps its current values between phases.
        LMaxHp = LDefaultHp
        LRealAt = LDefaultAt
        LMaxAt = LDefaultAt
        LRealSp = LDefaultSp
        LMaxSp = LDefaultSp
        LRealAb = LDefaultAb
        LMaxAb = LDefaultAb

        ImageWrite()
    End Sub

    Private Sub SentenceWrite(TempSentence As String)

        ' The first entry gets no leading separator; later entries are joined with a bare carriage
        ' return, e.g. "a" then "b" gives "a" & vbCr & "b".
        If Sentence = "" Then
            Sentence = TempSentence
        Else
            Sentence = Sentence & vbCr & TempSentence
        End If

    End Sub

    Private Sub FaseSelect()

        ' GameMode is checked both before and after DeadCheck because DeadCheck itself may change
        ' it.
        If GameMode = 2 Then
            Exit Sub
        End If

        DeadCheck()

        If GameMode = 2 Then
            '各関数にて、フェイズ2(選択中)なら中断
            Exit Sub
        End If

        ' Phases 1 to 4 and 6 to 9 share the same routines. At phase 5 the attacker is swapped and
        ' Fase moved to 6, and a recursive call runs phase 6 for the other player. That inner call
        ' also does its own DeadCheck, EndCheck and button text before this call repeats them.
        ' Fase values not listed run no phase routine.
        Select Case Fase
            Case = 0
                StartTurnFase()
            Case = 1, = 6
                ImitationFase()
            Case = 2, = 7
                PreAttackFase()
            Case = 3, = 8
                AttackFase()
            Case = 4, = 9
                AfterAttackFase()
            Case = 10
                EndTurnFase()
            Case = 5
                AttackPlayerChange()            '特殊処理　攻撃プレイヤーを変更する
                Fase += 1                       '特殊処理　フェイズを再開させる
                FaseSelect()                    '特殊処理　フェイズ3へ行く
        End Select
        'フェイズ切り替え

        DeadCheck() '特殊処理　フェイズ内瞬時に何かが死んでいればチェック

        ' Fase is read after the phase routine has run, so a value changed inside that routine
        ' decides whether EndCheck runs.
        If Fase = 9 Or Fase = 10 Then
            '特殊処理　フェイズが大きければ
            EndCheck()                          '各プレイヤーの生死により、LVアップするか終了するかをチェック
        End If

        If AttackPlayer = 3 AndAlso (Fase = 4 Or Fase = 5) Then
            '特殊処理　スキップ中でフェイズが4～5なら　フェイズ処理は個別夜発動
            EndCheck()
        End If

        ' The label and the "次のターンへ" text show only between turns when GameMode is 1; every other
        ' state shows "次へ".
        If Fase = 0 And GameMode = 1 Then
            MainButton.Text = "次のターンへ"
            NextTurnLabel.Visible = True
        Else
            MainButton.Text = "次へ"
        End If

    End Sub

End Class
