' Shows explanatory text in the message area when the player clicks ability entries, stat labels,
' names or portraits. Each display routine clears the area with SoftReset, writes lines through
' SentenceWrite, then sets MessageFlag to 1 and calls ImageWrite. Stat clicks pass the default,
' maximum and current values of one side to LabelCheck. Name clicks go through NameInformation,
' which either writes fixed player text or reads the enemy image path to pick lore text
' (NameInformationMonster) or a profile (NameInformationShadow). A profile is assembled from the
' right side's maximum stats and the first letter of its ability code.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first character of the ability code picks the description, so any suffix after it
    ''' is ignored. An empty string makes Substring(0, 1) throw. There is no "N" case, so "N" and
    ''' any other letter not listed fall to Case Else and get the 《無》 text.
    ''' </summary>
    Private Sub AbilityDictionary(Ability As String)
        SoftReset()
        ' For example, "Axyz" becomes "A" and shows the 《吸収》 text.
        Ability = Ability.Substring(0, 1)

        Select Case Ability

            Case "A"
                SentenceWrite("《吸収》")
                SentenceWrite("力を吸い取るものを意味する。")
                SentenceWrite("ダメージを与えるたび、与えたダメージ分だけ回復する。")

            Case "B"
                SentenceWrite("《狂気》")
                SentenceWrite("身を捨てるものを意味する。")
                SentenceWrite("HPに関係なく、攻撃値は常に150%を維持できる反面、")
                SentenceWrite("攻撃するたび、与えたダメージの50%分だけ自分もダメージを受ける。")

            Case "C"
                SentenceWrite("《翻弄》")
                SentenceWrite("速さで惑わすものを意味する。")
                SentenceWrite("相手よりも速度値が高ければ、その差分だけ与えるダメージを")
                SentenceWrite("上乗せする。")

            Case "D"
                SentenceWrite("《防衛》")
                SentenceWrite("守り抜くものを意味する。")
                SentenceWrite("受けるダメージを30%軽減する。")
                SentenceWrite("ただし、ダメージ以外のHP減少は軽減できない。")

            Case "E"
                SentenceWrite("《消去》")
                SentenceWrite("消し去るものを意味する。")
                SentenceWrite("相手はたちまち能力を失う。")

            Case "F"
                SentenceWrite("《畏怖》")
                SentenceWrite("恐れおののかせるものを意味する。")
                SentenceWrite("攻撃するたび、相手の基本攻撃値を50%減らす。")

            Case "G"
                SentenceWrite("《成長》")
                SentenceWrite("戦うほど強くなるものを意味する。")
                SentenceWrite("攻撃するたび、攻撃値と速度値が2倍、3倍……と増えていく。")

            Case "H"
                SentenceWrite("《治癒》")
                SentenceWrite("傷を癒やすものを意味する。")
                SentenceWrite("ターンの終わりに、HPを最大値の20%回復する。")

            Case "I"
                SentenceWrite("《変身》")
                SentenceWrite("姿を写すものを意味する。")
                SentenceWrite("最初に攻撃する前に、1度だけ、相手のステータスのうち")
                SentenceWrite("自分より高いものをすべてコピーする。")

            Case "J"
                SentenceWrite("《呪術》")
                SentenceWrite("禍を引き起こすものを意味する。")
                SentenceWrite("最初のターンの終わりに禍を予言し、")
                SentenceWrite("それ以降のターンの終わりに、相手のHPを最大値の35%減らす。")

            Case "K"
                SentenceWrite("《根性》")
                SentenceWrite("決して諦めないものを意味する。")
                SentenceWrite("ターンの終わりに、自分のHPが最大値の50%以下だったなら、")
                SentenceWrite("HPが100%になるよう完全回復する。")

            Case "L"
                SentenceWrite("《封鎖》")
                SentenceWrite("動きを止めるものを意味する。")
                SentenceWrite("攻撃するたび、相手の基本速度値を70%減らす。")

            Case "M"
                SentenceWrite("《魔法》")
                SentenceWrite("不可知を操るものを意味する。")
                SentenceWrite("攻撃するたび、相手のHPを最大値の20%減らす。")

            Case "O"
                SentenceWrite("《回避》")
                SentenceWrite("走ることで凌ぐものを意味する。")
                SentenceWrite("自分のHPが減る場合、代わりにその分だけ基本速度値が減る。")

            Case "P"
                SentenceWrite("《猛毒》")
                SentenceWrite("毒を支配するものを意味する。")
                SentenceWrite("攻撃するたび、相手のHPの最大値、基本攻撃値、基本速度値を")
                SentenceWrite("それぞれ40%ずつ減らす。")

            Case "Q"
                SentenceWrite("《高速》")
                SentenceWrite("走り続けるものを意味する。")
                SentenceWrite("HPが減ろうとも、常に速度値を120%のまま維持できる。")

            Case "R"
                SentenceWrite("《蘇生》")
                SentenceWrite("死なざるものを意味する。")
                SentenceWrite("HPが尽きたとき、1度だけHPが50%の状態で蘇る。")

            Case "S"
                SentenceWrite("《持久》")
                SentenceWrite("疲れを知らぬものを意味する。")
                SentenceWrite("HPが減ることによる攻撃値や速度値の減少量を半分にする。")

            Case "T"
                SentenceWrite("《蹂躙》")
                SentenceWrite("踏み荒らすものを意味する。")
                SentenceWrite("相手よりHPが多ければ、その差分だけ与えるダメージを上乗せする。")

            Case "U"
                SentenceWrite("《強奪》")
                SentenceWrite("奪い取るものを意味する。")
                SentenceWrite("攻撃したとき、相手の能力を奪って自分のものにする。")

            Case "V"
                SentenceWrite("《警戒》")
                SentenceWrite("危機を察知するものを意味する。")
                SentenceWrite("相手よりも速度値が高ければ、")
                SentenceWrite("その差分だけ受けるダメージを軽減する。")

            Case "W"
                SentenceWrite("《戦意》")
                SentenceWrite("恐れぬものを意味する。")
                SentenceWrite("HPが減ろうとも、常に攻撃値を100%のまま維持できる。")

            Case "X"
                SentenceWrite("《異種》")
                SentenceWrite("形の異なるものを意味する。")
                SentenceWrite("攻撃したとき、1度だけ相手の基本攻撃値と基本速度値を")
                SentenceWrite("入れ替える。")

            Case "Y"
                SentenceWrite("《怒声》")
                SentenceWrite("声を荒らげるものを意味する。")
                SentenceWrite("ターンの開始時に、自分の攻撃値の20%分のダメージを与える。")

            Case "Z"
                SentenceWrite("《弾丸》")
                SentenceWrite("先に撃ち抜くものを意味する。")
                SentenceWrite("ダメージを受けていないかぎり、速度値が300%になる。")

            ' Reached for every first character without its own Case, including "N".
            Case Else
                SentenceWrite("《無》")
                SentenceWrite("持たざるものを意味する。")
                SentenceWrite("何の力もなく、能力の失われた状態。")
        End Select
        ' The flag is set after all lines are written and before ImageWrite. LabelCheck does the
        ' same, while NameInformation calls ImageWrite first.
        MessageFlag = 1
        ImageWrite()
    End Sub
    ''' <summary>
    ''' The stat label and its "default" label share one handler, so clicking either shows the same
    ''' HP breakdown for the left side.
    ''' </summary>
    Private Sub LHPLabel_Click(sender As Object, e As EventArgs) Handles LHpLabel.Click, LDefaultHpLabel.Click
        LabelCheck(LDefaultHp, LMaxHp, LRealHp, "HP")
    End Sub
    Private Sub LATLabel_Click(sender As Object, e As EventArgs) Handles LAtLabel.Click, LDefaultAtLabel.Click
        LabelCheck(LDefaultAt, LMaxAt, LRealAt, "攻撃値")
    End Sub
    Private Sub LSPLabel_Click(sender As Object, e As EventArgs) Handles LSpLabel.Click, LDefaultSpLabel.Click
        LabelCheck(LDefaultSp, LMaxSp, LRealSp, "速度値")
    End Sub
    ''' <summary>
    ''' Mirrors the left-side handlers, passing the right side's R-prefixed fields.
    ''' </summary>
    Private Sub RHPLabel_Click(sender As Object, e As EventArgs) Handles RDefaultHpLabel.Click, RHpLabel.Click
        LabelCheck(RDefaultHp, RMaxHp, RRealHp, "HP")
    End Sub
    Private Sub RATLabel_Click(sender As Object, e As EventArgs) Handles RDefaultAtLabel.Click, RAtLabel.Click
        LabelCheck(RDefaultAt, RMaxAt, RRealAt, "攻撃値")
    End Sub
    Private Sub RSPLabel_Click(sender As Object, e As EventArgs) Handles RDefaultSpLabel.Click, RSpLabel.Click
        LabelCheck(RDefaultSp, RMaxSp, RRealSp, "速度値")
    End Sub
    ''' <summary>
    ''' Writes the initial, maximum and current value on one line, then the current value as a
    ''' percentage of the maximum, rounded up. The values arrive ByVal as Long, so nothing here
    ''' changes the underlying stats.
    ''' </summary>
    Private Sub LabelCheck(def As Long, max As Long, real As Long, Str As String)
        SoftReset()
        SentenceWrite("初期" & Str & def & "　最大値" & max & "　→　現在値" & real)
        ' The "/" operator gives a Double, and Math.Ceiling rounds up. For example, real 45 and
        ' max 120 give 37.5, shown as 38. A current value above the maximum shows more than 100.
        ' When max is zero or negative the percentage line is skipped, which avoids dividing by
        ' zero.
        If max > 0 Then SentenceWrite("現在、最大値の" & Math.Ceiling(real / max * 100) & "％")
        MessageFlag = 1
        ImageWrite()
    End Sub
    ''' <summary>
    ''' The left name label and the left portrait both count as player 1.
    ''' </summary>
    Private Sub LNameLabel_Click(sender As Object, e As EventArgs) Handles LNameLabel.Click, LPicture.Click
        NameInformation(1, LName)
    End Sub
    ''' <summary>
    ''' Three controls share this handler. Whether EnemyPicture is visible decides between enemy
    ''' mode 3 and player mode 2, so the same click on RNameLabel shows different text depending on
    ''' what is on screen.
    ''' </summary>
    Private Sub RNameLabel_Click(sender As Object, e As EventArgs) Handles RNameLabel.Click, RPicture.Click, EnemyPicture.Click
        If EnemyPicture.Visible = True Then
            NameInformation(3, RName)
        Else
            NameInformation(2, RName)
        End If
    End Sub
    ''' <summary>
    ''' Player 1 and 2 get fixed text. Any other value is treated as an enemy and relies on
    ''' EnemyPicture.ImageLocation having the parsed layout. The name line is written first, so
    ''' every branch below adds to it.
    ''' </summary>
    Private Sub NameInformation(Player As Long, Name As String)
        SoftReset()
        SentenceWrite("《" & Name & "》")
        If Player = 1 Or Player = 2 Then
            ' Player 2 gets the special description only when the background path equals
            ' "Data/B2.bmp" exactly. Any other background, or player 1, gets the traveler line.
            If Player = 2 And BackGroundPicture.ImageLocation = "Data/B2.bmp" Then
                SentenceWrite("この世における唯一絶対の存在。")
                SentenceWrite("決して逆らうことのできない《時間》と")
                SentenceWrite("決して逃れることのできない《空間》を使役する。")
            Else
                SentenceWrite("自由を求める旅人。")
            End If
        Else
            ' The image path is parsed by position. Character 5 picks the family and characters 6
            ' and 7 give the number. For example, "Data/E07.bmp" gives "E" and 7. A path shorter
            ' than 8 characters makes Substring throw, and non-digits there make CLng throw.
            Dim FaceNumber As Long = CLng(EnemyPicture.ImageLocation.Substring(6, 2))
            ' An "E" family number goes to the monster lore. Any other family with a number of 10
            ' or less goes to NameInformationUnique. Numbers above 10 go to the shadow profile, so
            ' a non-E path with number 12 reaches NameInformationShadow with 12.
            If EnemyPicture.ImageLocation.Substring(5, 1) = "E" Then
                NameInformationMonster(FaceNumber)
            ElseIf FaceNumber <= 10 Then
                NameInformationUnique(FaceNumber)
            Else
                NameInformationShadow(FaceNumber)
            End If
        End If
        ' Here ImageWrite runs before MessageFlag is set, the reverse of the other display
        ' routines.
        ImageWrite()
        MessageFlag = 1
    End Sub
    ''' <summary>
    ''' Writes three lore lines for face numbers 1 to 10. Any other number, such as 0 or 11 from an
    ''' "E" path, writes nothing, leaving only the name line from NameInformation.
    ''' </summary>
    Private Sub NameInformationMonster(FaceNumber As Long)
        Select Case FaceNumber

            Case 1
                SentenceWrite("月夜の怪物。")
                SentenceWrite("普段は強気な人間さえも、満月の夜は外出を慎むものである。")
                SentenceWrite("しかし、ある臆病者は満月の夜にかぎって出かける。")

            Case 2
                SentenceWrite("理性を失った猛犬。")
                SentenceWrite("命を削ってまで目の前の生き物に襲いかかる。")
                SentenceWrite("なぜ戦うのか、その理由は当人にさえ分からない。")

            Case 3
                SentenceWrite("冬眠を許されなかった熊。")
                SentenceWrite("休むことのできなかった熊は怒り狂い、")
                SentenceWrite("目の前のものを傷つけることで安らぎを得る。")

            Case 4
                SentenceWrite("傲慢たる竜。")
                SentenceWrite("血を流したなら怯むどころか、")
                SentenceWrite("目を真っ赤にして気が済むまで暴れ尽くす。")

            Case 5
                SentenceWrite("妖しげな森の人。")
                SentenceWrite("科学を嘲笑うかのような理論、すなわち魔術を得意とする。")
                SentenceWrite("悪戯好きな性格で、たびたび命を奪い取る。")

            Case 6
                SentenceWrite("疲れ知らずの馬。")
                SentenceWrite("一頻り暴れたら眠るだろうと高を括っていた旅人は、")
                SentenceWrite("三日三晩走り続けた挙げ句に息絶えた。")

            Case 7
                SentenceWrite("悪意が込められた彫刻。")
                SentenceWrite("なんて不気味な悪魔像だろうと、馬鹿にした貴族がいる。")
                SentenceWrite("その日の夜、彫刻と貴族は姿を消した。")

            Case 8
                SentenceWrite("空から襲う猛禽類。")
                SentenceWrite("大鷲に「空を飛べるのが羨ましい」と言った人間がいる。")
                SentenceWrite("彼は死んだが、幸い、死ぬ前に空から地上を眺めることができた。")

            Case 9
                SentenceWrite("知性を捨て去った霊長類。")
                SentenceWrite("猿人間は人間が進化した姿と言われており、")
                SentenceWrite("圧倒的な力さえあれば半端な知性は不要であることの証明とされる。")

            Case 10
                SentenceWrite("悪を統べる王であり、悪の権化。")
                SentenceWrite("彼は悪にして悪であり、その悪は絶対である。")
                SentenceWrite("その因果は決して覆すことができない。")

            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Builds a profile from three parts. The first is a persona line for face numbers 11 to 30,
    ''' with none for other numbers. Next comes exactly one temperament line chosen from RMaxHp,
    ''' RMaxAt and RMaxSp. Last is one trait line from the first letter of RMaxAb. The second and
    ''' third parts are written for any number.
    ''' </summary>
    Private Sub NameInformationShadow(FaceNumber As Long)
        Select Case FaceNumber

            Case 11
                SentenceWrite("心に闇を宿した一人。")
            Case 12
                SentenceWrite("冷静に分析する一人。")
            Case 13
                SentenceWrite("芸術の才能を持つ一人。")
            Case 14
                SentenceWrite("勤勉に学びを尽くした一人。")
            Case 15
                SentenceWrite("暴力に酔い痴れる一人。")
            Case 16
                SentenceWrite("申し訳無さそうな動物の一人。")
            Case 17
                SentenceWrite("島流しされた月人の一人。")
            Case 18
                SentenceWrite("熱い魂を秘めた一人。")
            Case 19
                SentenceWrite("姿を隠した一人。")
            Case 20
                SentenceWrite("戦闘に才能を見出した一人。")
            Case 21
                SentenceWrite("肉体改造を施した一人。")
            Case 22
                SentenceWrite("和の心を受け継いだ一人。")
            Case 23
                SentenceWrite("常識破りを行う一人。")
            Case 24
                SentenceWrite("この上ない陽気な一人。")
            Case 25
                SentenceWrite("人でなしと差別を受けた一人。")
            Case 26
                SentenceWrite("家を飛び出した一人。")
            Case 27
                SentenceWrite("良心の呵責を抱かない一人。")
            Case 28
                SentenceWrite("美しい姿をした一人。")
            Case 29
                SentenceWrite("年端も行かぬ一人。")
            Case 30
                SentenceWrite("地球外から観光に来た一人。")
            Case Else
        End Select

        ' The loop body runs once. Because the tests form one If/ElseIf chain, only the first
        ' matching branch writes a line, and Exit For just leaves the loop.
        For count As Integer = 1 To 1
            ' Order matters because the tests go from strongest to weakest. Pairs come first, with
            ' the HP threshold twice the attack or speed threshold (234/117), then single stats
            ' (336 or 168). The same pattern repeats at 210/105 and 284/142, then all three at
            ' 176/88, then ratios. For example, HP 300, At 110, Sp 90 fails every test above and
            ' reaches "負けず嫌いで気が強い。".
            If RMaxHp >= 234 And RMaxAt >= 117 Then
                SentenceWrite("恐れることなく誰にでも立ち向かう。")
                Exit For
            ElseIf RMaxAt >= 117 And RMaxSp >= 117 Then
                SentenceWrite("意地っ張りですぐ癇癪を起こす。")
                Exit For
            ElseIf RMaxSp >= 117 And RMaxHp >= 234 Then
                SentenceWrite("不屈の精神を有している。")
                Exit For
            ElseIf RMaxHp >= 336 Then
                SentenceWrite("資産家で裕福な家庭に育つ。")
                Exit For
            ElseIf RMaxAt >= 168 Then
                SentenceWrite("荒々しい気性で頻繁に暴れまわる。")
                Exit For
            ElseIf RMaxSp >= 168 Then
                SentenceWrite("物音に敏感で神経質。")
                Exit For
            ElseIf RMaxHp >= 210 And RMaxAt >= 105 Then
                SentenceWrite("負けず嫌いで気が強い。")
                Exit For
            ElseIf RMaxAt >= 105 And RMaxSp >= 105 Then
                SentenceWrite("何事にも前のめりでせっかち。")
                Exit For
            ElseIf RMaxSp >= 105 And RMaxHp >= 210 Then
                SentenceWrite("図々しく粘り強い。")
                Exit For
            ElseIf RMaxHp >= 284 Then
                SentenceWrite("豪快で肝が据わっている。")
                Exit For
            ElseIf RMaxAt >= 142 Then
                SentenceWrite("短気で喧嘩っ早い。")
                Exit For
            ElseIf RMaxSp >= 142 Then
                SentenceWrite("しなやかな脚によりステップを踏む。")
                Exit For
            ElseIf RMaxHp >= 176 And RMaxAt >= 88 And RMaxSp >= 88 Then
                SentenceWrite("どんなことでも器用にこなす。")
                Exit For
            ElseIf RMaxAt >= RMaxHp / 2 And RMaxAt > RMaxSp Then
                SentenceWrite("血の気が多いが、最近は落ち着いている。")
                Exit For
            ElseIf RMaxSp >= RMaxHp / 2 And RMaxSp > RMaxAt Then
                SentenceWrite("心配事が多く寝不足気味。")
                Exit For
            ElseIf RMaxHp / 2 > RMaxAt And RMaxHp / 2 > RMaxSp Then
                SentenceWrite("おっとりしていてマイペース。")
                Exit For
            Else
                ' Reached when no earlier test matches. For example, HP 100, At 50, Sp 50: attack
                ' and speed are equal, so neither strict ">" test holds, and half of HP is not
                ' greater than either.
                SentenceWrite("不思議なオーラを感じさせる。")
            End If
        Next

        ' Uses the same letter codes as AbilityDictionary, again reading only the first character,
        ' so an empty RMaxAb throws here. "N" and unlisted letters fall to Case Else.
        Select Case RMaxAb.Substring(0, 1)

            Case "A"
                SentenceWrite("その拳は相手の活力を奪い取ることができる。")
            Case "B"
                SentenceWrite("捨て身の猛攻は狂気の沙汰である。")
            Case "C"
                SentenceWrite("先天的に動きに長けている。")
            Case "D"
                SentenceWrite("闘いにおいて、決して油断はしない主義。")
            Case "E"
                SentenceWrite("その瞳は澄んでいる。")
            Case "F"
                SentenceWrite("近寄りがたい気を放っている。")
            Case "G"
                SentenceWrite("塔を登るなかで着実に実力をつけている。")
            Case "H"
                SentenceWrite("実は優しい心を持っている。")
            Case "I"
                SentenceWrite("界隈ではトリックスターの異名を持つ。")
            Case "J"
                SentenceWrite("精神がおかしいと噂されている。")
            Case "K"
                SentenceWrite("序盤よりも終盤に力を発揮するスロースターター。")
            Case "L"
                SentenceWrite("相手の膝を砕く戦闘スタイルを持つ。")
            Case "M"
                SentenceWrite("魔術師の血を引いている。")
            Case "O"
                SentenceWrite("懐に入るような一撃を狙っている。")
            Case "P"
                SentenceWrite("怪しい研究所に所属している。")
            Case "Q"
                SentenceWrite("幼少の頃から走り込みを行っている。")
            Case "R"
                SentenceWrite("不死の呪いをかけられた経験を持つ。")
            Case "S"
                SentenceWrite("過去には山で修行を行っていた。")
            Case "T"
                SentenceWrite("趣味は大食い。")
            Case "U"
                SentenceWrite("手癖が悪く、何度か警察にお世話になった。")
            Case "V"
                SentenceWrite("用心深く、常に周囲へ気を張っている。")
            Case "W"
                SentenceWrite("目が真っ赤に燃えている。")
            Case "X"
                SentenceWrite("傷からは青い血を流すらしい。")
            Case "Y"
                SentenceWrite("荒々しい声を持つ。")
            Case "Z"
                SentenceWrite("親譲りの無鉄砲でいつも損ばかりしている。")
            Case Else
                SentenceWrite("実は虚構の存在である。")
        End Select

    End Sub

End Class
