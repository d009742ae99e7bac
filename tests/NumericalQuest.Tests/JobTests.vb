Imports System.IO

''' <summary>One test for each job the game offers, played through its window.</summary>
Public Class JobTests

    <Fact>
    Public Sub StartOpensTheWindowWithBothFighters()
        ' A new folder with no save and the default form instance are used: the window must greet
        ' a first start and load the background art from the copied Data folder.
        NewFolder()
        Dim Game As MainForm = Open(My.Forms.MainForm)
        Assert.Equal("桃太郎", Game.LNameLabel.Text)
        Assert.Equal("対戦相手", Game.RNameLabel.Text)
        For Each Stat As Label In {Game.LHpLabel, Game.RHpLabel}
            Assert.Equal("200　/　200", Stat.Text)
        Next
        For Each Stat As Label In {Game.LAtLabel, Game.LSpLabel, Game.RAtLabel, Game.RSpLabel}
            Assert.Equal("100　/　100", Stat.Text)
        Next
        Assert.Equal("無", Game.LAbLabel.Text)
        Assert.Equal("無", Game.RAbLabel.Text)
        Assert.Equal("ようこそ！　数値探求へ！", Game.MessageLabel.Text)
        Assert.NotNull(Game.BackGroundPicture.Image)
        Game.Close()
    End Sub

    <Fact>
    Public Sub FreeFightRunsPhaseByPhaseUntilAFighterFalls()
        ' Speed 101 makes the left strike first each turn. In turn one it deals 100, and the
        ' right, at 100 of 200, answers with 50. In turn two the left deals 75, leaving the right
        ' 25, which answers with ceil(12.5) = 13, so the left has 137. In turn three, ceil(68.5) =
        ' 69 fells the right.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/101/N", "200/100/100/N"))
        Press(Game.MainButton)
        Assert.Equal("戦闘開始！", Game.MessageLabel.Text)
        Dim Captions As New List(Of String)
        ' Each turn takes two presses, one per fighter, and the button is disabled once a fighter
        ' falls. The count of 50 guards against a fight that never stops.
        Do While Game.MainButton.Enabled AndAlso Captions.Count < 50
            Captions.Add(Game.MainButton.Text)
            Press(Game.MainButton)
        Loop
        Assert.Equal({"戦闘開始", "次へ", "次のターンへ", "次へ", "次のターンへ"}, Captions)
        Assert.EndsWith("対戦相手は力尽きた。", Game.MessageLabel.Text)
        Assert.Equal("137　/　200", Game.LHpLabel.Text)
        Assert.Equal("0　/　200", Game.RHpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub TurnSkipPlaysTheWholeTurn()
        ' With equal speeds of 100, both fighters end the turn at 100, so each blow lands at the
        ' full 100 attack. By contrast, a faster fighter's blow halves the other's answer.
        Dim Game As MainForm = Start()
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Assert.Equal("100　/　200", Game.LHpLabel.Text)
        Assert.Equal("100　/　200", Game.RHpLabel.Text)
        Assert.Equal("次のターンへ", Game.MainButton.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub ABattleThatCannotEndIsCalledOffAtNightfall()
        ' Neither fighter can deal damage. The main button stays pressable for exactly 10 presses
        ' before nightfall disables it, and the limit of 30 keeps the count finite if it never
        ' does.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/0/100/N", "200/0/100/N"))
        Press(Game.MainButton)
        Assert.Equal(10, PressOn(Game.MainButton, 30))
        Assert.Equal("日が暮れた。", Game.MessageLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub AbilitiesActInBattle()
        ' The left fighter's 70-point blow and 40 of magic take the right fighter, who has ability
        ' D, from 200 to 90.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/101/M", "200/100/100/D"))
        Press(Game.MainButton)
        Press(Game.MainButton, 2)
        Assert.Contains("桃太郎は対戦相手に70点のダメージを与えた。", Game.MessageLabel.Text)
        Assert.Contains("桃太郎は魔法で対戦相手のHPを40点減らした。", Game.MessageLabel.Text)
        Assert.Equal("90　/　200", Game.RHpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub StatusScreenEditsBothFighters()
        Dim Game As MainForm = Start()
        ' In the status screen the travel button confirms. One press of HP plus 1 adds 2 HP, so
        ' the sum, which counts HP at half, becomes 101 + 100 + 100 = 301.
        Press(Game.StatusButton)
        Assert.Equal("確定", Game.ToravelButton.Text)
        Press(Game.LHPplus1)
        Press(Game.RATminus10)
        Answer(Game.LNAMEinputButton, "勇者")
        Press(Game.LAbBButton)
        Assert.Equal("202　/　202", Game.LHpLabel.Text)
        Assert.Equal("合計：301", Game.LBPsumLabel.Text)
        Assert.Equal("150　/　100", Game.LAtLabel.Text)
        ' Pressing the status button again cancels, dropping every edit on both sides.
        Press(Game.StatusButton)
        Assert.Equal("200　/　200", Game.LHpLabel.Text)
        Assert.Equal("100　/　100", Game.RAtLabel.Text)
        Assert.Equal("桃太郎", Game.LNameLabel.Text)
        Assert.Equal("無", Game.LAbLabel.Text)
        ' Confirming keeps the edit and brings back the title buttons.
        Press(Game.StatusButton)
        Press(Game.RATminus10)
        Press(Game.ToravelButton)
        Assert.Equal("90　/　90", Game.RAtLabel.Text)
        Assert.True(Game.MainButton.Visible)
        Assert.Equal("旅を始める", Game.ToravelButton.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub TravelLeadsToTheDemonKingAndTheWorld()
        Dim Game As MainForm = Start()
        ' 202 HP counts as 101, so 101 + 64 + 136 = 301 is over the budget and travel is refused.
        ' With speed 135 the sum is exactly 300.
        Build(Game, "L", 202, 64, 136, "C")
        Press(Game.ToravelButton)
        Assert.Equal("レギュレーション違反" & vbCr & "割り振った基礎ポイントの合計が300点を超えています。", Game.MessageLabel.Text)
        Build(Game, "L", 202, 64, 135, "C")
        ' Ability V stays hidden until the demon king is beaten.
        Assert.False(Game.LAbVButton.Visible)
        Dim Seen As String = ""
        ' A journey can end with the traveller falling, so up to 50 journeys are played until one
        ' reaches the game clear. Seen keeps only the last journey's messages, which must name
        ' every monster.
        For Attempt As Integer = 1 To 50
            Press(Game.ToravelButton)
            Assert.Equal("桃太郎は旅を始めた。" & vbCr & "決して歩みを止めてはならない。", Game.MessageLabel.Text)
            Assert.Equal("補給×3", Game.ToravelButton.Text)
            Seen = Journey(Game)
            Press(Game.TitleButton)
            If Seen.Contains("*ゲームクリア*") Then Exit For
        Next
        For Each Monster As String In {"狼男", "狂犬", "怒り熊", "ドラゴン", "妖精", "暴れ馬", "ガーゴイル", "大鷲", "猿人間", "魔王"}
            Assert.Contains(Monster & "が現れた！", Seen)
        Next
        Assert.Contains("*ゲームクリア*" & vbCr & "すべての能力が開放されました。", Seen)
        ' After the clear, ability V can be chosen. Up to 200 journeys are tried until one reaches
        ' the end of the world, which must write the afterword file in Shift_JIS.
        Build(Game, "L", 202, 64, 135, "V")
        For Attempt As Integer = 1 To 200
            Press(Game.ToravelButton)
            Seen = Journey(Game)
            If Game.SubButton.Text = "旅の終わり" Then Exit For
            Press(Game.TitleButton)
        Next
        Assert.Contains("ついに、世界の果てにたどり着いた。", Seen)
        Assert.Contains("世界が現れた！", Seen)
        Assert.Contains("*ゲーム完全クリア*" & vbCr & "あとがき.txtが生成されました。", Seen)
        Assert.StartsWith("完全クリアおめでとうございます！", File.ReadAllText("あとがき.txt", Text.Encoding.GetEncoding("Shift_JIS")))
        Game.Close()
    End Sub

    <Fact>
    Public Sub TowerClimbsFloorAfterFloorAfterTheFirstClear()
        Dim Game As MainForm = Start()
        ' Without a clear the tower stays closed. The second start uses a save with the clear flag
        ' set and a fighter that fits the 300-point budget.
        Press(Game.TowerButton)
        Assert.Equal("魔王を倒さないかぎり、塔には入れない。", Game.MessageLabel.Text)
        Game.Close()
        Game = StartWith(SaveLine(1, 0, "202/64/135/V", "200/100/100/N"))
        Press(Game.TowerButton)
        Dim Floor As Integer = 1
        ' Each fight begins with the floor number. A win offers 次の階へ and raises the expected
        ' floor, and a loss offers 記録の確認. The record is therefore the number of floors cleared,
        ' one less than the floor the fighter fell on.
        For Fight As Integer = 1 To 500
            Assert.StartsWith("現在は" & Floor & "階。" & vbCr & "対戦相手は", Game.MessageLabel.Text)
            PressOn(Game.TurnSkipButton)
            If Game.SubButton.Text = "次の階へ" Then Floor += 1
            If Game.SubButton.Text = "記録の確認" Then Exit For
            Press(Game.SubButton)
        Next
        Press(Game.SubButton)
        Assert.Equal("記録は" & (Floor - 1) & "階でした。" & vbCr & "一度タイトルに戻ってください。", Game.MessageLabel.Text)
        Assert.Equal((Floor - 1) & "階", Game.TowerRecordLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub StoryIsReadPageByPage()
        Dim Game As MainForm = Start()
        ' Six presses of 読む reach the demon king's page; two more finish the story and bring back
        ' the title buttons.
        Press(Game.StoryButton)
        Assert.Equal("あるところに、平和な世界がありました。", Game.MessageLabel.Text)
        Assert.Equal("読む", Game.SubButton.Text)
        Press(Game.SubButton, 6)
        Assert.Equal("魔王です。", Game.MessageLabel.Text)
        Press(Game.SubButton)
        Assert.EndsWith("ゆっくりと歩き出しました。", Game.MessageLabel.Text)
        Press(Game.SubButton)
        Assert.False(Game.SubButton.Enabled)
        Assert.Equal("フリーファイト", Game.MainButton.Text)
        Assert.True(Game.StoryButton.Enabled)
        Game.Close()
    End Sub

    <Fact>
    Public Sub RulesWindowShowsEachTopicAndCloses()
        Dim Game As MainForm = Start()
        Press(Game.RuleButton)
        ' The rules window is found among the open forms. Each topic button must put its heading
        ' on the first line of the rule label.
        Dim Rules As RuleForm = Application.OpenForms.OfType(Of RuleForm)().Single()
        Dim Topics As New Dictionary(Of Button, String) From {
            {Rules.HowToGameButton, "このゲームは数値管理型ターン制対戦ゲームです。"},
            {Rules.HowToControlButton, "ボタンをクリックすることでゲームは進行します。"},
            {Rules.HowToStatusButton, "タイトル画面で「ステータス変更」ボタンを押すと、ステータスを変更できます。"},
            {Rules.HowToToravelButton, "旅モードでは、ノンフィールドRPGが楽しめます。"},
            {Rules.HowToTowerButton, "タイトル画面で「塔を登る」をクリックすると塔モードの始まりです。"},
            {Rules.HowToAbilityButton, "能力の一覧"},
            {Rules.HowToDetailButton, "・能力の誘発（発動）について"}}
        For Each Topic As KeyValuePair(Of Button, String) In Topics
            Press(Topic.Key)
            Assert.Equal(Topic.Value, Rules.RuleLabel.Text.Split(vbCr)(0))
        Next
        Press(Rules.CloseButton)
        Assert.Empty(Application.OpenForms.OfType(Of RuleForm)())
        Game.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesBothFightersForTheNextStart()
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        Press(Game.LATplus10)
        ' The left attack becomes 110 and the right ability Q, which shows a right speed of 120 of
        ' 100. These and the long automatic name must come back after a reload.
        Press(Game.RAbQButton)
        ' A few of the auto names are built of more than 6 characters; press until one comes.
        For Naming As Integer = 1 To 20000
            Press(Game.RNAMEautoButton)
            If Len(Game.RNameLabel.Text) > 6 Then Exit For
        Next
        Dim AutoName As String = Game.RNameLabel.Text
        ' The travel button confirms the edits before saving. Saving finishes asynchronously, so
        ' Pump waits for its message.
        Press(Game.ToravelButton)
        Press(Game.SaveButton)
        Pump(Function() Game.MessageLabel.Text = "セーブが完了。")
        Assert.Equal("セーブが完了。", Game.MessageLabel.Text)
        Game.Close()
        ' Open without a new folder reopens in the same folder, so the new window reads the
        ' save.dat just written.
        Game = Open()
        Pump(Function() Game.MessageLabel.Text.StartsWith("おかえり"))
        Assert.Equal("110　/　110", Game.LAtLabel.Text)
        Assert.Equal("120　/　100", Game.RSpLabel.Text)
        Assert.Equal(AutoName, Game.RNameLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub StartLoadsTheSaveOrReportsABrokenOne()
        ' The save file holds HP at half, so 300 is written and read back as 300, and the names 勇者
        ' and 魔女 replace the defaults.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "300/50/100/S", "100/150/50/W", "勇者", "魔女"))
        Assert.Equal("おかえり！　数値探求へ！" & vbCr & "セーブデータを読み込みました。", Game.MessageLabel.Text)
        Assert.Equal("勇者", Game.LNameLabel.Text)
        Assert.Equal("300　/　300", Game.LHpLabel.Text)
        Assert.Equal("150　/　150", Game.RAtLabel.Text)
        Game.Close()
        ' Five digits are not a valid save, so loading must report that the save is damaged. Pump
        ' waits for that message because loading runs asynchronously.
        Game = StartWith("12345")
        Pump(Function() Game.MessageLabel.Text = "セーブデータが破損しています。")
        Assert.Equal("セーブデータが破損しています。", Game.MessageLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub TitleButtonEndsAnyMode()
        Dim Game As MainForm = Start()
        ' Title pressed in mid-fight restores full HP, the free-fight caption and the title
        ' buttons.
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Press(Game.TitleButton)
        Assert.Equal("フリーファイト", Game.MainButton.Text)
        Assert.Equal("200　/　200", Game.LHpLabel.Text)
        Assert.False(Game.TurnSkipButton.Enabled)
        Assert.True(Game.ToravelButton.Enabled)
        Game.Close()
    End Sub

    <Fact>
    Public Sub ClickingLabelsAndPicturesTellsAboutThem()
        Dim Game As MainForm = Start()
        ' The HP label's text gives the starting, maximum and current values and the current value
        ' as a percentage of the maximum.
        ClickOn(Game.LHpLabel)
        Assert.Equal("初期HP200　最大値200　→　現在値200" & vbCr & "現在、最大値の100％", Game.MessageLabel.Text)
        ClickOn(Game.RAbLabel)
        Assert.Equal("《無》" & vbCr & "持たざるものを意味する。" & vbCr & "何の力もなく、能力の失われた状態。", Game.MessageLabel.Text)
        ClickOn(Game.LPicture)
        Assert.Equal("《桃太郎》" & vbCr & "自由を求める旅人。", Game.MessageLabel.Text)
        ' Travel, then walk on to meet an enemy, whose description must have four lines.
        Press(Game.ToravelButton)
        Press(Game.SubButton)
        ClickOn(Game.EnemyPicture)
        Assert.StartsWith("《" & Game.RNameLabel.Text & "》" & vbCr, Game.MessageLabel.Text)
        Assert.Equal(4, Game.MessageLabel.Text.Split(vbCr).Length)
        Game.Close()
    End Sub

End Class
