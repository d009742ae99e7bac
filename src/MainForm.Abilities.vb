' Resolves the special abilities of the two combatants in a one-on-one battle, and sets up each
' new opponent on the journey. Left-side fields use the L prefix and right-side fields the R
' prefix. Most ability routines take Player 1 for the left side, 2 for the right and 3 for both at
' once. They read and write shared form state: the Max, Real and Default stat fields, the ability
' code strings, and the pending Damage and Damage2 values, where Damage2 carries the right side's
' hit when AttackPlayer is 3. Damage-dealing abilities pass their amount to Offset when the
' target's ability is "O", and ToravelStep loads the next enemy into the R fields before the
' battle starts.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Player 1 takes the right side's ability and Player 2 takes the left's, leaving the loser
    ''' with "N", the same code AbilityErase writes. Nothing happens if the loser already holds "N".
    ''' </summary>
    Private Sub Usurp(Player As Long)
        Select Case Player
            Case 1
                If RRealAb <> "N" Then
                    ' Only the first character is copied, so a code such as "JJ" arrives as "J".
                    LRealAb = RRealAb.Substring(0, 1)
                    RRealAb = "N"
                    SentenceWrite(LName & "は" & RName & "の能力を奪い取った。")
                End If
            Case 2
                If LRealAb <> "N" Then
                    RRealAb = LRealAb.Substring(0, 1)
                    LRealAb = "N"
                    SentenceWrite(RName & "は" & LName & "の能力を奪い取った。")
                End If
            ' With Player 3 neither ability code changes; only the log line is written.
            Case 3
                SentenceWrite("お互いに能力を奪い取った。")
        End Select

    End Sub
    ''' <summary>
    ''' Deals a flat 20 percent of the opponent's maximum HP straight to current HP. It ignores
    ''' attack and the pending Damage values.
    ''' </summary>
    Private Sub Magic(Player As Long)
        Select Case Player
            Case 1
                Dim MagicDamage As Long
                ' Rounded up: a maximum HP of 143 gives 28.6, so 29 points are taken.
                MagicDamage = Math.Ceiling(RMaxHp * 0.2)
                RRealHp -= MagicDamage
                SentenceWrite(LName & "は魔法で" & RName & "のHPを" & MagicDamage & "点減らした。")

                ' The target gets the loss back through Offset only while its maximum speed is
                ' above zero and can pay for it.
                If RRealAb = "O" And RMaxSp > 0 Then
                    Call Offset(2, MagicDamage)
                End If
            Case 2
                Dim MagicDamage As Long
                MagicDamage = Math.Ceiling(LMaxHp * 0.2)
                LRealHp -= MagicDamage
                SentenceWrite(RName & "は魔法で" & LName & "のHPを" & MagicDamage & "点減らした。")

                If LRealAb = "O" And LMaxSp > 0 Then
                    Call Offset(1, MagicDamage)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Charges the attacking side half of its own pending hit, rounded up, so this must run once
    ''' Damage or Damage2 holds the final amount. A hit of 45 costs 23 HP.
    ''' </summary>
    Private Sub Berserker(Player As Long)
        Dim RecoilDamage As Long
        RecoilDamage = Damage
        Select Case Player
            Case 1
                RecoilDamage = Math.Ceiling(RecoilDamage * 0.5)
                LRealHp -= RecoilDamage
                SentenceWrite(LName & "は反動で" & RecoilDamage & "点のダメージを受けた。")
            Case 2
                ' When both sides attack together, the right side's hit is in Damage2, while
                ' Damage belongs to the left side.
                If AttackPlayer = 3 Then
                    RecoilDamage = Damage2
                End If
                RecoilDamage = Math.Ceiling(RecoilDamage * 0.5)
                RRealHp -= RecoilDamage
                SentenceWrite(RName & "は反動で" & RecoilDamage & "点のダメージを受けた。")
        End Select
    End Sub
    ''' <summary>
    ''' Swaps the opponent's maximum attack and maximum speed through a temporary. It then sets the
    ''' caller's own ability to "N", so the swap happens once.
    ''' </summary>
    Private Sub Xenogenetic(Player As Long)
        Dim TransferSpace As Long
        Select Case Player
            Case 1
                TransferSpace = RMaxAt
                RMaxAt = RMaxSp
                RMaxSp = TransferSpace
                SentenceWrite(LName & "は" & RName & "の攻撃値と速度値を入れ替えた。")
                LRealAb = "N"
            Case 2
                TransferSpace = LMaxAt
                LMaxAt = LMaxSp
                LMaxSp = TransferSpace
                SentenceWrite(RName & "は" & LName & "の攻撃値と速度値を入れ替えた。")
                RRealAb = "N"
        End Select
    End Sub
    ''' <summary>
    ''' Adds a speed lead to the pending hit. Case 1 uses the left side's lead over the right; with
    ''' speeds of 90 and 60, Damage grows by 30. No lead adds nothing.
    ''' </summary>
    Private Sub Confuse(Player As Long)
        Select Case Player
            Case 1
                If LRealSp > RRealSp Then
                    Damage += LRealSp - RRealSp
                End If
            Case 2
                ' The right side's bonus goes to Damage when only it attacks and to Damage2 when
                ' both attack. Any other AttackPlayer value leaves both unchanged.
                If AttackPlayer = 2 And RRealSp > LRealSp Then
                    Damage += RRealSp - LRealSp
                End If
                If AttackPlayer = 3 And RRealSp > LRealSp Then
                    Damage2 += RRealSp - LRealSp
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Works like Confuse but uses the gap in current HP: at 150 against 110, the pending hit grows
    ''' by 40.
    ''' </summary>
    Private Sub Trample(Player As Long)
        Select Case Player
            Case 1
                If LRealHp > RRealHp Then
                    Damage += LRealHp - RRealHp
                End If
            Case 2
                If AttackPlayer = 2 And RRealHp > LRealHp Then
                    Damage += RRealHp - LRealHp
                End If
                If AttackPlayer = 3 And RRealHp > LRealHp Then
                    Damage2 += RRealHp - LRealHp
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Cuts the pending hit to 70 percent, rounded up, so 45 becomes 32 (31.5 rounded up) and 1
    ''' stays 1. It picks Damage or Damage2 by the same AttackPlayer rule as Confuse and Trample.
    ''' </summary>
    Private Sub Defence(Player As Long)
        Select Case Player
            Case 1
                Damage = Math.Ceiling(Damage * 0.7)
            Case 2
                If AttackPlayer = 2 Then
                    Damage = Math.Ceiling(Damage * 0.7)
                End If
                If AttackPlayer = 3 Then
                    Damage2 = Math.Ceiling(Damage2 * 0.7)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' For Player 1 the pending Damage shrinks by how far the right side's speed exceeds the
    ''' left's; for Player 2 it shrinks by the left side's lead. Yell applies this same reduction
    ''' when its target holds "V".
    ''' </summary>
    Private Sub Vigilance(Player As Long)
        Select Case Player
            Case 1
                If RRealSp > LRealSp Then
                    Damage -= RRealSp - LRealSp
                    ' A speed gap of 25 against a pending 10 would give -15, which is floored to
                    ' 0.
                    If Damage < 0 Then
                        Damage = 0
                    End If
                End If
            Case 2
                If LRealSp > RRealSp Then
                    Damage -= LRealSp - RRealSp
                    If Damage < 0 Then
                        Damage = 0
                    End If
                End If
        End Select
    End Sub
    Private Sub PreUsurp(Player As Long)
        Select Case Player
            Case 1
                If RRealAb <> "N" Then
                    Damage = Math.Ceiling(Damage * 1)
                End If
            Case 2
                If AttackPlayer = 2 And RRealHp > LRealHp Then
                    Damage = Math.Ceiling(Damage * 1)
                End If
                If AttackPlayer = 3 And RRealHp > LRealHp Then
                    Damage2 = Math.Ceiling(Damage2 * 1)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Sets the chosen side's ability to "N", or both sides' with Player 3.
    ''' </summary>
    Private Sub AbilityErase(Player As Long)
        Select Case Player
            Case 1
                RRealAb = "N"
                SentenceWrite(LName & "は" & RName & "の能力を消し去った。")
            Case 2
                LRealAb = "N"
                SentenceWrite(RName & "は" & LName & "の能力を消し去った。")
            Case 3
                RRealAb = "N"
                LRealAb = "N"
                SentenceWrite("互いに能力を消し去り合った。")
        End Select
        ' Runs after the codes have changed, so it works from the updated abilities.
        Call ParameterCalculation()
    End Sub
    ''' <summary>
    ''' A shout that hits outside the normal attack. Each hit is worked out separately here, with
    ''' the target's "D" and "V" codes applied inline rather than through Defence and Vigilance.
    ''' </summary>
    Private Sub Yell(Player As Long)
        Select Case Player
            Case 1
                Dim YellDamage As Long
                ' Takes 20 percent of current attack, rounded up: 90 attack gives 18. A "D" target
                ' cuts that to 13 (12.6 rounded up).
                YellDamage = Math.Ceiling(LRealAt * 0.2)
                If RRealAb = "D" Then
                    YellDamage = Math.Ceiling(YellDamage * 0.7)
                End If
                If RRealAb = "V" And RRealSp > LRealSp Then
                    YellDamage -= RRealSp - LRealSp
                    If YellDamage < 0 Then
                        YellDamage = 0
                    End If
                End If
                RRealHp -= YellDamage
                SentenceWrite(LName & "は怒声を飛ばし、" & RName & "に" & YellDamage & "点のダメージを与えた。")
                ' Offset is checked after the HP loss and the log line, using the shout's final
                ' amount.
                If RRealAb = "O" And RMaxSp > 0 Then
                    Call Offset(2, YellDamage)
                End If
            Case 2
                Dim YellDamage As Long
                YellDamage = Math.Ceiling(RRealAt * 0.2)
                If LRealAb = "D" Then
                    YellDamage = Math.Ceiling(YellDamage * 0.7)
                End If
                If LRealAb = "V" And LRealSp > RRealSp Then
                    YellDamage -= LRealSp - RRealSp
                    If YellDamage < 0 Then
                        YellDamage = 0
                    End If
                End If
                LRealHp -= YellDamage
                SentenceWrite(RName & "は怒声を飛ばし、" & LName & "に" & YellDamage & "点のダメージを与えた。")
                If LRealAb = "O" And LMaxSp > 0 Then
                    Call Offset(1, YellDamage)
                End If
            ' The left shout resolves in full, Offset included, before the right shout is computed
            ' and logged.
            Case 3
                Dim YellDamage1 As Long
                Dim YellDamage2 As Long
                YellDamage1 = Math.Ceiling(LRealAt * 0.2)
                If RRealAb = "D" Then
                    YellDamage1 = Math.Ceiling(YellDamage1 * 0.7)
                End If
                If RRealAb = "V" And RRealSp > LRealSp Then
                    YellDamage1 -= RRealSp - LRealSp
                    If YellDamage1 < 0 Then
                        YellDamage1 = 0
                    End If
                End If
                RRealHp -= YellDamage1
                SentenceWrite(LName & "は怒声を飛ばし、" & RName & "に" & YellDamage1 & "点のダメージを与えた。")
                If RRealAb = "O" And RMaxSp > 0 Then
                    Call Offset(2, YellDamage1)
                End If
                YellDamage2 = Math.Ceiling(RRealAt * 0.2)
                If LRealAb = "D" Then
                    YellDamage2 = Math.Ceiling(YellDamage2 * 0.7)
                End If
                If LRealAb = "V" And LRealSp > RRealSp Then
                    YellDamage2 -= LRealSp - RRealSp
                    If YellDamage2 < 0 Then
                        YellDamage2 = 0
                    End If
                End If
                LRealHp -= YellDamage2
                SentenceWrite("同時に" & RName & "も怒声を飛ばし、" & LName & "に" & YellDamage2 & "点のダメージを与えた。")
                If LRealAb = "O" And LMaxSp > 0 Then
                    Call Offset(1, YellDamage2)
                End If
        End Select
        ' Runs for every Player value once the HP changes are finished.
        Call ParameterCalculation()
    End Sub
    ''' <summary>
    ''' Restores 20 percent of the side's maximum HP, rounded up, and reports only the HP actually
    ''' gained.
    ''' </summary>
    Private Sub Heal(Player As Long)
        Select Case Player
            Case 1
                Dim HealDamage As Long
                HealDamage = Math.Ceiling(LMaxHp * 0.2)
                LRealHp += HealDamage
                ' Caps HP at the maximum: at 180 of 200, the 40-point heal overshoots by 20, so HP
                ' ends at 200 and 20 is reported.
                If LRealHp > LMaxHp Then
                    HealDamage -= LRealHp - LMaxHp
                    LRealHp = LMaxHp
                End If
                SentenceWrite(LName & "のHPが" & HealDamage & "点回復した。")
            Case 2
                Dim HealDamage As Long
                HealDamage = Math.Ceiling(RMaxHp * 0.2)
                RRealHp += HealDamage
                If RRealHp > RMaxHp Then
                    HealDamage -= RRealHp - RMaxHp
                    RRealHp = RMaxHp
                End If
                SentenceWrite(RName & "のHPが" & HealDamage & "点回復した。")
        End Select
    End Sub
    ''' <summary>
    ''' Adds a full maximum's worth of HP, which the cap turns into a refill to maximum. It then
    ''' sets the ability to "N", so it works once.
    ''' </summary>
    Private Sub Kicker(Player As Long)
        Select Case Player
            Case 1
                ' The check is strictly below half: at 100 of 200 nothing happens, while at 99 the
                ' side heals 101.
                If LRealHp < LMaxHp * 0.5 Then
                    Dim HealDamage As Long
                    HealDamage = Math.Ceiling(LMaxHp * 1)
                    LRealHp += HealDamage
                    If LRealHp > LMaxHp Then
                        HealDamage -= LRealHp - LMaxHp
                        LRealHp = LMaxHp
                    End If
                    SentenceWrite(LName & "のHPが" & HealDamage & "点回復した。")
                    LRealAb = "N"
                End If
            Case 2
                If RRealHp < RMaxHp * 0.5 Then
                    Dim HealDamage As Long
                    HealDamage = Math.Ceiling(RMaxHp * 1)
                    RRealHp += HealDamage
                    If RRealHp > RMaxHp Then
                        HealDamage -= RRealHp - RMaxHp
                        RRealHp = RMaxHp
                    End If
                    SentenceWrite(RName & "のHPが" & HealDamage & "点回復した。")
                    RRealAb = "N"
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Works in two stages keyed on the caster's own code. A plain "J" is only armed and becomes
    ''' "JJ" with no damage. Any other code strikes the opponent.
    ''' </summary>
    Private Sub Jinx(Player As Long)
        Select Case Player
            Case 1
                If LRealAb = "J" Then
                    LRealAb = "JJ"
                    SentenceWrite(LName & "は禍を予言した。")
                Else
                    Dim JinxDamage As Long
                    ' Takes 35 percent of the target's maximum HP, rounded up: 140 gives 49.
                    JinxDamage = Math.Ceiling(RMaxHp * 0.35)
                    RRealHp -= JinxDamage
                    SentenceWrite(RName & "は禍を受け、HPを" & JinxDamage & "点失った。")
                    If RRealAb = "O" And RMaxSp > 0 Then
                        Call Offset(2, JinxDamage)
                    End If
                End If
            Case 2
                If RRealAb = "J" Then
                    RRealAb = "JJ"
                    SentenceWrite(RName & "は禍を予言した。")
                Else
                    Dim JinxDamage As Long
                    JinxDamage = Math.Ceiling(LMaxHp * 0.35)
                    LRealHp -= JinxDamage
                    SentenceWrite(LName & "は禍を受け、HPを" & JinxDamage & "点失った。")
                    If LRealAb = "O" And LMaxSp > 0 Then
                        Call Offset(1, JinxDamage)
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Sets current HP to half of maximum, rounded up, whatever it was before, and clears the
    ''' ability so it applies once. A maximum of 151 gives 76.
    ''' </summary>
    Private Sub Revival(Player As Long)
        Select Case Player
            Case 1
                LRealHp = Math.Ceiling(LMaxHp * 0.5)
                SentenceWrite(LName & "は力尽きそうになったが復活した。")
                LRealAb = "N"
            Case 2
                RRealHp = Math.Ceiling(RMaxHp * 0.5)
                SentenceWrite(RName & "は力尽きそうになったが復活した。")
                RRealAb = "N"
        End Select
    End Sub
    Private Sub Imitation(Player As Long)
        Select Case Player
            Case 1
                ' Runs only if at least one of the caller's maximums is below the opponent's. Each
                ' lower one is raised to match, higher ones are kept, and the ability is then
                ' cleared.
                If LMaxHp < RMaxHp Or LMaxAt < RMaxAt Or LMaxSp < RMaxSp Then
                    Dim Message As String
                    Dim Flag As Long
                    Message = LName & "は" & RName & "の"
                    If LMaxHp < RMaxHp Then
                        Dim Change As Long
                        Change = RMaxHp - LMaxHp
                        LMaxHp = RMaxHp
                        ' Current HP rises by the same amount as the maximum, so damage already
                        ' taken is kept: 120/150 against an opponent maximum of 180 becomes
                        ' 150/180.
                        LRealHp += Change
                        Message &= "最大HP"
                        Flag = 1
                    End If
                    If LMaxAt < RMaxAt Then
                        ' Flag starts at 0 on each call, so the joiner "と、" goes only between
                        ' copied items. Copying attack also sets it for the speed item.
                        If Flag = 1 Then
                            Message &= "と、"
                        End If
                        LMaxAt = RMaxAt
                        Message &= "基本の攻撃値"
                        Flag = 1
                    End If
                    If LMaxSp < RMaxSp Then
                        If Flag = 1 Then
                            Message &= "と、"
                        End If
                        LMaxSp = RMaxSp
                        Message &= "基本の速度値"
                    End If
                    SentenceWrite(Message & "をコピーした。")
                    LRealAb = "N"
                End If
            Case 2
                If RMaxHp < LMaxHp Or RMaxAt < LMaxAt Or RMaxSp < LMaxSp Then
                    Dim Message As String
                    Dim Flag As Long
                    Message = RName & "は" & LName & "の"
                    If RMaxHp < LMaxHp Then
                        Dim Change As Long
                        Change = LMaxHp - RMaxHp
                        RMaxHp = LMaxHp
                        RRealHp += Change
                        Message &= "最大HP"
                        Flag = 1
                    End If
                    If RMaxAt < LMaxAt Then
                        If Flag = 1 Then
                            Message &= "と、"
                        End If
                        RMaxAt = LMaxAt
                        Message &= "基本の攻撃値"
                        Flag = 1
                    End If
                    If RMaxSp < LMaxSp Then
                        If Flag = 1 Then
                            Message &= "と、"
                        End If
                        RMaxSp = LMaxSp
                        Message &= "基本の速度値"
                    End If
                    SentenceWrite(Message & "をコピーした。")
                    RRealAb = "N"
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Turns damage just taken back into HP, paid for out of the side's maximum speed. The Damage
    ''' parameter shadows the form field of the same name, so the pending attack values are not
    ''' changed.
    ''' </summary>
    Private Sub Offset(Player As Long, Damage As Long)
        Select Case Player
            Case 1
                ' With 30 damage and 50 maximum speed, all 30 HP returns and 20 speed remains.
                ' With 30 damage and 20 maximum speed, the else branch restores only 20 HP and
                ' leaves maximum speed at 0.
                If Damage <= LMaxSp Then
                    LRealHp += Damage
                    LMaxSp -= Damage
                Else
                    Damage = LMaxSp
                    LMaxSp = 0
                    LRealHp += Damage
                End If
            Case 2
                If Damage <= RMaxSp Then
                    RRealHp += Damage
                    RMaxSp -= Damage
                Else
                    Damage = RMaxSp
                    RMaxSp = 0
                    RRealHp += Damage
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Advances the journey one step: it normalises the left side's ability code, picks the next
    ''' enemy, rolls its stats, and loads them into every right-side field before the battle is
    ''' opened.
    ''' </summary>
    Private Sub ToravelStep()
        ButtonSwitch("ToravelStep")

        '煩雑化防止のために能力を文字列一文字に短縮する
        If LRealAb.Substring(0, 1) = "G" Then
            LRealAb = "G"
        End If

        ' A default ability starting with "J" resets the real code to "J" on every step, which
        ' re-arms Jinx after it became "JJ".
        If LDefaultAb.Substring(0, 1) = "J" Then
            LRealAb = "J"
        End If

        ' The first step shuffles the nine regular enemies once; later steps walk through that
        ' same order.
        If StepTimes = 0 Then
            EnemyOrder = {"Werewolf", "Dog", "Bear", "Dragon", "Faerie", "Horse", "Gargoyle", "Eagle", "Monkey"}
            ' Sorting by a fresh Guid for each element gives a random permutation.
            EnemyOrder = EnemyOrder.OrderBy(Function(i) Guid.NewGuid).ToArray()
            EnemyPicture.Visible = True
        End If
        StepTimes += 1

        ' Per-battle state is cleared before the new enemy is built.
        Fase = 0
        OneThousantDaysFlag = 0
        Dim EnemyType As String
        Dim EnemyName As String
        Dim EnemyAbility As String
        Dim EnemyHp As Long
        Dim EnemyAt As Long
        Dim EnemySp As Long
        EnemyType = "Null"
        EnemyName = "Null"
        EnemyAbility = "N"

        ' Steps 1 to 9 take the shuffled enemies in turn, and steps 10 and 11 take fixed enemies.
        ' From step 12 on no case matches, so the right side gets the name "Null", ability "N" and
        ' zero stats.
        If StepTimes < 10 Then
            EnemyType = EnemyOrder(StepTimes - 1)
        End If

        If StepTimes = 10 Then
            EnemyType = "EvilLoad"
        End If

        If StepTimes = 11 Then
            EnemyType = "TheWorld"
        End If

        ' Random.Next excludes its upper bound, so Next(80, 101) yields 80 to 100.
        Dim RandomObj As New Random

        Select Case EnemyType
            Case "Werewolf"
                EnemyName = "狼男"
                EnemyAt = RandomObj.Next(80, 101)
                EnemySp = RandomObj.Next(45, 66)
                EnemyAbility = "F"
                ' HP is what remains of a 200 budget after attack and speed, doubled: attack 90
                ' and speed 55 give (200 - 145) * 2 = 110.
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E01.bmp"
            Case "Dog"
                EnemyName = "狂犬"
                EnemyAt = RandomObj.Next(66, 81)
                EnemySp = RandomObj.Next(96, 111)
                EnemyAbility = "B"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E02.bmp"
            Case "Bear"
                EnemyName = "怒り熊"
                EnemyAt = RandomObj.Next(50, 71)
                EnemySp = RandomObj.Next(85, 96)
                EnemyAbility = "Q"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E03.bmp"
            Case "Dragon"
                EnemyName = "ドラゴン"
                EnemyAt = RandomObj.Next(110, 131)
                EnemySp = RandomObj.Next(6, 26)
                EnemyAbility = "W"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E04.bmp"
            Case "Faerie"
                EnemyName = "妖精"
                EnemyAt = RandomObj.Next(70, 86)
                EnemySp = RandomObj.Next(90, 111)
                EnemyAbility = "M"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E05.bmp"
            Case "Horse"
                EnemyName = "暴れ馬"
                EnemyAt = RandomObj.Next(30, 51)
                EnemySp = RandomObj.Next(110, 126)
                EnemyAbility = "S"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E06.bmp"
            Case "Gargoyle"
                EnemyName = "ガーゴイル"
                EnemyAt = RandomObj.Next(75, 96)
                EnemySp = RandomObj.Next(1, 21)
                EnemyAbility = "D"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E07.bmp"
            Case "Eagle"
                EnemyName = "大鷲"
                ' Speed 130 to 150 with attack 30 to 49 leaves this enemy between 2 and 80 HP.
                EnemyAt = RandomObj.Next(30, 50)
                EnemySp = RandomObj.Next(130, 151)
                EnemyAbility = "C"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E08.bmp"
            Case "Monkey"
                EnemyName = "猿人間"
                EnemyAt = RandomObj.Next(65, 86)
                EnemySp = RandomObj.Next(65, 86)
                EnemyAbility = "G"
                EnemyHp = (200 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E09.bmp"
            Case "EvilLoad"
                EnemyName = "魔王"
                EnemyAt = RandomObj.Next(100, 121)
                EnemySp = RandomObj.Next(100, 121)
                EnemyAbility = "R"
                ' Uses a 330 budget instead; attack and speed of 100 to 120 each give 180 to 260
                ' HP.
                EnemyHp = (330 - (EnemyAt + EnemySp)) * 2
                EnemyPicture.ImageLocation = "Data/E10.bmp"
            ' Fixed stats. This case also swaps the background image and hides EnemyPicture and
            ' RPicture.
            Case "TheWorld"
                EnemyName = "世界"
                EnemyAt = 200
                EnemySp = 200
                EnemyAbility = "E"
                EnemyHp = 300
                BackGroundPicture.ImageLocation = "Data/B2.bmp"
                EnemyPicture.Visible = False
                RPicture.Visible = False
        End Select

        ' The enemy values fill the Max, Real and Default fields alike, so every right-side stat
        ' starts equal to its base.
        RName = EnemyName
        RNameLabel.Text = EnemyName
        RMaxHp = EnemyHp
        RRealHp = EnemyHp
        RDefaultHp = EnemyHp
        RMaxAt = EnemyAt
        RRealAt = EnemyAt
        RDefaultAt = EnemyAt
        RMaxSp = EnemySp
        RRealSp = EnemySp
        RDefaultSp = EnemySp
        RMaxAb = EnemyAbility
        RRealAb = EnemyAbility
        RDefaultAb = EnemyAbility

        ' SoftReset runs only after the right side is fully loaded.
        Call SoftReset()

        SentenceWrite(RName & "が現れた！")
        ' Sets GameMode to 1, refreshes the buttons, and relabels the main button to start the
        ' battle before the images are redrawn.
        GameMode = 1
        ButtonSwitch("ToravelStep")
        MainButton.Text = "戦闘開始"
        Call ImageWrite()
    End Sub

End Class
