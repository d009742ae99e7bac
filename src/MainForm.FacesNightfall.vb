' Manages portrait selection and a check on how long a battle will run, sharing form-level state
' with the rest of MainForm. PictureLoad points the background, ten E-face thumbnails and thirty
' P-face thumbnails at bitmaps in the Data folder. A left or right change button opens FaceGroup,
' stores the side in FaceLocation and seeds SampleFacePicture with that side's current portrait.
' Thumbnail clicks replace the preview path, Enter copies it to the stored side, and Cancel
' discards it. OneThousantDays counts qualifying calls and on the tenth runs OneThousantDaysCheck,
' which simulates rounds on backed-up stats to decide whether to end the day.
' NameInformationUnique writes profile text for face numbers 1 to 10.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。

    Private Sub PictureLoad()
        ' All paths are relative, so they resolve against the process's current directory and not
        ' necessarily the executable's folder.
        BackGroundPicture.ImageLocation = "Data/B1.bmp"              '背景の読込み

        ' The enemy file names E01 to E10 are repeated as literals in the FaceE click handlers
        ' below, so renaming a file means changing both places.
        FaceE1Picture.ImageLocation = "Data/E01.bmp"                 '敵の顔の読込み
        FaceE2Picture.ImageLocation = "Data/E02.bmp"
        FaceE3Picture.ImageLocation = "Data/E03.bmp"
        FaceE4Picture.ImageLocation = "Data/E04.bmp"
        FaceE5Picture.ImageLocation = "Data/E05.bmp"
        FaceE6Picture.ImageLocation = "Data/E06.bmp"
        FaceE7Picture.ImageLocation = "Data/E07.bmp"
        FaceE8Picture.ImageLocation = "Data/E08.bmp"
        FaceE9Picture.ImageLocation = "Data/E09.bmp"
        FaceE10Picture.ImageLocation = "Data/E10.bmp"


        ' P01 to P30 match Face1 to Face30 by number, and the same literals reappear in the Face
        ' click handlers.
        Face1Picture.ImageLocation = "Data/P01.bmp"                  '顔の読込み
        Face2Picture.ImageLocation = "Data/P02.bmp"
        Face3Picture.ImageLocation = "Data/P03.bmp"
        Face4Picture.ImageLocation = "Data/P04.bmp"
        Face5Picture.ImageLocation = "Data/P05.bmp"
        Face6Picture.ImageLocation = "Data/P06.bmp"
        Face7Picture.ImageLocation = "Data/P07.bmp"
        Face8Picture.ImageLocation = "Data/P08.bmp"
        Face9Picture.ImageLocation = "Data/P09.bmp"
        Face10Picture.ImageLocation = "Data/P10.bmp"
        Face11Picture.ImageLocation = "Data/P11.bmp"
        Face12Picture.ImageLocation = "Data/P12.bmp"
        Face13Picture.ImageLocation = "Data/P13.bmp"
        Face14Picture.ImageLocation = "Data/P14.bmp"
        Face15Picture.ImageLocation = "Data/P15.bmp"
        Face16Picture.ImageLocation = "Data/P16.bmp"
        Face17Picture.ImageLocation = "Data/P17.bmp"
        Face18Picture.ImageLocation = "Data/P18.bmp"
        Face19Picture.ImageLocation = "Data/P19.bmp"
        Face20Picture.ImageLocation = "Data/P20.bmp"
        Face21Picture.ImageLocation = "Data/P21.bmp"
        Face22Picture.ImageLocation = "Data/P22.bmp"
        Face23Picture.ImageLocation = "Data/P23.bmp"
        Face24Picture.ImageLocation = "Data/P24.bmp"
        Face25Picture.ImageLocation = "Data/P25.bmp"
        Face26Picture.ImageLocation = "Data/P26.bmp"
        Face27Picture.ImageLocation = "Data/P27.bmp"
        Face28Picture.ImageLocation = "Data/P28.bmp"
        Face29Picture.ImageLocation = "Data/P29.bmp"
        Face30Picture.ImageLocation = "Data/P30.bmp"

    End Sub
    ''' <summary>
    ''' FaceLocation tells FaceEnterButton which portrait to overwrite. Seeding the preview with the
    ''' current left image means pressing Enter without picking a thumbnail leaves the portrait
    ''' unchanged.
    ''' </summary>
    Private Sub LFaceChangeButton_Click(sender As Object, e As EventArgs) Handles LFaceChangeButton.Click
        FaceGroup.Visible = True
        FaceLocation = "L"
        SampleFacePicture.ImageLocation = LPicture.ImageLocation
    End Sub

    ''' <summary>
    ''' Mirror of the left-side handler. It records "R" and seeds the preview from RPicture.
    ''' </summary>
    Private Sub RFaceChangeButton_Click(sender As Object, e As EventArgs) Handles RFaceChangeButton.Click
        FaceGroup.Visible = True
        FaceLocation = "R"
        SampleFacePicture.ImageLocation = RPicture.ImageLocation
    End Sub

    ''' <summary>
    ''' Any FaceLocation value other than "L", including one never set, sends the preview to the
    ''' right portrait.
    ''' </summary>
    Private Sub FaceEnterButton_Click(sender As Object, e As EventArgs) Handles FaceEnterButton.Click
        If FaceLocation = "L" Then
            ' Only the path string is copied, so the portrait box loads its own image from the
            ' same file.
            LPicture.ImageLocation = SampleFacePicture.ImageLocation
        Else
            RPicture.ImageLocation = SampleFacePicture.ImageLocation
        End If
        FaceGroup.Visible = False
    End Sub

    ''' <summary>
    ''' LPicture and RPicture stay untouched. The discarded preview path is overwritten the next
    ''' time a change button opens the group.
    ''' </summary>
    Private Sub FaceCancelButton_Click(sender As Object, e As EventArgs) Handles FaceCancelButton.Click
        FaceGroup.Visible = False
    End Sub

    ''' <summary>
    ''' Each handler writes its own literal path instead of reading the clicked thumbnail's
    ''' ImageLocation, so these strings must stay in step with PictureLoad.
    ''' </summary>
    Private Sub Face1Picture_Click(sender As Object, e As EventArgs) Handles Face1Picture.Click
        SampleFacePicture.ImageLocation = "Data/P01.bmp"
    End Sub

    Private Sub Face2Picture_Click(sender As Object, e As EventArgs) Handles Face2Picture.Click
        SampleFacePicture.ImageLocation = "Data/P02.bmp"
    End Sub

    Private Sub Face3Picture_Click(sender As Object, e As EventArgs) Handles Face3Picture.Click
        SampleFacePicture.ImageLocation = "Data/P03.bmp"
    End Sub

    Private Sub Face4Picture_Click(sender As Object, e As EventArgs) Handles Face4Picture.Click
        SampleFacePicture.ImageLocation = "Data/P04.bmp"
    End Sub

    Private Sub Face5Picture_Click(sender As Object, e As EventArgs) Handles Face5Picture.Click
        SampleFacePicture.ImageLocation = "Data/P05.bmp"
    End Sub

    Private Sub Face6Picture_Click(sender As Object, e As EventArgs) Handles Face6Picture.Click
        SampleFacePicture.ImageLocation = "Data/P06.bmp"
    End Sub

    Private Sub Face7Picture_Click(sender As Object, e As EventArgs) Handles Face7Picture.Click
        SampleFacePicture.ImageLocation = "Data/P07.bmp"
    End Sub

    Private Sub Face8Picture_Click(sender As Object, e As EventArgs) Handles Face8Picture.Click
        SampleFacePicture.ImageLocation = "Data/P08.bmp"
    End Sub

    Private Sub Face9Picture_Click(sender As Object, e As EventArgs) Handles Face9Picture.Click
        SampleFacePicture.ImageLocation = "Data/P09.bmp"
    End Sub

    Private Sub Face10Picture_Click(sender As Object, e As EventArgs) Handles Face10Picture.Click
        SampleFacePicture.ImageLocation = "Data/P10.bmp"
    End Sub

    Private Sub Face11Picture_Click(sender As Object, e As EventArgs) Handles Face11Picture.Click
        SampleFacePicture.ImageLocation = "Data/P11.bmp"
    End Sub

    Private Sub Face12Picture_Click(sender As Object, e As EventArgs) Handles Face12Picture.Click
        SampleFacePicture.ImageLocation = "Data/P12.bmp"
    End Sub

    Private Sub Face13Picture_Click(sender As Object, e As EventArgs) Handles Face13Picture.Click
        SampleFacePicture.ImageLocation = "Data/P13.bmp"
    End Sub

    Private Sub Face14Picture_Click(sender As Object, e As EventArgs) Handles Face14Picture.Click
        SampleFacePicture.ImageLocation = "Data/P14.bmp"
    End Sub

    Private Sub Face15Picture_Click(sender As Object, e As EventArgs) Handles Face15Picture.Click
        SampleFacePicture.ImageLocation = "Data/P15.bmp"
    End Sub

    Private Sub Face16Picture_Click(sender As Object, e As EventArgs) Handles Face16Picture.Click
        SampleFacePicture.ImageLocation = "Data/P16.bmp"
    End Sub

    Private Sub Face17Picture_Click(sender As Object, e As EventArgs) Handles Face17Picture.Click
        SampleFacePicture.ImageLocation = "Data/P17.bmp"
    End Sub

    Private Sub Face18Picture_Click(sender As Object, e As EventArgs) Handles Face18Picture.Click
        SampleFacePicture.ImageLocation = "Data/P18.bmp"
    End Sub

    Private Sub Face19Picture_Click(sender As Object, e As EventArgs) Handles Face19Picture.Click
        SampleFacePicture.ImageLocation = "Data/P19.bmp"
    End Sub

    Private Sub Face20Picture_Click(sender As Object, e As EventArgs) Handles Face20Picture.Click
        SampleFacePicture.ImageLocation = "Data/P20.bmp"
    End Sub

    Private Sub Face21Picture_Click(sender As Object, e As EventArgs) Handles Face21Picture.Click
        SampleFacePicture.ImageLocation = "Data/P21.bmp"
    End Sub

    Private Sub Face22Picture_Click(sender As Object, e As EventArgs) Handles Face22Picture.Click
        SampleFacePicture.ImageLocation = "Data/P22.bmp"
    End Sub

    Private Sub Face23Picture_Click(sender As Object, e As EventArgs) Handles Face23Picture.Click
        SampleFacePicture.ImageLocation = "Data/P23.bmp"
    End Sub

    Private Sub Face24Picture_Click(sender As Object, e As EventArgs) Handles Face24Picture.Click
        SampleFacePicture.ImageLocation = "Data/P24.bmp"
    End Sub

    Private Sub Face25Picture_Click(sender As Object, e As EventArgs) Handles Face25Picture.Click
        SampleFacePicture.ImageLocation = "Data/P25.bmp"
    End Sub

    Private Sub Face26Picture_Click(sender As Object, e As EventArgs) Handles Face26Picture.Click
        SampleFacePicture.ImageLocation = "Data/P26.bmp"
    End Sub

    Private Sub Face27Picture_Click(sender As Object, e As EventArgs) Handles Face27Picture.Click
        SampleFacePicture.ImageLocation = "Data/P27.bmp"
    End Sub

    Private Sub Face28Picture_Click(sender As Object, e As EventArgs) Handles Face28Picture.Click
        SampleFacePicture.ImageLocation = "Data/P28.bmp"
    End Sub

    Private Sub Face29Picture_Click(sender As Object, e As EventArgs) Handles Face29Picture.Click
        SampleFacePicture.ImageLocation = "Data/P29.bmp"
    End Sub

    Private Sub Face30Picture_Click(sender As Object, e As EventArgs) Handles Face30Picture.Click
        SampleFacePicture.ImageLocation = "Data/P30.bmp"
    End Sub

    ''' <summary>
    ''' Enemy thumbnails feed the same preview as the P faces, so either side can be given an E
    ''' face.
    ''' </summary>
    Private Sub FaceE1Picture_Click(sender As Object, e As EventArgs) Handles FaceE1Picture.Click
        SampleFacePicture.ImageLocation = "Data/E01.bmp"
    End Sub

    Private Sub FaceE2Picture_Click(sender As Object, e As EventArgs) Handles FaceE2Picture.Click
        SampleFacePicture.ImageLocation = "Data/E02.bmp"
    End Sub

    Private Sub FaceE3Picture_Click(sender As Object, e As EventArgs) Handles FaceE3Picture.Click
        SampleFacePicture.ImageLocation = "Data/E03.bmp"
    End Sub

    Private Sub FaceE4Picture_Click(sender As Object, e As EventArgs) Handles FaceE4Picture.Click
        SampleFacePicture.ImageLocation = "Data/E04.bmp"
    End Sub

    Private Sub FaceE5Picture_Click(sender As Object, e As EventArgs) Handles FaceE5Picture.Click
        SampleFacePicture.ImageLocation = "Data/E05.bmp"
    End Sub

    Private Sub FaceE6Picture_Click(sender As Object, e As EventArgs) Handles FaceE6Picture.Click
        SampleFacePicture.ImageLocation = "Data/E06.bmp"
    End Sub

    Private Sub FaceE7Picture_Click(sender As Object, e As EventArgs) Handles FaceE7Picture.Click
        SampleFacePicture.ImageLocation = "Data/E07.bmp"
    End Sub

    Private Sub FaceE8Picture_Click(sender As Object, e As EventArgs) Handles FaceE8Picture.Click
        SampleFacePicture.ImageLocation = "Data/E08.bmp"
    End Sub

    Private Sub FaceE9Picture_Click(sender As Object, e As EventArgs) Handles FaceE9Picture.Click
        SampleFacePicture.ImageLocation = "Data/E09.bmp"
    End Sub

    Private Sub FaceE10Picture_Click(sender As Object, e As EventArgs) Handles FaceE10Picture.Click
        SampleFacePicture.ImageLocation = "Data/E10.bmp"
    End Sub

    ''' <summary>
    ''' The counter advances only while it is below 10, Fase is 0 and ToravelMode is not 1. For
    ''' example, starting from 7, three qualifying calls give 8, 9 and 10, and the third one runs
    ''' the check. The check leaves the counter at 50 or 1000, both at least 10, so this method
    ''' stops counting afterwards.
    ''' </summary>
    Private Sub OneThousantDays()
        If OneThousantDaysFlag < 10 And Fase = 0 And ToravelMode <> 1 Then
            OneThousantDaysFlag += 1
            If OneThousantDaysFlag = 10 Then
                OneThousantDaysCheck()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Simulates the battle on the live stat variables, then restores them, and uses the outcome to
    ''' either end the day or let play continue.
    ''' </summary>
    Private Sub OneThousantDaysCheck()
        ' Each side has real, max and default values for HP, AT, SP and Ab. Every one of them is
        ' saved here and written back at the end of the method.
        Dim LTRealHp As Long, LTRealAt As Long, LTRealSp As Long, LTRealAb As String                 '左キャラクターの現状パラメータ一時格納
        Dim LTMaxHp As Long, LTMaxAt As Long, LTMaxSp As Long, LTMaxAb As String                     '左キャラクターの基礎パラメータ一時格納
        Dim LTDefaultHp As Long, LTDefaultAt As Long, LTDefaultSp As Long, LTDefaultAb As String     '左キャラクターの初期パラメータ一時格納
        Dim RTRealHp As Long, RTRealAt As Long, RTRealSp As Long, RTRealAb As String                 '右キャラクターの現状パラメータ一時格納
        Dim RTMaxHp As Long, RTMaxAt As Long, RTMaxSp As Long, RTMaxAb As String                     '右キャラクターの基礎パラメータ一時格納
        Dim RTDefaultHp As Long, RTDefaultAt As Long, RTDefaultSp As Long, RTDefaultAb As String     '右キャラクターの初期パラメータ一時格納
        Dim LTFase As Long
        Dim FC As Long
        ' A counter already at 1000 means the day has ended, and the whole check is skipped.
        If OneThousantDaysFlag < 1000 Then
            ' The simulation below changes the live stats, so they are copied first. The copies
            ' are restored after both branches, and the simulation leaves no trace on the stats.
            LTRealHp = LRealHp : LTRealAt = LRealAt : LTRealSp = LRealSp : LTRealAb = LRealAb   'バックアップをとる
            LTMaxHp = LMaxHp : LTMaxAt = LMaxAt : LTMaxSp = LMaxSp : LTMaxAb = LMaxAb
            LTDefaultHp = LDefaultHp : LTDefaultAt = LDefaultAt : LTDefaultSp = LDefaultSp : LTDefaultAb = LDefaultAb
            RTRealHp = RRealHp : RTRealAt = RRealAt : RTRealSp = RRealSp : RTRealAb = RRealAb
            RTMaxHp = RMaxHp : RTMaxAt = RMaxAt : RTMaxSp = RMaxSp : RTMaxAb = RMaxAb
            RTDefaultHp = RDefaultHp : RTDefaultAt = RDefaultAt : RTDefaultSp = RDefaultSp : RTDefaultAb = RDefaultAb
            ' Fase is saved separately and is put back only in the branch where play continues.
            LTFase = Fase
            ' The counter holds 100 for the whole simulation, which differs from the 10 that
            ' triggered it and from the 50 or 1000 set afterwards.
            OneThousantDaysFlag = 100
            ' First pass: up to 200 rounds of ParameterCalculation followed by FaseSelect,
            ' stopping as soon as GameMode is no longer 1.
            For FC = 1 To 200
                ParameterCalculation()
                FaseSelect()
                If GameMode <> 1 Then Exit For
            Next FC
            If GameMode = 1 Then
                ' The longer pass runs only if either side's HP fell below its backup or either Ab
                ' is "O". For example, left HP backed up at 120 and now at 95 gives 120 > 95, so
                ' the 5000-round pass runs. If both HP values held and neither Ab is "O", the
                ' battle counts as unresolved.
                If LTRealHp > LRealHp Or RTRealHp > RRealHp Or LRealAb = "O" Or RRealAb = "O" Then
                    FC = 0
                    ' Second pass: up to 5000 more rounds, with the same early exit once GameMode
                    ' changes.
                    For FC = 1 To 5000
                        ParameterCalculation()
                        FaseSelect()
                        If GameMode <> 1 Then Exit For
                    Next FC
                End If
            End If
            ' SoftReset runs before the outcome is acted on, and it runs again in the day-ended
            ' branch after the counter is set to 1000.
            SoftReset()
            ' GameMode still 1 means no simulated round ended the battle. The day is closed with
            ' GameMode 2 and the counter at 1000, which blocks any further check.
            If GameMode = 1 Then
                OneThousantDaysFlag = 1000
                SoftReset()
                SentenceWrite("日が暮れた。")
                MainButton.Enabled = False
                TurnSkipButton.Enabled = False
                GameMode = 2
                ' In travel mode both SubButton and ToravelButton are disabled as well, on top of
                ' MainButton and TurnSkipButton.
                If ToravelMode = 1 Then
                    SubButton.Enabled = False
                    ToravelButton.Enabled = False
                    SentenceWrite("今日の旅は終わりだ。")
                End If
                ' In tower mode SubButton is re-enabled and relabelled, and TowerFloor is stepped
                ' back by one so the same floor can be fought again.
                If TowerMode = 1 Then
                    MainButton.Enabled = False
                    SubButton.Enabled = True
                    SubButton.Text = "仕切り直す"
                    TowerFloor -= 1
                    SentenceWrite("改めて同じ階で再戦しよう。")
                End If
            Else
                ' The battle ended within the simulation, so real play resumes. A counter of 50
                ' keeps OneThousantDays from triggering again, and the saved Fase is put back.
                OneThousantDaysFlag = 50
                Fase = LTFase
                ' Both the Sentence buffer and MessageLabel are emptied, discarding any text
                ' accumulated so far.
                Sentence = ""
                MessageLabel.Text = ""
                GameMode = 1
                MainButton.Enabled = True
                TurnSkipButton.Enabled = True
                ' Travel mode keeps SubButton disabled but re-enables ToravelButton. Tower mode
                ' only disables SubButton.
                If ToravelMode = 1 Then
                    SubButton.Enabled = False
                    ToravelButton.Enabled = True
                End If
                If TowerMode = 1 Then SubButton.Enabled = False
            End If
            ' The restore runs after both branches, so GameMode and the buttons reflect the
            ' simulated outcome while the stats return to their pre-simulation values.
            LRealHp = LTRealHp : LRealAt = LTRealAt : LRealSp = LTRealSp : LRealAb = LTRealAb
            LMaxHp = LTMaxHp : LMaxAt = LTMaxAt : LMaxSp = LTMaxSp : LMaxAb = LTMaxAb
            LDefaultHp = LTDefaultHp : LDefaultAt = LTDefaultAt : LDefaultSp = LTDefaultSp : LDefaultAb = LTDefaultAb
            RRealHp = RTRealHp : RRealAt = RTRealAt : RRealSp = RTRealSp : RRealAb = RTRealAb
            RMaxHp = RTMaxHp : RMaxAt = RTMaxAt : RMaxSp = RTMaxSp : RMaxAb = RTMaxAb
            RDefaultHp = RTDefaultHp : RDefaultAt = RTDefaultAt : RDefaultSp = RTDefaultSp : RDefaultAb = RTDefaultAb
            ' ImageWrite is called after the restore, so it works from the backed-up values rather
            ' than the simulated ones.
            ImageWrite()
        End If
    End Sub

    ''' <summary>
    ''' Writes four profile lines for face numbers 1 to 10. With no Case Else, any other number
    ''' writes nothing.
    ''' </summary>
    Private Sub NameInformationUnique(ByVal FaceNumber As Long)
        Select Case FaceNumber
            Case 1
                SentenceWrite("正義の味方に憧れた少年。")
                SentenceWrite("純粋無垢な心を持ち、一切の穢れがない。")
                SentenceWrite("幼少の頃に読んだ本の主人公に憧れてからは")
                SentenceWrite("理想のヒーロー像を求めて日々鍛錬をする。")
            Case 2
                SentenceWrite("正義のヒロインを具現化した少女。")
                SentenceWrite("彼女は人当たりがよく、勤勉で、運動神経もよく、")
                SentenceWrite("学校では生徒会長をしており人望も厚い。")
                SentenceWrite("友達に助っ人を頼まれて塔に挑むことになった。")
            Case 3
                SentenceWrite("幸せを感じられない少年。")
                SentenceWrite("彼は莫大な富を得、何人もの愛人を持ち、高貴な地位となるが、")
                SentenceWrite("肝心の幸せを感じとれる感覚だけは持つことができなかった。")
                SentenceWrite("常に無気力な彼にとって、生きることは無償の善意である。")
            Case 4
                SentenceWrite("何よりも自然を愛する少女。")
                SentenceWrite("育ての親は野生の動物だと言われている。")
                SentenceWrite("一時は都会に出て将来有望なアスリートとして注目されるも、")
                SentenceWrite("ビルだらけの生活に辟易して逃げ出す。")
            Case 5
                SentenceWrite("心を見透かす不思議な女性。")
                SentenceWrite("相手の考えていることを手に取るように読み取れるが、")
                SentenceWrite("何を考えているかよりも、なぜそう考えるに至ったかに興味を持つ。")
                SentenceWrite("人々は彼女のことを頭がおかしいと噂する。")
            Case 6
                SentenceWrite("天才的な知能を持つ男。")
                SentenceWrite("彼は心に余裕があるときならば湯水のように新理論を閃いてしまう。")
                SentenceWrite("瞬く間に情報が頭を支配して気が狂いそうになる彼は、")
                SentenceWrite("心に余裕を作らないために闘いへ身を投じる。")
            Case 7
                SentenceWrite("伝説の六闘士の一人。")
                SentenceWrite("あまりに屈強な正義の意思は決して砕けることはなく、")
                SentenceWrite("悪者のどんな幻惑、甘言、誘惑にも屈することはない。")
                SentenceWrite("悪くいえば頑固な老人。")
            Case 8
                SentenceWrite("資産家のご令嬢。")
                SentenceWrite("勝手に家を抜け出しては頻繁に誘拐されるため、")
                SentenceWrite("父に言われて護身術を学ぶことになった。")
                SentenceWrite("趣味は襲いかかる暴漢を返り討ちにすることと、お絵かき。")
            Case 9
                SentenceWrite("裏世界では有名な闘士。")
                SentenceWrite("ストリートファイトで育った彼には師範と呼べるものがおらず、")
                SentenceWrite("戦闘スタイルは我流で培った変幻自在で常識破りなもの。")
                SentenceWrite("過去には逮捕された経験がある。")
            Case 10
                SentenceWrite("幸運の女神と呼ばれる女性。")
                SentenceWrite("幼少期に空爆を経験するも奇跡的に生還し、幸運の子と言われる。")
                SentenceWrite("以後は幸運の祈りを捧げるとともに平和を実現するため、")
                SentenceWrite("各所を渡り歩いている。")
        End Select
    End Sub

End Class
