' Runs the main window of a two-character battle game, where the left (L) side is the player and
' the right (R) side is the opponent. Each click handler branches on shared mode variables
' (GameMode, FreeFightMode, ToravelMode, TowerMode, StoryNumber) to start or advance a free fight,
' a journey, a tower climb, story reading or a stat-editing mode. Most handlers follow one order:
' SoftReset, then SentenceWrite for messages, then ImageWrite, which calls ParameterCalculation
' and repaints the labels and HP bars from the shared state. ButtonSwitch and StatusButtonSwitch
' decide which buttons are enabled, visible or relabelled at each mode change. Stats are kept in
' Real, Max and Default tiers per side, and BackUp copies let edits or the opponent's name be
' restored.
Partial Public Class MainForm
    Inherits Form

    'フィールドの宣言
    Dim SkipFlag As Long = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'ボタンクリック時メソッド
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        'データ保存
        Save()
    End Sub
    Private Sub TitleButton_Click(sender As Object, e As EventArgs) Handles TitleButton.Click
        'リセット
        HardReset()
    End Sub
    ''' <summary>
    ''' Acts only when GameMode is 0 or 5. The first press snapshots both sides' default stats,
    ''' names and portrait paths and enters edit mode. A press while GameMode is 5 writes the
    ''' snapshot back, which cancels every edit, and then calls HardReset.
    ''' </summary>
    Private Sub StatusButton_Click(sender As Object, e As EventArgs) Handles StatusButton.Click
        'キャラデータの書き換えモードON/OFF
        If GameMode = 0 Or GameMode = 5 Then
            'GameMode書き換え
            If GameMode <> 5 Then
                ' GameMode 5 is what ToravelButton_Click checks to treat its button as "確定"
                ' (confirm), so it must be set before the buttons are relabelled.
                GameMode = 5
                'ボタンの変化
                StatusButtonSwitch(True)
                'バックアップ
                BackUpLHp = LDefaultHp
                BackUpLAt = LDefaultAt
                BackUpLSp = LDefaultSp
                BackUpLAb = LDefaultAb
                BackUpRHp = RDefaultHp
                BackUpRAt = RDefaultAt
                BackUpRSp = RDefaultSp
                BackUpRAb = RDefaultAb
                BackUpLName = LName
                BackUpRName = RName
                BackUpLFace = LPicture.ImageLocation
                BackUpRFace = RPicture.ImageLocation
            Else
                'バックアップから復元
                LDefaultHp = BackUpLHp
                LDefaultAt = BackUpLAt
                LDefaultSp = BackUpLSp
                LDefaultAb = BackUpLAb
                RDefaultHp = BackUpRHp
                RDefaultAt = BackUpRAt
                RDefaultSp = BackUpRSp
                RDefaultAb = BackUpRAb
                LName = BackUpLName
                RName = BackUpRName
                LNameLabel.Text = LName
                RNameLabel.Text = RName
                LPicture.ImageLocation = BackUpLFace
                RPicture.ImageLocation = BackUpRFace
                'ボタンの変化
                HardReset()
            End If
        Else
            'GameModeが書き換え中でなければ何もしない
        End If
    End Sub
    ''' <summary>
    ''' True shows the edit controls and hides or disables the play controls; False is the inverse.
    ''' ToravelButton doubles as confirm and StatusButton as cancel while editing.
    ''' </summary>
    Private Sub StatusButtonSwitch(Flag As Boolean)
        'ボタンの表示切り替え
        If Flag = True Then
            ToravelButton.Text = "確定"
            StatusButton.Text = "取り消し"
            MainButton.Visible = False
            TurnSkipButton.Visible = False
            SubButton.Visible = False
            StoryButton.Visible = False
            TowerButton.Visible = False
            SaveButton.Enabled = False
            TitleButton.Enabled = False
            MessageLabel.Visible = False
            LButtonGroup.Visible = True
            RButtonGroup.Visible = True
            LNAMEinputButton.Visible = True
            RNAMEinputButton.Visible = True
            LHPinputButton.Visible = True
            LATinputButton.Visible = True
            LSPinputButton.Visible = True
            RHPinputButton.Visible = True
            RATinputButton.Visible = True
            RSPinputButton.Visible = True
            LFaceChangeButton.Visible = True
            RFaceChangeButton.Visible = True
            ReverseButton.Visible = True
            LBasicPointLabel.Visible = True
            LBPsumLabel.Visible = True
            LBPleastLabel.Visible = True
            RBasicPointLabel.Visible = True
            RBPsumLabel.Visible = True
            RBPleastLabel.Visible = True
            LNAMEautoButton.Visible = True
            LALLautoButton.Visible = True
            RNAMEautoButton.Visible = True
            RALLautoButton.Visible = True
            ' BasicPointWrite runs only on entry, after its labels are made visible; leaving edit
            ' mode does not call it.
            BasicPointWrite()
        Else
            StatusButton.Text = "ステータス変更"
            ToravelButton.Text = "旅を始める"
            MainButton.Visible = True
            SubButton.Visible = True
            TurnSkipButton.Visible = True
            StoryButton.Visible = True
            TowerButton.Visible = True
            SaveButton.Enabled = True
            TitleButton.Enabled = True
            MessageLabel.Visible = True
            LButtonGroup.Visible = False
            RButtonGroup.Visible = False
            LNAMEinputButton.Visible = False
            RNAMEinputButton.Visible = False
            LHPinputButton.Visible = False
            LATinputButton.Visible = False
            LSPinputButton.Visible = False
            RHPinputButton.Visible = False
            RATinputButton.Visible = False
            RSPinputButton.Visible = False
            LFaceChangeButton.Visible = False
            RFaceChangeButton.Visible = False
            ReverseButton.Visible = False
            LBasicPointLabel.Visible = False
            LBPsumLabel.Visible = False
            LBPleastLabel.Visible = False
            RBasicPointLabel.Visible = False
            RBPsumLabel.Visible = False
            RBPleastLabel.Visible = False
            LNAMEautoButton.Visible = False
            LALLautoButton.Visible = False
            RNAMEautoButton.Visible = False
            RALLautoButton.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Dispatches on a string key with no Case Else, so a misspelled key silently does nothing.
    ''' Several cases also change game state (Supply, BackUp values, RName, TowerMode, StepTimes),
    ''' so the key must match the mode actually entered.
    ''' </summary>
    Private Sub ButtonSwitch(Flag As String)
        Select Case Flag
            Case "ToravelStart"
                '旅モードへ移行
                MainButton.Enabled = False
                MainButton.Text = "戦闘開始"
                StatusButton.Enabled = False
                SubButton.Enabled = True
                SubButton.Text = "歩く"
                ' A journey starts with 3 supplies, shown as "補給×3" on ToravelButton; each
                ' resupply in ToravelButton_Click decrements it.
                Supply = 3
                ToravelButton.Text = "補給×" & Supply
                TowerButton.Enabled = False
                StoryButton.Enabled = False
                SaveButton.Enabled = False
                ' The opponent's name is saved so that ToravelReset can put it back. The BackUpR
                ' stats are also overwritten here, which replaces any edit-mode snapshot.
                BackUpDefaultName = RName
                BackUpRHp = RDefaultHp
                BackUpRAt = RDefaultAt
                BackUpRSp = RDefaultSp
                BackUpRAb = RDefaultAb
                BackUpRName = RName
            Case "ToravelReset"
                'タイトルへ戻る
                MainButton.Enabled = True
                MainButton.Text = "フリーファイト"
                StatusButton.Enabled = True
                SubButton.Enabled = False
                SubButton.Text = "-"
                ToravelButton.Text = "旅を始める"
                SaveButton.Enabled = True
                TowerButton.Enabled = True
                StoryButton.Enabled = True
                ToravelButton.Enabled = True
                ' Only the name is restored from BackUpDefaultName; the journey counters
                ' StepTimes, StoryNumber and Supply are zeroed next.
                RName = BackUpDefaultName
                RPicture.Visible = True
                StepTimes = 0
                StoryNumber = 0
                Supply = 0
            Case "ToravelStep"
                '歩く時の処理
                MainButton.Enabled = True
                TurnSkipButton.Enabled = True
                SubButton.Enabled = False
            Case "ToravelWin"
                MainButton.Enabled = False
                SubButton.Enabled = True
            Case "FreeFightStart"
                'フリーファイト中
                MainButton.Text = "戦闘開始"
                TurnSkipButton.Enabled = True
                TowerButton.Enabled = False
                StoryButton.Enabled = False
                SaveButton.Enabled = False
                StatusButton.Enabled = False
                ToravelButton.Enabled = False
            Case "FreeFightReset"
                MainButton.Text = "フリーファイト"
                TurnSkipButton.Enabled = False
                TowerButton.Enabled = True
                StoryButton.Enabled = True
                SaveButton.Enabled = True
                StatusButton.Enabled = True
                ToravelButton.Enabled = True
            Case "TowerStart"
                'タワーへ
                MainButton.Text = "戦闘開始"
                StatusButton.Enabled = False
                SubButton.Enabled = False
                SubButton.Text = "次の階へ"
                ToravelButton.Enabled = False
                TowerButton.Enabled = False
                StoryButton.Enabled = False
                SaveButton.Enabled = False
                'CPUの名前を保存
                BackUpDefaultName = RName
                ' The path is relative, so the image resolves against the working directory.
                BackGroundPicture.ImageLocation = "Data/B3.bmp"
            Case "TowerReset"
                'タワーモードを抜ける
                MainButton.Enabled = True
                MainButton.Text = "フリーファイト"
                StatusButton.Enabled = True
                SubButton.Enabled = False
                SubButton.Text = "-"
                TowerButton.Text = "塔を登る"
                SaveButton.Enabled = True
                TowerButton.Enabled = True
                StoryButton.Enabled = True
                ToravelButton.Enabled = True
                ' Restores the name saved in TowerStart and zeroes TowerFloor, so the next climb
                ' starts from scratch.
                RName = BackUpDefaultName
                TowerFloor = 0
            Case "TowerWin"
                MainButton.Enabled = False
                SubButton.Enabled = True
                SubButton.Text = "次の階へ"
            Case "TowerLose"
                MainButton.Enabled = False
                SubButton.Enabled = True
                SubButton.Text = "記録の確認"
                ' TowerMode 2 is what makes SubButton_Click show the record instead of climbing
                ' another floor.
                TowerMode = 2
            Case "StoryStart"
                'ストーリーモードへ
                StatusButton.Enabled = False
                ToravelButton.Enabled = False
                SubButton.Enabled = True
                SubButton.Text = "読む"
                TowerButton.Enabled = False
                StoryButton.Enabled = False
                SaveButton.Enabled = False
            Case "StoryReset"
                MainButton.Text = "フリーファイト"
                StatusButton.Enabled = True
                SubButton.Enabled = False
                SubButton.Text = "-"
                SaveButton.Enabled = True
                TowerButton.Enabled = True
                StoryButton.Enabled = True
                ToravelButton.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Branch order matters: a free fight starts only when every mode variable and StoryNumber are
    ''' 0. A pending story (StoryNumber ≥ 1) takes priority over turns. GameMode 1 advances a battle
    ''' turn, and GameMode 2 returns to battle after a DeadCheck.
    ''' </summary>
    Private Sub MainButton_Click(sender As Object, e As EventArgs) Handles MainButton.Click
        'フリーファイトモードであれば戦闘開始に移る
        If FreeFightMode = 0 And ToravelMode = 0 And TowerMode = 0 And GameMode = 0 And StoryNumber = 0 Then
            'リセット
            SoftReset()
            'フリーファイトのはじまり
            FreeFightMode = 1
            ' GameMode 1 makes the next MainButton click take the turn-advancing branch.
            GameMode = 1
            ButtonSwitch("FreeFightStart")
            'ファイト開始の旨を表示
            SentenceWrite("戦闘開始！")
            ImageWrite()
            'フリーファイトモードではなくストーリーが開始されていた場合はストーリーを優先する
        ElseIf GameMode <> 1 And StoryNumber >= 1 Then
            'ストーリーを読む
            Do Until StoryNumber = 0 Or StoryNumber = 6 Or StoryNumber = 17
                StorySentence()
            Loop
            ' Stopping at 6 means the journey continues with a walking step.
            If StoryNumber = 6 Then
                ToravelStep()
            End If
            SoftReset()
            '戦闘中ならターンを進める
        ElseIf GameMode = 1 Then
            'リセット
            SoftReset()
            'ターンスキップリセット
            NextTurnLabel.Visible = False
            '1000日チェックとファイト開始のタイミングにこのプログラムを置く
            OneThousantDays()
            '状態異常等減少のため、ここに置く
            FaseSelect()
            'OneThousantDaysFlagがあればリセット、メッセージがあれば保存
            If MessageLabel.Text <> "" And OneThousantDaysFlag <> 1000 And MessageFlag = 0 Then
                ' Keeps the previous message by prepending it, e.g. label "A" and new Sentence "B"
                ' become "A" & vbCr & "B". The Else clears MessageFlag, so a set flag suppresses
                ' the carry-over for one turn only.
                Sentence = MessageLabel.Text & vbCr & Sentence
            Else
                MessageFlag = 0
            End If
            ImageWrite()
        ElseIf GameMode = 2 Then
            'リセット
            SoftReset()
            ' GameMode is put back to 1 before DeadCheck, so DeadCheck can move it on again.
            GameMode = 1
            DeadCheck()
            ImageWrite()
        Else
            'それ以外は何もしない
        End If
    End Sub
    ''' <summary>
    ''' Journey progress is keyed on StepTimes: below 10 it walks. At 10 the story continues while
    ''' StoryNumber ≤ 5, and once the story reaches 6 one extra step is taken. At 11 with
    ''' StoryNumber ≥ 6 the final story scene plays. The tower and story branches follow.
    ''' </summary>
    Private Sub SubButton_Click(sender As Object, e As EventArgs) Handles SubButton.Click
        If GameMode = 2 And ToravelMode = 1 And StepTimes < 10 Then
            'トラベル中に歩くのは街に着くまで続く
            ToravelStep()
        ElseIf GameMode = 2 And ToravelMode = 1 And StepTimes = 10 And StoryNumber <= 5 Then
            'まだストーリー中なら会話を続ける
            If ClearFlag = 0 Then
                ' SkipFlag is raised before StorySentence only while ClearFlag is 0.
                SkipFlag = 1
            End If
            StorySentence()
        ElseIf GameMode = 2 And ToravelMode = 1 And StepTimes = 10 And StoryNumber = 6 Then
            'ストーリーが終わっているなら追加ステップ
            ToravelStep()
        ElseIf GameMode = 2 And ToravelMode = 1 And StepTimes = 11 And StoryNumber >= 6 Then
            'ストーリーが終わっているなら最後には戦闘
            If StoryNumber = 6 Then
                ' Moves a finished pre-town story (6) to entry 10 so that StorySentence reads the
                ' closing sequence; values already above 6 are kept.
                StoryNumber = 10
            End If
            If ClearFlag <> 2 Then
                SkipFlag = 1
            End If
            StorySentence()
        ElseIf GameMode = 2 And TowerMode = 1 Then
            TowerClimb()
            ' SubButton stays disabled after a climb until something such as the TowerWin case of
            ' ButtonSwitch enables it again, so each floor needs a fight in between.
            SubButton.Enabled = False
        ElseIf GameMode = 2 And TowerMode = 2 Then
            SoftReset()
            ' The floor that was lost on is not counted, e.g. losing with TowerFloor 5 reports
            ' "記録は4階でした。".
            SentenceWrite("記録は" & TowerFloor - 1 & "階でした。")
            SentenceWrite("一度タイトルに戻ってください。")
            ImageWrite()
        ElseIf FreeFightMode = 0 And ToravelMode = 0 And TowerMode = 0 And GameMode = 0 And StoryNumber >= 1 Then
            'ストーリーが開始されていた場合はストーリーを読み進める
            'リセット
            SoftReset()
            ' Covers story reading outside any battle or journey, with StoryNumber ≥ 1 as the only
            ' trigger.
            StorySentence()
        Else
            'それ以外は何もしない
        End If
    End Sub
    ''' <summary>
    ''' Runs turns in a loop until FaseSelect returns Fase to 0 or the fight leaves GameMode 1.
    ''' TurnSkip is 1 only for the length of the loop, so code that checks it can tell skipped turns
    ''' from manual ones.
    ''' </summary>
    Private Sub TurnSkipButton_Click(sender As Object, e As EventArgs) Handles TurnSkipButton.Click
        If GameMode = 1 Then
            'リセット
            SoftReset()
            '1000日チェックはターンスキップの度に確認する
            OneThousantDays()
            'ターンスキップ
            TurnSkip = 1
            FaseSelect()
            'GameModeが変化するまで繰り返す
            Do Until Fase = 0 Or GameMode <> 1
                ParameterCalculation()
                FaseSelect()
            Loop
            TurnSkip = 0
            ImageWrite()
        Else
            'もしファイト中でないなら無効
        End If
    End Sub
    Private Sub RuleButton_Click(sender As Object, e As EventArgs) Handles RuleButton.Click
        RuleForm.Show()
    End Sub
    ''' <summary>
    ''' One button with three roles: start a journey when GameMode is 0, resupply while ToravelMode
    ''' is 1, and confirm stat edits when GameMode is 5.
    ''' </summary>
    Private Sub ToravelButton_Click(sender As Object, e As EventArgs) Handles ToravelButton.Click
        If GameMode = 0 Then
            ' HP counts half in the 300-point budget. For example 200/2 + 100 + 100 = 200 passes,
            ' while 400/2 + 100 + 100 = 400 is rejected. The check uses the Max tier.
            If (LMaxHp / 2 + LMaxAt + LMaxSp) > 300 Then
                'レギュレーションチェック
                SoftReset()
                SentenceWrite("レギュレーション違反")
                SentenceWrite("割り振った基礎ポイントの合計が300点を超えています。")
                ImageWrite()
            Else
                ToravelMode = 1
                GameMode = 2
                ButtonSwitch("ToravelStart")
                SoftReset()
                SentenceWrite(LName & "は旅を始めた。")
                SentenceWrite("決して歩みを止めてはならない。")
                ImageWrite()
            End If
        Else
            If ToravelMode = 1 Then
                If Supply > 0 Then
                    '街に立ち寄り回復と買い物を行う
                    LRealHp = LDefaultHp
                    LMaxHp = LDefaultHp
                    LRealAt = LDefaultAt
                    LMaxAt = LDefaultAt
                    LRealSp = LDefaultSp
                    LMaxSp = LDefaultSp
                    LRealAb = LDefaultAb
                    LMaxAb = LDefaultAb
                    Supply -= 1
                    ToravelButton.Text = "補給×" & Supply
                    SoftReset()
                    SentenceWrite("補給を行い、全回復した。")
                    ' Disabling at 0 stops further clicks, and the Supply > 0 guard keeps the
                    ' count from going negative.
                    If Supply = 0 Then
                        ToravelButton.Enabled = False
                    End If
                    ' After the restore, AbilityErase(2) runs when the left ability is not "N" and
                    ' the right one is "E".
                    If LRealAb <> "N" And RRealAb = "E" Then
                        AbilityErase(2)
                    End If
                    ImageWrite()
                End If
            End If
            ' This check runs after the journey block, so it is reached for any nonzero GameMode.
            ' Negative values and values above 2000 HP or 1000 At/Sp are rejected for either side
            ' with a message box, and edit mode stays on. Only valid values reach HardReset, which
            ' leaves edit mode.
            If GameMode = 5 Then
                'キャラ作成終了時の処理
                If (RDefaultHp < 0 Or RDefaultAt < 0 Or RDefaultSp < 0) Or (LDefaultHp < 0 Or LDefaultAt < 0 Or LDefaultSp < 0) Then
                    MessageBox.Show("負の数値です。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ElseIf (RDefaultHp > 2000 Or RDefaultAt > 1000 Or RDefaultSp > 1000) Or (LDefaultHp > 2000 Or LDefaultAt > 1000 Or LDefaultSp > 1000) Then
                    MessageBox.Show("値が大きすぎて処理できません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    HardReset()
                End If
            End If
        End If
    End Sub
    Private Sub TowerButton_Click(sender As Object, e As EventArgs) Handles TowerButton.Click
        ' The tower stays closed until ClearFlag becomes nonzero.
        If ClearFlag = 0 Then
            SoftReset()
            SentenceWrite("魔王を倒さないかぎり、塔には入れない。")
            ImageWrite()
            Exit Sub
        End If
        ' The 300-point check applies only when no other mode is active; otherwise the climb
        ' continues with the current stats.
        If GameMode = 0 Then
            If (LMaxHp / 2 + LMaxAt + LMaxSp) > 300 Then
                'レギュレーションチェック
                SoftReset()
                SentenceWrite("レギュレーション違反")
                SentenceWrite("割り振った基礎ポイントの合計が300点を超えています。")
                ImageWrite()
                Exit Sub
            End If
        End If
        TowerMode = 1
        TowerClimb()
    End Sub
    Private Sub StoryButton_Click(sender As Object, e As EventArgs) Handles StoryButton.Click
        ' Story mode always begins at entry 100, and StorySentence advances from there.
        StoryNumber = 100
        ButtonSwitch("StoryStart")
        StorySentence()
    End Sub
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GameLoad()
    End Sub
    ''' <summary>
    ''' Fills both sides with the same defaults (HP 200, At 100, Sp 100, ability "N") in every tier
    ''' and resets the modes and scores. A save.dat found by Dir in the working directory then
    ''' overrides them through DataLoad, and the result is drawn.
    ''' </summary>
    Private Sub GameLoad()
        'ピクチャーパスのロード
        PictureLoad()
        'フィールド値の初期化
        LRealHp = 200
        LRealAt = 100
        LRealSp = 100
        LRealAb = "N"
        LMaxHp = 200
        LMaxAt = 100
        LMaxSp = 100
        LMaxAb = "N"
        LDefaultHp = 200
        LDefaultAt = 100
        LDefaultSp = 100
        LDefaultAb = "N"
        RRealHp = 200
        RRealAt = 100
        RRealSp = 100
        RRealAb = "N"
        RMaxHp = 200
        RMaxAt = 100
        RMaxSp = 100
        RMaxAb = "N"
        RDefaultHp = 200
        RDefaultAt = 100
        RDefaultSp = 100
        RDefaultAb = "N"
        LName = "桃太郎"
        RName = "対戦相手"
        FreeFightMode = 0
        ToravelMode = 0
        TowerMode = 0
        ClearFlag = 0
        HighScore = 0
        LPicture.ImageLocation = "Data/P01.bmp"
        RPicture.ImageLocation = "Data/P11.bmp"
        MainButton.Text = "フリーファイト"
        ' Sentence is set before ImageWrite, which copies it into MessageLabel.
        Sentence = "ようこそ！　数値探求へ！"
        'セーブデータのロード
        If Dir("save.dat") <> "" Then
            DataLoad()
        End If
        ImageWrite()
    End Sub
    ''' <summary>
    ''' ParameterCalculation runs first, so the labels show recalculated values. Every handler ends
    ''' here, which makes this the single place where state reaches the screen.
    ''' </summary>
    Private Sub ImageWrite()
        ParameterCalculation()
        'パラメータの書き込み
        LHpLabel.Text = LRealHp & "　/　" & LMaxHp
        LAtLabel.Text = LRealAt & "　/　" & LMaxAt
        LSpLabel.Text = LRealSp & "　/　" & LMaxSp
        AbilityWrite("L", LRealAb, LMaxAb)
        RHpLabel.Text = RRealHp & "　/　" & RMaxHp
        RAtLabel.Text = RRealAt & "　/　" & RMaxAt
        RSpLabel.Text = RRealSp & "　/　" & RMaxSp
        AbilityWrite("R", RRealAb, RMaxAb)
        'ネームの書き込み
        LNameLabel.Text = LName
        RNameLabel.Text = RName
        'メッセージの書き込み
        MessageLabel.Text = Sentence
        'HPバーの書き込み
        If (LRealHp / LMaxHp) >= 1 Then
            LHpber.Text = "||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||"
        ElseIf LRealHp > 0 Then
            Dim HpBer As Long
            HpBer = Math.Ceiling(LRealHp / LMaxHp * 100)
            LHpber.Text = ""
            For i As Long = 1 To HpBer
                LHpber.Text = LHpber.Text & "|"
            Next
        Else
            LHpber.Text = ""
        End If
        ' Same scaling for the right side, e.g. 150/200 gives 75 pipes.
        If (RRealHp / RMaxHp) >= 1 Then
            RHpBer.Text = "||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||"
        ElseIf RRealHp > 0 Then
            Dim HpBer As Long
            HpBer = Math.Ceiling(RRealHp / RMaxHp * 100)
            RHpBer.Text = ""
            For i As Long = 1 To HpBer
                RHpBer.Text = RHpBer.Text & "|"
            Next
        Else
            RHpBer.Text = ""
        End If
    End Sub
End Class
