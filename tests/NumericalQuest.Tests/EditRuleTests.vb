''' <summary>The rules of the status screen: its checks, input boxes and helper buttons.</summary>
Public Class EditRuleTests

    <Fact>
    Public Sub ConfirmRefusesNegativeAndTooLargeValues()
        ' Start gives a fresh folder without a save, so both fighters begin at 200 HP, 100 attack
        ' and 100 speed.
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        ' Three presses of minus 100 take the left attack from 100 to -200. Confirming must then
        ' show the negative-value box and keep the screen open, as the status button still reading
        ' 取り消し shows.
        Press(Game.LATminus100, 3)
        Assert.Equal("負の数値です。", Answer(Game.ToravelButton))
        Assert.Equal("取り消し", Game.StatusButton.Text)
        Press(Game.LATplus100, 3)
        ' Confirming accepts a right HP of 2000, far over the 300-point budget. Only 2002 is
        ' refused, as too large. An accepted confirm shows no box, so Answer returns an empty
        ' string.
        Answer(Game.RHPinputButton, "2002")
        Assert.Equal("値が大きすぎて処理できません。", Answer(Game.ToravelButton))
        Answer(Game.RHPinputButton, "2000")
        Assert.Equal("", Answer(Game.ToravelButton))
        Assert.Equal("ステータス変更", Game.StatusButton.Text)
        Assert.Equal("2000　/　2000", Game.RHpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub InputBoxesRefuseOddHpNegativeValuesAndLongNames()
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        ' Each refused input leaves its stat as it was, as the labels below check. The refused
        ' inputs are an odd HP, a negative speed, a non-number (which shows no box at all) and a
        ' seven-character name.
        Assert.Equal("割り振られた数値が整数でありません。" & vbCr & "HPは普通、偶数になります。", Answer(Game.LHPinputButton, "201"))
        Assert.Equal("負の数値です。", Answer(Game.LSPinputButton, "-4"))
        Assert.Equal("", Answer(Game.LATinputButton, "強い"))
        Answer(Game.RNAMEinputButton, "七文字の名前だ")
        Assert.Equal("200　/　200", Game.LHpLabel.Text)
        Assert.Equal("100　/　100", Game.LAtLabel.Text)
        Assert.Equal("100　/　100", Game.LSpLabel.Text)
        Assert.Equal("対戦相手", Game.RNameLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub CenterButtonsFillTheBudgetThenEmptyTheStat()
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        ' With the budget fully spent, the first press empties HP and frees 100 points, since 200
        ' HP costs half its value. The second press spends those 100 points as 200 HP.
        Press(Game.LHPcenter)
        Assert.Equal("0　/　0", Game.LHpLabel.Text)
        Assert.Equal("残量：100", Game.LBPleastLabel.Text)
        Press(Game.LHPcenter)
        Assert.Equal("200　/　200", Game.LHpLabel.Text)
        Assert.Equal("残量：0", Game.LBPleastLabel.Text)
        ' Speed, with nothing left, is emptied, freeing 100 points that the attack button then
        ' takes. HP's 100 points plus attack's 200 plus speed's 0 make the sum of 300.
        Press(Game.LSPcenter)
        Assert.Equal("0　/　0", Game.LSpLabel.Text)
        Press(Game.LATcenter)
        Assert.Equal("200　/　200", Game.LAtLabel.Text)
        Assert.Equal("合計：300", Game.LBPsumLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub AutoAllocateSpendsExactlyTheBudgetAndAutoNameNames()
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        ' The automatic split must use the whole 300 points and keep the right HP even.
        Press(Game.RALLautoButton)
        Assert.Equal("合計：300", Game.RBPsumLabel.Text)
        Assert.Equal(0, Current(Game.RHpLabel) Mod 2)
        ' The automatic name must differ from the default and be 2 to 7 characters long.
        Press(Game.LNAMEautoButton)
        Assert.NotEqual("桃太郎", Game.LNameLabel.Text)
        Assert.InRange(Game.LNameLabel.Text.Length, 2, 7)
        Game.Close()
    End Sub

    <Fact>
    Public Sub SwapTradesFightersNamesAndFaces()
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        ' Before the swap, the left attack becomes 110 and the right ability becomes D (防衛), so
        ' each change can be seen crossing sides along with the names and faces.
        Press(Game.LATplus10)
        Press(Game.RAbDButton)
        Press(Game.ReverseButton)
        Assert.Equal("100　/　100", Game.LAtLabel.Text)
        Assert.Equal("防衛", Game.LAbLabel.Text)
        Assert.Equal("110　/　110", Game.RAtLabel.Text)
        Assert.Equal("対戦相手", Game.LNameLabel.Text)
        Assert.Equal("桃太郎", Game.RNameLabel.Text)
        Assert.Equal("Data/P11.bmp", Game.LPicture.ImageLocation)
        Game.Close()
    End Sub

    <Fact>
    Public Sub FaceIsTakenOnlyWhenConfirmed()
        Dim Game As MainForm = Start()
        Press(Game.StatusButton)
        ' Cancel drops the face picked in the face group; Enter applies it and hides the group.
        Press(Game.LFaceChangeButton)
        ClickOn(Game.Face5Picture)
        Press(Game.FaceCancelButton)
        Assert.Equal("Data/P01.bmp", Game.LPicture.ImageLocation)
        Press(Game.RFaceChangeButton)
        ClickOn(Game.FaceE3Picture)
        Press(Game.FaceEnterButton)
        Assert.Equal("Data/E03.bmp", Game.RPicture.ImageLocation)
        Assert.False(Game.FaceGroup.Visible)
        Game.Close()
    End Sub

End Class
