''' <summary>The rules of saving, the tower, the story, the rules window and the information clicks.</summary>
Public Class ModeRuleTests

    <Fact>
    Public Sub SaveAndLoadGiveBackFightersNamesFacesAndRecords()
        ' A clear flag of 1 and a tower record of 7 show on start as クリア and 7階.
        Dim Game As MainForm = StartWith(SaveLine(1, 7, "200/100/100/N", "200/100/100/N"))
        Assert.Equal("7階", Game.TowerRecordLabel.Text)
        Assert.Equal("クリア", Game.ToravelRecordLabel.Text)
        Press(Game.StatusButton)
        Answer(Game.LNAMEinputButton, "勇者")
        Answer(Game.RNAMEinputButton, "六文字の名前")
        ' HP plus 100 adds 200 HP, for 300, and right speed minus 10 gives 90. Ability V is
        ' offered because of the clear, and the right face becomes P25.
        Press(Game.LHPplus100)
        Press(Game.RSPminus10)
        Press(Game.LAbVButton)
        Press(Game.RFaceChangeButton)
        ClickOn(Game.Face25Picture)
        Press(Game.FaceEnterButton)
        ' Confirm, then save. Pump waits for the asynchronous save before closing, and Open
        ' reloads in the same folder.
        Press(Game.ToravelButton)
        Press(Game.SaveButton)
        Pump(Function() Game.MessageLabel.Text = "セーブが完了。")
        Game.Close()
        Game = Open()
        Pump(Function() Game.MessageLabel.Text.StartsWith("おかえり"))
        Assert.Equal("勇者", Game.LNameLabel.Text)
        Assert.Equal("六文字の名前", Game.RNameLabel.Text)
        Assert.Equal("300　/　300", Game.LHpLabel.Text)
        Assert.Equal("90　/　90", Game.RSpLabel.Text)
        Assert.Equal("警戒", Game.LAbLabel.Text)
        Assert.Equal("Data/P01.bmp", Game.LPicture.ImageLocation)
        Assert.Equal("Data/P25.bmp", Game.RPicture.ImageLocation)
        Assert.Equal("7階", Game.TowerRecordLabel.Text)
        Press(Game.StatusButton)
        ' Ability Z is offered after the clear as well.
        Assert.True(Game.RAbZButton.Visible)
        Game.Close()
    End Sub

    <Fact>
    Public Sub TowerChecksTheBudget()
        ' 202 HP counts as 101, so 101 + 100 + 100 = 301 breaks the budget; the tower refuses and
        ' keeps its caption.
        Dim Game As MainForm = StartWith(SaveLine(1, 0, "202/100/100/N", "200/100/100/N"))
        Press(Game.TowerButton)
        Assert.Equal("レギュレーション違反" & vbCr & "割り振った基礎ポイントの合計が300点を超えています。", Game.MessageLabel.Text)
        Assert.Equal("塔を登る", Game.TowerButton.Text)
        Game.Close()
    End Sub

    ''' <summary>
    ''' A fighter who only heals meets a nightfall draw on many floors; the retry stays on the same
    ''' floor with a new opponent.
    ''' </summary>
    <Fact>
    Public Sub TowerDrawRetriesTheSameFloor()
        Dim Retried As Boolean = False
        ' Opponents vary, so one run may not reach a retry, and up to 30 starts are tried. 600 HP
        ' counts as 300, filling the budget with no attack or speed, so this fighter can only
        ' heal.
        For Attempt As Integer = 1 To 30
            Dim Game As MainForm = StartWith(SaveLine(1, 0, "600/0/0/H", "200/100/100/N"))
            Press(Game.TowerButton)
            For Fight As Integer = 1 To 500
                ' The first message line names the floor before the fight, and after 仕切り直す it must
                ' be the same.
                Dim Floor As String = Game.MessageLabel.Text.Split(vbCr)(0)
                PressOn(Game.TurnSkipButton)
                If Game.SubButton.Text = "仕切り直す" Then
                    Press(Game.SubButton)
                    Assert.Equal(Floor, Game.MessageLabel.Text.Split(vbCr)(0))
                    Retried = True
                End If
                If Retried OrElse Game.SubButton.Text = "記録の確認" Then Exit For
                Press(Game.SubButton)
            Next
            Game.Close()
            If Retried Then Exit For
        Next
        Assert.True(Retried)
    End Sub

    <Fact>
    Public Sub StorySkipReturnsToTheTitle()
        Dim Game As MainForm = Start()
        Press(Game.StoryButton)
        ' After the first page the main button offers スキップ, which ends the story at once.
        Press(Game.SubButton)
        Assert.Equal("スキップ", Game.MainButton.Text)
        Press(Game.MainButton)
        Assert.Equal("フリーファイト", Game.MainButton.Text)
        Assert.False(Game.SubButton.Enabled)
        Press(Game.MainButton)
        Assert.Equal("戦闘開始！", Game.MessageLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub RulesShowMoreAfterTheFirstClear()
        ' The default form instance is passed so that the rules window opens from it with the
        ' clear flag set.
        Dim Game As MainForm = StartWith(SaveLine(1, 0, "200/100/100/N", "200/100/100/N"), My.Forms.MainForm)
        Press(Game.RuleButton)
        Dim Rules As RuleForm = Application.OpenForms.OfType(Of RuleForm)().Single()
        Press(Rules.HowToAbilityButton)
        Assert.EndsWith("弾丸：ダメージを受けていないかぎり、速度値が300%になる。", Rules.RuleLabel.Text)
        Press(Rules.HowToDetailButton)
        Assert.Contains("・能力「強奪」", Rules.RuleLabel.Text)
        Press(Rules.CloseButton)
        Game.Close()
    End Sub

    <Fact>
    Public Sub TowerOpponentsAreDescribedByTheirPortrait()
        Dim Game As MainForm = StartWith(SaveLine(1, 0, "200/100/100/N", "200/100/100/N"))
        Press(Game.TowerButton)
        ClickOn(Game.RNameLabel)
        Dim Lines As String() = Game.MessageLabel.Text.Split(vbCr)
        Assert.Equal("《" & Game.RNameLabel.Text & "》", Lines(0))
        ' The two characters after the first six of the picture path are read as the portrait
        ' number. Portraits up to 10 must get five lines of description, and others four.
        Dim Portrait As Integer = CInt(Game.EnemyPicture.ImageLocation.Substring(6, 2))
        Assert.Equal(If(Portrait <= 10, 5, 4), Lines.Length)
        Game.Close()
    End Sub

End Class
