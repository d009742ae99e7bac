''' <summary>
''' Shows one help topic at a time in RuleLabel, chosen by which button is clicked, and a close
''' button dismisses the form. Each topic handler empties the shared Sentence field and then passes
''' its lines, in order, to SentenceWrite. SentenceWrite joins the lines with vbCr, and only the
''' final call of each handler passes True, so the label is set once per click with the whole topic.
''' The ability list and the detail notes read MainForm.ClearFlag once and stop partway through when
''' it is 0. The form reads nothing else from MainForm.
''' </summary>
Public Class RuleForm
    ''' <summary>
    ''' Holds the text built so far for RuleLabel. Every topic handler shares it, so each one must
    ''' clear it before writing.
    ''' </summary>
    Dim Sentence As String
    ''' <summary>
    ''' Appends one line to Sentence, adding a vbCr separator only when Sentence already has text.
    ''' The label changes only when EndFlag is True. A topic whose last call passes False leaves the
    ''' label showing the previous topic.
    ''' </summary>
    Private Sub SentenceWrite(ByVal TempSentence As String, ByVal EndFlag As Boolean)
        ' When Sentence is empty, an empty TempSentence leaves it empty, so a blank line written
        ' first is lost. Every topic therefore starts with real text.
        If Sentence = "" Then
            ' With Sentence empty, the first line becomes the whole text with no leading
            ' separator. For example, writing "A" gives "A", and then writing "B" gives "A" & vbCr
            ' & "B".
            Sentence = TempSentence
        Else
            ' An empty TempSentence still adds a vbCr here, which is how the blank calls in the
            ' handlers make paragraph breaks. Starting from "A", writing "" and then "B" yields
            ' "A", vbCr, vbCr, "B".
            Sentence &= vbCr & TempSentence
        End If
        ' Setting Text once, after all lines are joined, avoids redrawing the label for every
        ' line.
        If EndFlag Then
            ' This replaces whatever a previous topic put on the label. Sentence keeps this value
            ' until the next handler resets it.
            RuleLabel.Text = Sentence
        End If
    End Sub
    ''' <summary>
    ''' Builds the general rules topic from 22 calls, with blank ones splitting it into paragraphs.
    ''' </summary>
    Private Sub HowToGameButton_Click(sender As Object, e As EventArgs) Handles HowToGameButton.Click
        ' Without this reset the new topic would be appended to whatever the last clicked topic
        ' left in Sentence.
        Sentence = ""
        SentenceWrite("このゲームは数値管理型ターン制対戦ゲームです。", False)
        SentenceWrite("プレイヤーはHPや攻撃値、速度値を自由に割り振り、作成したキャラクターで戦います。", False)
        SentenceWrite("特殊な力を発揮する能力も自由に選ぶことができます。", False)
        ' Sentence already holds three lines at this point, so this empty call is kept as a blank
        ' line between paragraphs instead of being dropped.
        SentenceWrite("", False)
        SentenceWrite("対戦自体はボタンをクリックするだけで自動で進行されます。", False)
        SentenceWrite("対戦はターン単位で行われます。", False)
        SentenceWrite("ターンが始まると、速度値の高いほうが先攻となり、攻撃を開始します。", False)
        SentenceWrite("攻撃すると、自分の攻撃値分のダメージを与えます。", False)
        SentenceWrite("ダメージを受けると、その分だけHPが減ります。", False)
        SentenceWrite("その後、後攻が同様に攻撃値分だけダメージを与えます。", False)
        SentenceWrite("なお、速度値が同じ場合は同時に攻撃を行います。", False)
        SentenceWrite("これが1ターンの処理であり、これをどちらかのHPが0になるまで繰り返します。", False)
        SentenceWrite("", False)
        SentenceWrite("このゲームの特徴として、HPが減るごとにパフォーマンスが落ちます。", False)
        SentenceWrite("HPが最大値の1%減るたびに、攻撃値と速度値も、それぞれ基本値の1%減ります。", False)
        ' The figures in these two lines are fixed text. Nothing in this form computes them, so
        ' they have to be edited by hand to stay consistent with the rule in the previous line.
        SentenceWrite("たとえばHPの最大値が100、基本の攻撃値が200、基本の速度値が50とすると、", False)
        SentenceWrite("HPが半分の50になった場合、攻撃値も半分の100に、速度値も半分の25になります。", False)
        SentenceWrite("", False)
        SentenceWrite("また、このゲームではさまざまな能力が登場します。", False)
        SentenceWrite("能力は1人1つまで持つことができ、対戦に影響を与えます。", False)
        SentenceWrite("", False)
        ' This final call is the only one passing True, so it copies all 22 joined lines to
        ' RuleLabel. If a line is added after it, that new line must take over the True and this
        ' one must become False.
        SentenceWrite("これらの点に注意して戦ってください。", True)
    End Sub

    ''' <summary>
    ''' Follows the same reset, append and publish pattern as the rules topic, here for the controls
    ''' text.
    ''' </summary>
    Private Sub HowToControlButton_Click(sender As Object, e As EventArgs) Handles HowToControlButton.Click
        Sentence = ""
        SentenceWrite("ボタンをクリックすることでゲームは進行します。", False)
        SentenceWrite("「フリーファイト」「旅を始める」「塔を登る」などのボタンをクリックすると、", False)
        SentenceWrite("対応したモードが始まります。", False)
        SentenceWrite("", False)
        SentenceWrite("「ストーリー確認」ボタンをクリックすると、旅モードにおけるストーリーを確認できます。", False)
        SentenceWrite("", False)
        SentenceWrite("戦闘は以下のボタンをクリックすることで、自動で進行します。", False)
        SentenceWrite("「戦闘開始」「次へ」及び「次のターンへ」ボタンをクリックすると1つの行動が進行します。", False)
        SentenceWrite("「1ターン進行」ボタンをクリックすると、一気に1ターン経過します。", False)
        SentenceWrite("", False)
        SentenceWrite("「タイトルへ」ボタンを押すといつでもタイトルに戻れます。", False)
        SentenceWrite("他のモードでゲームオーバーになったときなどはこのボタンでタイトルに戻ってください。", False)
        SentenceWrite("旅モードや塔モードの途中でタイトルに戻った場合、", False)
        SentenceWrite("記録はそこで終了となるのでご注意ください。", False)
        SentenceWrite("", False)
        SentenceWrite("画面の上半分はプレイヤーのステータス情報です。", False)
        SentenceWrite("上から名前、HP、攻撃値、速度値、能力となり、", False)
        SentenceWrite("スラッシュの左側が現在値、右側が基本値となります。", False)
        SentenceWrite("100/200とあれば、もともとは200で、今は100あることを意味します。", False)
        SentenceWrite("", False)
        SentenceWrite("分からない能力があれば、その能力の文字をクリックしてください。", False)
        SentenceWrite("能力の解説が表示されます。", False)
        SentenceWrite("同様にHPや攻撃値、速度値をクリックすることで、", False)
        SentenceWrite("現在値が本来の何％であるか表示されます。", False)
        SentenceWrite("顔イラスト、及び名前をクリックするとそのキャラクターの情報が表示されます。", False)
        ' Because only this last call passes True, the label switches from the previous topic
        ' straight to the finished controls text.
        SentenceWrite("ただし、ゲーム上意味はありません。", True)
    End Sub

    ''' <summary>
    ''' Builds the status allocation topic using the same pattern.
    ''' </summary>
    Private Sub HowToStatusButton_Click(sender As Object, e As EventArgs) Handles HowToStatusButton.Click
        Sentence = ""
        SentenceWrite("タイトル画面で「ステータス変更」ボタンを押すと、ステータスを変更できます。", False)
        SentenceWrite("ステータス（HP、攻撃値、速度値）には自由に基礎ポイントを割り振れます。", False)
        SentenceWrite("攻撃値と速度値は、割り振られた基礎ポイント分がそのまま基本の値となり、", False)
        SentenceWrite("HPは割り振られた基礎ポイントの2倍が最大値となります。", False)
        SentenceWrite("たとえば基礎ポイントを、", False)
        SentenceWrite("HPに100点、攻撃値に150点、速度値に50点と割り振る場合、", False)
        SentenceWrite("実際のステータスはHPが200点、攻撃値が150点、速度値が50点となります。", False)
        SentenceWrite("", False)
        SentenceWrite("ステータスを変更する方法は、プラスやマイナスのボタンをクリックして調整するか、", False)
        SentenceWrite("「入力」ボタンをクリックして自分で数値を入力するか、二つの方法があります", False)
        SentenceWrite("このときに入力するのは基礎ポイントではなく、実際のステータスの数値となります。", False)
        ' The 100 and 200 in this line repeat the HP doubling stated earlier in this topic. If the
        ' doubling text changes, this example has to change with it.
        SentenceWrite("たとえばHPに基礎ポイントを100点割り振りたい場合、半角数字で200と入力してください。", False)
        SentenceWrite("便利なボタンとして「HP」「攻撃」「速度」と書かれたボタンがあります。", False)
        SentenceWrite("これらをクリックすると、残りの基礎ポイントをすべて対応するステータスに割り振り、", False)
        SentenceWrite("もう一度クリックすると対応するステータスの基礎ポイントを0点に変更できます。", False)
        SentenceWrite("また、能力は直接ボタンをクリックすることで変更できます。", False)
        SentenceWrite("能力は一つまで持てます。", False)
        SentenceWrite("", False)
        SentenceWrite("フリーファイトモードでは割り振れる基礎ポイントに制限はありませんが、", False)
        SentenceWrite("旅モードと塔モードでは割り振れる基礎ポイントは300点までという制限があります。", False)
        SentenceWrite("右側に対戦相手が出てくるので、事前に左側のステータスを変更しておきましょう。", False)
        SentenceWrite("", False)
        SentenceWrite("なお、割り振れる基礎ポイントは0以上の整数となっています。", False)
        ' The 300 and 1000 point limits in these lines are literal text, not values read from any
        ' setting in this form.
        SentenceWrite("また、システム上、基礎ポイントは1000点より多く割り振れません。", False)
        SentenceWrite("", False)
        SentenceWrite("ゲーム上の意味はありませんが、「顔変更」ボタンをクリックすれば顔画像を変更できます。", True)
    End Sub

    ''' <summary>
    ''' Builds the travel mode topic and ends with a single True call, as the other topics do.
    ''' </summary>
    Private Sub HowToToravelButton_Click(sender As Object, e As EventArgs) Handles HowToToravelButton.Click
        Sentence = ""
        SentenceWrite("旅モードでは、ノンフィールドRPGが楽しめます。", False)
        SentenceWrite("", False)
        SentenceWrite("タイトル画面で「旅を始める」をクリックすると旅モードの始まりです。", False)
        SentenceWrite("左側のプレイヤーがあなたで、右側に敵が表示されます。", False)
        SentenceWrite("事前に左側のプレイヤーのステータスを割り振っておいてください。", False)
        SentenceWrite("旅では次々と敵が出現するので、それを倒して進みましょう。", False)
        SentenceWrite("最終的に魔王に打ち勝てばゲームクリアとなります。", False)
        SentenceWrite("それまでにHPが0点になるとゲームオーバーです。", False)
        SentenceWrite("", False)
        SentenceWrite("旅中はHPが自動で回復されることはなく、", False)
        SentenceWrite("ステータスを下げられてももとには戻りません。", False)
        SentenceWrite("代わりに、旅では3回の補給が可能です。", False)
        SentenceWrite("補給を行うと、HP、攻撃値、速度値のすべてが最初の状態に戻ります。", False)
        SentenceWrite("", False)
        SentenceWrite("なお、旅モードではあなたの基礎ポイントの上限が300点となりますが、", False)
        ' The True here publishes the topic. Nothing after this line reaches the label.
        SentenceWrite("敵も守るとはかぎりません。", True)
    End Sub

    ''' <summary>
    ''' Builds the tower mode topic in the same way.
    ''' </summary>
    Private Sub HowToTowerButton_Click(sender As Object, e As EventArgs) Handles HowToTowerButton.Click
        Sentence = ""
        SentenceWrite("タイトル画面で「塔を登る」をクリックすると塔モードの始まりです。", False)
        SentenceWrite("塔モードでは、あなたが何連勝できるかに挑戦するモードです。", False)
        SentenceWrite("ただし、魔王をまだ倒してないなら、塔は開かれません。", False)
        SentenceWrite("左側のプレイヤーがあなたで、右側に対戦相手が表示されます。", False)
        SentenceWrite("", False)
        SentenceWrite("塔では各階層で、あなたと同じように", False)
        SentenceWrite("基礎ポイントが300点分割り振られた対戦相手が次々と出現します。", False)
        SentenceWrite("勝てば次の階層へ行くことができ、一度負けると終了です。", False)
        SentenceWrite("また、引き分けの場合は同じ階層で別の対戦相手とやり直せます。", False)
        SentenceWrite("", False)
        ' This single True call shows the tower text.
        SentenceWrite("塔では一度試合が終わるごとにステータスがもとに戻るので安心してください。", True)
    End Sub

    ''' <summary>
    ''' The first nine abilities are always written. Whether the remaining sixteen follow depends on
    ''' MainForm.ClearFlag, which is read once at the branch below.
    ''' </summary>
    Private Sub HowToAbilityButton_Click(sender As Object, e As EventArgs) Handles HowToAbilityButton.Click
        Sentence = ""
        SentenceWrite("能力の一覧", False)
        SentenceWrite("狂気：常に攻撃値を150%に維持できるが、与えたダメージの50%を反動として受ける。", False)
        SentenceWrite("翻弄：相手より速度値が高いなら、その差分だけ与えるダメージを上乗せする。", False)
        SentenceWrite("防衛：受けるダメージを30%軽減する。", False)
        SentenceWrite("畏怖：攻撃するたび、相手の基本の攻撃値を50%減らす。", False)
        SentenceWrite("成長：攻撃するたび、攻撃値と速度値が2倍、3倍と増えていく。", False)
        SentenceWrite("魔法：攻撃するたび、相手のHPを最大値の20%減らす。", False)
        SentenceWrite("高速：常に速度値を120%に維持できる。", False)
        SentenceWrite("持久：HPが減ることによる攻撃値や速度値の減少を半分にする。", False)
        SentenceWrite("戦意：常に攻撃値を100%に維持できる。", False)
        ' Any value other than 0 shows the full list. At 0 the handler must end here and pass True
        ' on its last call, or the label would not update.
        If MainForm.ClearFlag = 0 Then
            SentenceWrite("", False)
            SentenceWrite("他にもあるようで……", True)
            ' Exit Sub stops here so the remaining entries never enter Sentence. Without it, the
            ' label would be set twice, and the final call would replace this text with the full
            ' list.
            Exit Sub
        End If
        ' Reached only when ClearFlag is not 0. These sixteen lines are appended after the nine
        ' above, so the label then shows all 25 entries.
        SentenceWrite("蘇生：HPが0点になったとき、一度だけHPが50%の状態で蘇る。", False)
        SentenceWrite("消去：相手の能力は効果を発揮しない。", False)
        SentenceWrite("吸収：ダメージを与えるたび、与えたダメージ分だけ回復する。", False)
        SentenceWrite("治癒：ターンの終わりに、HPを最大値の20%回復する。", False)
        SentenceWrite("変身：攻撃前に1度だけ、相手のステータスのうち自分より高いものをすべてコピーする。", False)
        SentenceWrite("呪術：2ターン目以降の各ターンの終わりに、相手のHPを最大値の35%減らす", False)
        SentenceWrite("根性：ターンの終わりに、HPが最大値の50%以下だったなら、HPを完全に回復する。", False)
        SentenceWrite("封鎖：攻撃するたび、相手の基本速度値を70%減らす。", False)
        SentenceWrite("回避：自分のHPが減る場合、代わりにその分だけ基本速度値が減る。", False)
        SentenceWrite("猛毒：攻撃するたび、相手のHPの最大値、基本攻撃値、基本速度値を40%ずつ減らす。", False)
        SentenceWrite("蹂躙：相手よりHPが多ければ、その差分だけ与えるダメージを上乗せする。", False)
        SentenceWrite("強奪：攻撃したときに相手の能力を奪う。", False)
        SentenceWrite("警戒：相手より速度値が高いなら、その差分だけ受けるダメージを軽減する。", False)
        SentenceWrite("異種：攻撃したとき、1度だけ相手の基本攻撃値と基本速度値を入れ替える。", False)
        SentenceWrite("怒声：ターンの開始時に、自分の攻撃値の20%の分のダメージを与える。", False)
        ' Only on this path does the final entry carry True, publishing the full list.
        SentenceWrite("弾丸：ダメージを受けていないかぎり、速度値が300%になる。", True)
    End Sub

    ''' <summary>
    ''' Builds the detailed notes. The first three sections are always written, and the sections
    ''' from the steal ability onward only when MainForm.ClearFlag is not 0.
    ''' </summary>
    Private Sub HowToDetailButton_Click(sender As Object, e As EventArgs) Handles HowToDetailButton.Click
        Sentence = ""
        SentenceWrite("・能力の誘発（発動）について", False)
        SentenceWrite("たとえば「狂気」などの攻撃後に効果が誘発する能力は、", False)
        SentenceWrite("その攻撃によって戦闘が終了しない場合にだけ誘発します。", False)
        SentenceWrite("「狂気」は通常、攻撃したあとに反動ダメージを受けますが、", False)
        SentenceWrite("その攻撃によって相手が力尽きた場合、反動ダメージを受けないのは仕様です。", False)
        SentenceWrite("", False)
        SentenceWrite("・千日手について", False)
        SentenceWrite("戦闘中、永久に決着がつかない状況になることがあります。", False)
        SentenceWrite("10ターン経過した時点で千日手と判断された場合、", False)
        SentenceWrite("その時点でゲームは引き分けとして終了されます。", False)
        SentenceWrite("また、決着にあまりに莫大なターンを要する場合も千日手と判断されます。", False)
        SentenceWrite("塔モードで引き分けになった場合、同じ階層でやり直します。", False)
        SentenceWrite("なお、旅モードでは千日手の判断がありません。", False)
        SentenceWrite("旅モード中に詰んでしまった場合には「タイトルへ」ボタンをクリックしてください。", False)
        SentenceWrite("", False)
        SentenceWrite("・切り上げと切り捨てについて", False)
        SentenceWrite("ゲーム中、小数点以下が発生した場合は切り上げ、もしくは切り捨ての処理をします。", False)
        SentenceWrite("そのどちらになるかは以下の通りです。", False)
        SentenceWrite("切り上げ：ダメージの量、相手のHPの最大値を減らす量、現在の攻撃値や速度値", False)
        SentenceWrite("切り捨て：現在のHP、相手の攻撃値や速度値を減らす量", False)
        SentenceWrite("これらの都合により、HPが50%なのに攻撃値が50%より大きい、ということもあり得ます。", False)
        ' This blank line is written on both paths, before the ClearFlag branch. At 0 it is
        ' followed by the extra empty True call, and otherwise it separates the rounding section
        ' from the next one.
        SentenceWrite("", False)
        ' Same split as in the ability list: at 0 the text stops after the rounding section.
        If MainForm.ClearFlag = 0 Then
            ' Passes an empty line with EndFlag True only to show what has been built. Sentence is
            ' not empty here, so the result is a trailing blank line after the one written just
            ' above.
            SentenceWrite("", True)
            ' Exit Sub keeps the later sections out of Sentence. The label already holds the text
            ' published by the True call just before.
            Exit Sub
        End If
        ' Sections from here on are appended only when ClearFlag is not 0.
        SentenceWrite("・能力「強奪」", False)
        SentenceWrite("強奪した攻撃によって、強奪したばかりの攻撃時に誘発する能力が誘発しないのは仕様です。", False)
        SentenceWrite("強奪したターンでも、強奪によって得たばかりの「警戒」や「治癒」「呪術」が", False)
        SentenceWrite("効果を為すのは仕様です。", False)
        SentenceWrite("", False)
        SentenceWrite("・その他", False)
        SentenceWrite("能力の「吸収」や「治癒」による回復でHPの最大値を超えて回復しないのは仕様です。", False)
        SentenceWrite("能力の「変身」や「異種」が一度誘発すると「無」になるのは仕様です。", False)
        SentenceWrite("旅モードで「変身」した状態で補給すると、「変身」前に戻るのは仕様です。", False)
        SentenceWrite("能力「猛毒」によって相手の最大HPが減ると、相手のHPの現在値の割合が相対的に増え、", False)
        SentenceWrite("攻撃値や速度値が増えてしまうことがありますが、仕様です。", False)
        ' The last call must pass True for the built text to reach RuleLabel.
        SentenceWrite("", True)
    End Sub

    ''' <summary>
    ''' Closes this help form. No handler here writes back to MainForm; the form only reads
    ''' ClearFlag from it.
    ''' </summary>
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Close()
    End Sub
End Class
