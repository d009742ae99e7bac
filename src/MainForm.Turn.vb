' Runs one turn of a battle between a left and a right fighter, and applies the ability effects
' that the turn triggers. Each fighter's ability is a short code held in LRealAb or RRealAb.
' StartTurnFase gives the attack to whichever fighter has the higher speed. AttackPlayer is 3 on a
' speed tie, and then both fighters act at the same time. The phases then run in order: imitation,
' pre-attack, attack, after-attack and end of turn. Each phase advances the shared Fase counter
' and passes its results through the fields PAt, PAb, DPAb, Damage and Damage2. A phase chains
' straight into FaseSelect only while Sentence is empty.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "ゲームサブルーチン"
    Private Sub EndCheck()
        ' At Fase 9, the turn is kept going if the attacker's ability is one that AfterAttackFase
        ' acts on. A "U" ability only counts when the defender's ability is not "N".
        If Fase = 9 AndAlso ((PAb = "A" Or PAb = "B" Or PAb = "F" Or PAb.Substring(0, 1) = "G" Or PAb = "L" Or PAb = "M" Or PAb = "P" Or PAb = "X") OrElse (PAb = "U" And DPAb <> "N")) Then Exit Sub
        ' H, J and JJ are handled in EndTurnFase, so the turn is not ended while either fighter
        ' has one of them. A "K" ability only counts while that fighter's HP is below half its
        ' maximum: with a maximum of 10, HP 4 keeps the turn going and HP 5 does not.
        If (Fase = 9 Or Fase = 10) AndAlso ((LRealAb = "H" Or LRealAb = "J" Or LRealAb = "JJ" Or RRealAb = "H" Or RRealAb = "J" Or RRealAb = "JJ") OrElse (LRealAb = "K" And LRealHp < LMaxHp * 0.5) OrElse (RRealAb = "K" And RRealHp < RMaxHp * 0.5)) Then Exit Sub
        If (AttackPlayer = 3 And Fase = 5) AndAlso ((LRealAb = "H" Or LRealAb = "J" Or LRealAb = "JJ" Or RRealAb = "H" Or RRealAb = "J" Or RRealAb = "JJ") OrElse (LRealAb = "K" And LRealHp < LMaxHp * 0.5) OrElse (RRealAb = "K" And RRealHp < RMaxHp * 0.5)) Then Exit Sub
        ' On a speed tie at Fase 4, either fighter's after-attack ability keeps the turn alive. A
        ' "U" ability only counts when the other fighter's ability is not "N".
        If Fase = 4 And AttackPlayer = 3 Then
            If (LRealAb = "A" Or LRealAb = "B" Or LRealAb = "F" Or LRealAb.Substring(0, 1) = "G" Or LRealAb = "L" Or LRealAb = "M" Or LRealAb = "P" Or LRealAb = "X" Or
               RRealAb = "A" Or RRealAb = "B" Or RRealAb = "F" Or RRealAb.Substring(0, 1) = "G" Or RRealAb = "L" Or RRealAb = "M" Or RRealAb = "P" Or RRealAb = "X") OrElse
               (LRealAb = "U" And RRealAb <> "N") OrElse (RRealAb = "U" And LRealAb <> "N") Then Exit Sub
        End If
        ' A requested turn skip keeps Fase unchanged. Otherwise Fase is reset to 0 so the next
        ' turn starts over.
        If TurnSkip = 1 Then Exit Sub
        Fase = 0
    End Sub

    Private Sub AttackPlayerChange()
        ' From Fase 5 onward, the second half of the turn is handed to the other fighter. On a tie
        ' both fighters have already attacked, so Fase jumps ahead by 4, for example from 5 to 9.
        If Fase >= 5 Then
            Select Case AttackPlayer
                Case 1
                    AttackPlayer = 2
                Case 2
                    AttackPlayer = 1
                Case 3
                    Fase += 4
            End Select
        End If
        TurnPlayerUpDate()
    End Sub

    ''' <summary>
    ''' Loads the attacker's attack value into PAt and its ability into PAb, and loads the
    ''' opponent's ability into DPAb. On a tie, PAt becomes 0 and PAb becomes "N", and DPAb keeps
    ''' its previous value.
    ''' </summary>
    Private Sub TurnPlayerUpDate()
        Select Case AttackPlayer
            Case 1
                PAt = LRealAt
                PAb = LRealAb
                DPAb = RRealAb
            Case 2
                PAt = RRealAt
                PAb = RRealAb
                DPAb = LRealAb
            Case 3
                PAt = 0
                PAb = "N"
        End Select
    End Sub

    Private Sub StartTurnFase()
        MessageLabel.Text = ""

        ' The erase and yell checks run before the speed comparison, so the speeds compared below
        ' are the values after these checks.
        If LRealAb = "E" And RRealAb = "E" Then AbilityErase(3)
        If LRealAb = "E" And RRealAb <> "N" Then AbilityErase(1)
        If LRealAb <> "N" And RRealAb = "E" Then AbilityErase(2)
        If LRealAb = "Y" And RRealAb = "Y" Then Yell(3)
        If LRealAb = "Y" And RRealAb <> "Y" Then Yell(1)
        If LRealAb <> "Y" And RRealAb = "Y" Then Yell(2)

        ' The faster fighter attacks first. For example, speeds 7 against 5 give AttackPlayer 1,
        ' and 5 against 5 gives 3.
        Select Case LRealSp
            Case Is > RRealSp
                AttackPlayer = 1
            Case Is < RRealSp
                AttackPlayer = 2
            Case Is = RRealSp
                AttackPlayer = 3
        End Select

        AttackPlayerChange()

        DeadCheck()

        Fase += 1

        If Sentence = "" Then FaseSelect()
    End Sub

    Private Sub ImitationFase()

        Select Case AttackPlayer
            Case 1
                ' PAb was filled by TurnPlayerUpDate, so it holds the current attacker's ability.
                If PAb = "I" Then Imitation(AttackPlayer)
            Case 2
                If PAb = "I" Then Imitation(AttackPlayer)
            Case 3
                If LRealAb = "I" Then Imitation(1)
                If RRealAb = "I" Then Imitation(2)
        End Select

        Fase += 1

        If Sentence = "" Then FaseSelect()
    End Sub

    Private Sub PreAttackFase()

        ' Refreshes the attacker fields, because earlier phases may have changed the stats or
        ' abilities.
        Select Case AttackPlayer
            Case 1
                PAt = LRealAt
                PAb = LRealAb
                DPAb = RRealAb
            Case 2
                PAt = RRealAt
                PAb = RRealAb
                DPAb = LRealAb
            Case 3
                PAt = 0
                PAb = "N"
        End Select
        ' On a tie, Damage is the left fighter's attack and is later dealt to the right fighter.
        ' Damage2 is the right fighter's attack and is later dealt to the left fighter.
        If AttackPlayer = 1 Or AttackPlayer = 2 Then
            Damage = PAt
        Else
            Damage = LRealAt
            Damage2 = RRealAt
        End If

        Select Case AttackPlayer
            Case 1
                ' Confuse and Trample are keyed to the attacker's own ability. Defence and
                ' Vigilance are keyed to the defender's ability but receive the attacker's number.
                If PAb = "C" Then Confuse(AttackPlayer)
                If PAb = "T" Then Trample(AttackPlayer)
                If DPAb = "D" Then Defence(AttackPlayer)
                If DPAb = "V" Then Vigilance(AttackPlayer)
            Case 2
                If PAb = "C" Then Confuse(AttackPlayer)
                If PAb = "T" Then Trample(AttackPlayer)
                If DPAb = "D" Then Defence(AttackPlayer)
                If DPAb = "V" Then Vigilance(AttackPlayer)
            Case 3
                If LRealAb = "C" Then Confuse(1)
                If RRealAb = "C" Then Confuse(2)
                If LRealAb = "T" Then Trample(1)
                If RRealAb = "T" Then Trample(2)
                ' Defence and Vigilance take the attacker's number. So the right fighter's D or V
                ' is passed as 1.
                If RRealAb = "D" Then Defence(1)
                If LRealAb = "D" Then Defence(2)
                If RRealAb = "V" Then Vigilance(1)
                If LRealAb = "V" Then Vigilance(2)
        End Select

        Fase += 1

        If Sentence = "" Then FaseSelect()
    End Sub

    Private Sub AttackFase()
        ' Damage is subtracted from HP directly, with no floor at zero; DeadCheck judges the
        ' result later. A fighter with ability "O" and a maximum speed above 0 gets Offset with
        ' the damage it just received.
        Select Case AttackPlayer
            Case 1
                RRealHp -= Damage
                SentenceWrite(LName & "は" & RName & "に" & Damage & "点のダメージを与えた。")
                If RRealAb = "O" And RMaxSp > 0 Then Offset(2, Damage)
            Case 2
                LRealHp -= Damage
                SentenceWrite(RName & "は" & LName & "に" & Damage & "点のダメージを与えた。")
                If LRealAb = "O" And LMaxSp > 0 Then Offset(1, Damage)
            Case 3
                RRealHp -= Damage
                SentenceWrite(LName & "は" & RName & "に" & Damage & "点のダメージを与えた。")
                LRealHp -= Damage2
                SentenceWrite("同時に、" & RName & "は" & LName & "に" & Damage2 & "点のダメージを与えた。")
                If LRealAb = "O" And LMaxSp > 0 Then Offset(1, Damage2)
                If RRealAb = "O" And RMaxSp > 0 Then Offset(2, Damage)
        End Select

        ' This phase does not chain into FaseSelect itself.
        Fase += 1
    End Sub

    Private Sub AfterAttackFase()
        Dim PA As String, P As Long

        Select Case AttackPlayer
            Case 1, 2
                ' PA is a local copy of the attacker's ability, so it can be re-read after Usurp
                ' changes it.
                P = AttackPlayer
                If AttackPlayer = 1 Then
                    PA = LRealAb
                Else
                    PA = RRealAb
                End If
                If PA = "A" Then Absorb(P)
                ' Grow abilities carry a counter after the "G", so they are matched by their first
                ' letter only.
                If PA.Substring(0, 1) = "G" Then Grow(P)
                If PA = "L" Then Lock(P)
                If PA = "F" Then Fear(P)
                If PA = "P" Then Poison(P)
                If PA = "M" Then Magic(P)
                If PA = "B" Then Berserker(P)
                If PA = "X" Then Xenogenetic(P)
                If PA = "U" Then
                    ' Usurp can replace the attacker's ability. PA is refreshed afterwards so that
                    ' a Vigilance taken over this way still fires when Fase is 4.
                    Usurp(P)
                    If AttackPlayer = 1 Then
                        PA = LRealAb
                    Else
                        PA = RRealAb
                    End If
                End If
                If PA = "V" And Fase = 4 Then Vigilance(AttackPlayer)
            Case 3
                If LRealAb = "A" Then Absorb(1)
                If RRealAb = "A" Then Absorb(2)
                If LRealAb.Substring(0, 1) = "G" Then Grow(1)
                If RRealAb.Substring(0, 1) = "G" Then Grow(2)
                If LRealAb = "L" Then Lock(1)
                If RRealAb = "L" Then Lock(2)
                If LRealAb = "F" Then Fear(1)
                If RRealAb = "F" Then Fear(2)
                If LRealAb = "P" Then Poison(1)
                If RRealAb = "P" Then Poison(2)
                If LRealAb = "M" Then Magic(1)
                If RRealAb = "M" Then Magic(2)
                If LRealAb = "B" Then Berserker(1)
                If RRealAb = "B" Then Berserker(2)
                If LRealAb = "X" Then Xenogenetic(1)
                If RRealAb = "X" Then Xenogenetic(2)
                If LRealAb = "U" Or RRealAb = "U" Then
                    ' When both abilities are "U", the matching codes send a single Usurp(3) call
                    ' for both fighters.
                    If LRealAb = RRealAb Then
                        Usurp(3)
                    ElseIf LRealAb = "U" Then
                        Usurp(1)
                    Else
                        Usurp(2)
                    End If
                End If
        End Select


        Fase += 1

        If Sentence = "" Then FaseSelect()
    End Sub

    Private Sub EndTurnFase()
        If LRealAb = "H" Then Heal(1)
        If RRealAb = "H" Then Heal(2)
        If LRealAb = "K" Then Kicker(1)
        If RRealAb = "K" Then Kicker(2)
        ' J and JJ both lead to the same Jinx call.
        If LRealAb = "J" Or LRealAb = "JJ" Then Jinx(1)
        If RRealAb = "J" Or RRealAb = "JJ" Then Jinx(2)
        If LRealAb = "K" Then Kicker(1)
        If RRealAb = "K" Then Kicker(2)
        ' Ending this phase always resets Fase to 0, whatever the abilities did.
        Fase = 0
    End Sub

    Private Sub DeadCheck()
        ' Only acts while GameMode is 1. Setting it to 2 below stops later checks and disables the
        ' turn buttons.
        If GameMode = 1 Then
            ' Revival is tried before ParameterCalculation and before the HP tests, so a revived
            ' fighter is not reported as fallen.
            If LRealHp <= 0 And LMaxHp > 0 And LRealAb = "R" Then Revival(1)
            If RRealHp <= 0 And RMaxHp > 0 And RRealAb = "R" Then Revival(2)
            ParameterCalculation()
            If LRealHp <= 0 And RRealHp <= 0 Then
                SentenceWrite("両者は同時に力尽きた。")
                GameMode = 2
                MainButton.Enabled = False
                TurnSkipButton.Enabled = False
            Else
                If LRealHp <= 0 Then
                    SentenceWrite(LName & "は力尽きた。")
                    GameMode = 2
                    MainButton.Enabled = False
                    TurnSkipButton.Enabled = False
                End If
                If RRealHp <= 0 Then
                    SentenceWrite(RName & "は力尽きた。")
                    GameMode = 2
                    MainButton.Enabled = False
                    TurnSkipButton.Enabled = False
                End If
            End If

            ' A mutual knockout in tower mode counts as a draw. TowerFloor is lowered by one so
            ' the same floor is fought again, and OneThousantDaysFlag is set to 1000. Every branch
            ' here is skipped while that flag is 100.
            If LRealHp <= 0 And RRealHp <= 0 And TowerMode = 1 AndAlso Not (OneThousantDaysFlag = 100) Then
                MainButton.Enabled = False
                SubButton.Enabled = True
                SubButton.Text = "仕切り直す"
                TowerFloor -= 1
                SentenceWrite("引き分けだ。改めて同じ階で再戦しよう。")
                OneThousantDaysFlag = 1000
            ElseIf LRealHp > 0 And RRealHp <= 0 And ToravelMode = 1 AndAlso Not (OneThousantDaysFlag = 100) Then
                ButtonSwitch("ToravelWin")
            ElseIf LRealHp <= 0 And ToravelMode = 1 AndAlso Not (OneThousantDaysFlag = 100) Then
                ToravelButton.Enabled = False
            ElseIf LRealHp > 0 And RRealHp <= 0 And TowerMode = 1 AndAlso Not (OneThousantDaysFlag = 100) Then
                ButtonSwitch("TowerWin")
            ElseIf LRealHp <= 0 And TowerMode = 1 AndAlso Not (OneThousantDaysFlag = 100) Then
                ButtonSwitch("TowerLose")
            End If

        End If

    End Sub
#End Region

#Region "アビリティサブルーチン"
    Private Sub Absorb(Player As Long)
        Dim Debt As Long
        ' The heal equals the damage just dealt, capped at the maximum HP, and the message reports
        ' the capped amount. For example, HP 8 of 10 with Damage 5 rises to 13, is cut back to 10,
        ' and reports 2.
        Debt = Damage
        Select Case Player
            Case 1
                LRealHp += Debt
                If LRealHp > LMaxHp Then
                    Debt -= LRealHp - LMaxHp
                    LRealHp = LMaxHp
                End If
                SentenceWrite(LName & "のHPが" & Debt & "点回復した。")
            Case 2
                ' On a tie, Damage holds the left fighter's attack, so the right fighter heals by
                ' its own attack in Damage2.
                If AttackPlayer = 3 Then Debt = Damage2
                RRealHp += Debt
                If RRealHp > RMaxHp Then
                    Debt -= RRealHp - RMaxHp
                    RRealHp = RMaxHp
                End If
                SentenceWrite(RName & "のHPが" & Debt & "点回復した。")
        End Select
    End Sub

    Private Sub Fear(Player As Long)
        Dim Debt As Long
        Select Case Player
            Case 1
                ' Halves the opponent's base attack, rounding the loss down. For example, 7 loses
                ' 3 and keeps 4.
                Debt = Math.Floor(RMaxAt * 0.5)
                RMaxAt -= Debt
                SentenceWrite(RName & "の基本の攻撃値が" & Debt & "点減った。")
            Case 2
                Debt = Math.Floor(LMaxAt * 0.5)
                LMaxAt -= Debt
                SentenceWrite(LName & "の基本の攻撃値が" & Debt & "点減った。")
        End Select
    End Sub

    Private Sub Lock(Player As Long)
        Dim Debt As Long
        Select Case Player
            Case 1
                ' Takes 70% of the opponent's base speed, rounded down. For example, 10 loses 7
                ' and keeps 3.
                Debt = Math.Floor(RMaxSp * 0.7)
                RMaxSp -= Debt
                SentenceWrite(RName & "の基本の速度値が" & Debt & "点減った。")
            Case 2
                Debt = Math.Floor(LMaxSp * 0.7)
                LMaxSp -= Debt
                SentenceWrite(LName & "の基本の速度値が" & Debt & "点減った。")
        End Select
    End Sub

    Private Sub Grow(Player As Long)
        Dim Num As Long
        Select Case Player
            Case 1
                ' A bare "G" becomes "G02". Otherwise the two digits after the "G" are read as a
                ' number, increased by one and written back padded to two digits, so "G09" becomes
                ' "G10".
                If LRealAb = "G" Then
                    LRealAb = "G02"
                    Num = 2
                Else
                    Num = LRealAb.Substring(1, 2)
                    Num += 1
                    If Num >= 10 Then
                        LRealAb = "G" & Num
                    Else
                        LRealAb = "G0" & Num
                    End If
                End If
                ' Incrementing past "G99" gives 100 and the code "G100". The ability is then
                ' pinned back to "G99", so the growth factor stops at 99.
                If Num >= 100 Then
                    LRealAb = "G99"
                    SentenceWrite(LName & "の調子はこれ以上上がらない。")
                Else
                    SentenceWrite(LName & "は成長し、" & Num & "倍調子になった。")
                End If

            Case 2
                If RRealAb = "G" Then
                    RRealAb = "G02"
                    Num = 2
                Else
                    Num = RRealAb.Substring(1, 2)
                    Num += 1
                    If Num >= 10 Then
                        RRealAb = "G" & Num
                    Else
                        RRealAb = "G0" & Num
                    End If
                End If
                If Num >= 100 Then
                    RRealAb = "G99"
                    SentenceWrite(RName & "の調子はこれ以上上がらない。")
                Else
                    SentenceWrite(RName & "は成長し、" & Num & "倍調子になった。")
                End If
        End Select

    End Sub

    Private Sub Poison(Player As Long)
        Dim HDebt As Long, ADebt As Long, SDebt As Long
        Select Case Player
            Case 1
                ' Takes 40% of each of the opponent's base stats. Maximum HP rounds its loss up,
                ' while attack and speed round theirs down. For example, a maximum HP of 11 loses
                ' 5 (4.4 rounded up) and becomes 6, and an attack of 11 loses 4 and becomes 7.
                HDebt = Math.Ceiling(RMaxHp * 0.4)
                ADebt = Math.Floor(RMaxAt * 0.4)
                SDebt = Math.Floor(RMaxSp * 0.4)
                RMaxHp -= HDebt
                RMaxAt -= ADebt
                RMaxSp -= SDebt
                SentenceWrite(RName & "の最大HPが" & HDebt & "点、基本の攻撃値が" & ADebt & "点、基本の速度値が" & SDebt & "点減った。")
            Case 2
                HDebt = Math.Ceiling(LMaxHp * 0.4)
                ADebt = Math.Floor(LMaxAt * 0.4)
                SDebt = Math.Floor(LMaxSp * 0.4)
                LMaxHp -= HDebt
                LMaxAt -= ADebt
                LMaxSp -= SDebt
                SentenceWrite(LName & "の最大HPが" & HDebt & "点、基本の攻撃値が" & ADebt & "点、基本の速度値が" & SDebt & "点減った。")
        End Select
    End Sub

#End Region

End Class
