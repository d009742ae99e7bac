''' <summary>The rules a fight rests on: stats falling with HP, the abilities, and nightfall.</summary>
Public Class FightRuleTests

    ''' <summary>
    ''' The right fighter, faster than anyone, strikes first for 99 and leaves the left one 101 of
    ''' 200 HP: attack and speed fall with HP and round up, unless the ability says otherwise.
    ''' </summary>
    <Theory>
    <InlineData("N", "100　/　100", "51　/　100", "51　/　100")>
    <InlineData("W", "100　/　100", "100　/　100", "51　/　100")>
    <InlineData("B", "100　/　100", "150　/　100", "51　/　100")>
    <InlineData("S", "100　/　100", "76　/　100", "76　/　100")>
    <InlineData("Q", "120　/　100", "51　/　100", "120　/　100")>
    <InlineData("Z", "300　/　100", "51　/　100", "51　/　100")>
    Public Sub AttackAndSpeedFollowHp(Ability As String, SpeedBefore As String, AttackAfter As String, SpeedAfter As String)
        ' The save gives the left fighter 200 HP with 100 attack and speed, and the right one 99
        ' attack and 301 speed, so the right moves first. After its blow the left has 101 of 200
        ' HP: 100 × 101 / 200 = 50.5, rounded up to 51.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/100/" & Ability, "200/99/301/N"))
        Assert.Equal(SpeedBefore, Game.LSpLabel.Text)
        ' The first press starts the battle; the second plays the right fighter's strike, whose 99
        ' damage equals its full attack.
        Press(Game.MainButton, 2)
        Assert.Equal("対戦相手は桃太郎に99点のダメージを与えた。", Game.MessageLabel.Text)
        Assert.Equal("101　/　200", Game.LHpLabel.Text)
        Assert.Equal(AttackAfter, Game.LAtLabel.Text)
        Assert.Equal(SpeedAfter, Game.LSpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub GrowthMultipliesAttackAndSpeedUpToG99()
        ' The left fighter has no attack and the right only 1, so the left loses 1 HP a turn and
        ' the fight runs on. After one turn the left speed is ceil(100 × 199 / 200) = 100, doubled
        ' to 200.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/0/100/G", "200/1/100/N"))
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Assert.EndsWith("桃太郎は成長し、2倍調子になった。", Game.MessageLabel.Text)
        Assert.Equal("200　/　100", Game.LSpLabel.Text)
        Dim Turns As Integer = 1
        ' The loop stops at the message that growth can rise no further, with 120 turns as a
        ' guard; that message must first come in turn 99.
        Do Until Game.MessageLabel.Text.Contains("桃太郎の調子はこれ以上上がらない。") OrElse Turns = 120
            Press(Game.TurnSkipButton)
            Turns += 1
        Loop
        Assert.Equal(99, Turns)
        Press(Game.TurnSkipButton)
        Assert.Contains("桃太郎の調子はこれ以上上がらない。", Game.MessageLabel.Text)
        Assert.Equal("成長", Game.LAbLabel.Text)
        ' With base speed 100 and a max HP of 200, the HP-scaled speed is ceil(HP / 2), and the
        ' capped growth multiplies it by 99.
        Assert.Equal(CLng(Math.Ceiling(Current(Game.LHpLabel) / 2)) * 99, Current(Game.LSpLabel))
        Game.Close()
    End Sub

    <Fact>
    Public Sub AbsorbNeverHealsAboveMax()
        ' Speed 101 lets the left strike first. In turn one it deals 100 at full HP and heals 0,
        ' and the right, at 100 of 200, hits back for 50. In turn two the left deals 75 but only
        ' 50 HP are missing, so it heals 50; the right, at 25 HP, hits back for ceil(12.5) = 13,
        ' leaving 187.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/101/A", "200/100/100/N"))
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Assert.Contains("桃太郎のHPが0点回復した。", Game.MessageLabel.Text)
        Assert.Equal("150　/　200", Game.LHpLabel.Text)
        Press(Game.TurnSkipButton)
        Assert.Contains("桃太郎のHPが50点回復した。", Game.MessageLabel.Text)
        Assert.Equal("187　/　200", Game.LHpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub HealNeverHealsAboveMax()
        ' The right fighter's 10-point blow is healed back by the 10 shown last in the turn, and
        ' HP ends at 200, not above.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/100/H", "200/10/100/N"))
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Assert.EndsWith("桃太郎のHPが10点回復した。", Game.MessageLabel.Text)
        Assert.Equal("200　/　200", Game.LHpLabel.Text)
        Game.Close()
    End Sub

    ''' <summary>The blow of 45 is paid back from base speed, never more than the speed left.</summary>
    <Theory>
    <InlineData(100, "200　/　200", "55　/　55")>
    <InlineData(30, "185　/　200", "0　/　0")>
    Public Sub EvasionRefundsNoMoreThanTheSpeedLeft(Speed As Integer, Hp As String, SpeedAfter As String)
        ' The right fighter's 45 strikes first. With speed 100, all 45 are paid from speed,
        ' leaving 55 as both current and base speed, and HP is untouched. With speed 30, only 30
        ' can be paid; the other 15 hit HP, leaving 185 and speed 0.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/" & Speed & "/O", "200/45/301/N"))
        Press(Game.MainButton, 2)
        Assert.Equal(Hp, Game.LHpLabel.Text)
        Assert.Equal(SpeedAfter, Game.LSpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub GutsHealsOnlyBelowHalfAndOnce()
        ' Turn one takes 99 of 200, leaving 101, which is still half or more, so nothing heals.
        ' Turn two takes 99 more, leaving 2. The heal of 198 restores 200 and uses the ability up.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/0/100/K", "200/99/101/N"))
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Assert.Equal("101　/　200", Game.LHpLabel.Text)
        Assert.Equal("根性", Game.LAbLabel.Text)
        Press(Game.TurnSkipButton)
        Assert.EndsWith("桃太郎のHPが198点回復した。", Game.MessageLabel.Text)
        Assert.Equal("200　/　200", Game.LHpLabel.Text)
        Assert.Equal("根性 → 無", Game.LAbLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub RevivalWorksOnce()
        ' A 250-point blow would fell the left fighter at once, but revival leaves it at 100, half
        ' its HP. Within the next two turn skips, another 250-point blow fells it for good.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/0/100/R", "200/250/101/N"))
        Press(Game.MainButton, 2)
        Assert.EndsWith("桃太郎は力尽きそうになったが復活した。", Game.MessageLabel.Text)
        Assert.Equal("100　/　200", Game.LHpLabel.Text)
        Assert.Equal("蘇生 → 無", Game.LAbLabel.Text)
        Press(Game.TurnSkipButton, 2)
        Assert.EndsWith("桃太郎は力尽きた。", Game.MessageLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub JinxArmsInTheFirstTurnAndStrikesAfter()
        ' Both fighters have no attack, so only the jinx can do harm: nothing happens in the first
        ' turn, then 70 comes off the right fighter's 200 in the second.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/0/100/J", "200/0/100/N"))
        Press(Game.MainButton)
        Press(Game.TurnSkipButton)
        Assert.EndsWith("桃太郎は禍を予言した。", Game.MessageLabel.Text)
        Assert.Equal("200　/　200", Game.RHpLabel.Text)
        Press(Game.TurnSkipButton)
        Assert.EndsWith("対戦相手は禍を受け、HPを70点失った。", Game.MessageLabel.Text)
        Assert.Equal("130　/　200", Game.RHpLabel.Text)
        Game.Close()
    End Sub

    <Fact>
    Public Sub EraseTakesTheAbilityAtTheStartOfTheTurn()
        ' Ability B shows at once, with the right attack at 150 of base 100. Erasing the ability
        ' in the first turn brings the attack back to 100.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/100/100/E", "200/100/100/B"))
        Assert.Equal("150　/　100", Game.RAtLabel.Text)
        Press(Game.MainButton, 2)
        Assert.Equal("桃太郎は対戦相手の能力を消し去った。", Game.MessageLabel.Text)
        Assert.Equal("狂気 → 無", Game.RAbLabel.Text)
        Assert.Equal("100　/　100", Game.RAtLabel.Text)
        Game.Close()
    End Sub

    ''' <summary>Blows of 1 end this battle only after 200 turns: it is played on past the tenth.</summary>
    <Fact>
    Public Sub ABattleThatWillEndIsNotCalledOff()
        ' One start press and twelve turns of 1-point blows leave each fighter at 200 − 12 = 188,
        ' and nightfall must not have been announced.
        Dim Game As MainForm = StartWith(SaveLine(0, 0, "200/1/100/N", "200/1/100/N"))
        Press(Game.MainButton)
        Press(Game.TurnSkipButton, 12)
        Assert.DoesNotContain("日が暮れた。", Game.MessageLabel.Text)
        Assert.Equal("188　/　200", Game.LHpLabel.Text)
        Assert.Equal("188　/　200", Game.RHpLabel.Text)
        Game.Close()
    End Sub

End Class
