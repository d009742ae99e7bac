' Handlers on the main form fill in the two sides' starting values, either from the user's choice
' or at random, and then redraw. The letter buttons set the right side's default ability. The swap
' button exchanges default stats, ability, name and picture between the left and right sides. The
' auto buttons call AutoAllocate to draw stats and an ability, or AutoNaming to build a name.
' Every handler writes the form's shared L and R fields, and those that change stats or ability
' call StatusUpDate only after all their fields are written, so the refresh reads a complete set.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each letter button from F to Z stores its own letter as the right side's default ability. No
    ''' button here sets A to E or a left-side ability, and unlike AutoAllocate, none of them looks
    ''' at ClearFlag.
    ''' </summary>
    Private Sub RAbFButton_Click(sender As Object, e As EventArgs) Handles RAbFButton.Click
        RDefaultAb = "F"

        ' The refresh comes after the assignment so the display picks up the new letter; every
        ' letter handler below repeats the same assign-then-refresh pair.
        StatusUpDate()
    End Sub

    Private Sub RAbGButton_Click(sender As Object, e As EventArgs) Handles RAbGButton.Click
        RDefaultAb = "G"

        StatusUpDate()
    End Sub

    Private Sub RAbHButton_Click(sender As Object, e As EventArgs) Handles RAbHButton.Click
        RDefaultAb = "H"

        StatusUpDate()
    End Sub

    Private Sub RAbIButton_Click(sender As Object, e As EventArgs) Handles RAbIButton.Click
        RDefaultAb = "I"

        StatusUpDate()
    End Sub

    Private Sub RAbJButton_Click(sender As Object, e As EventArgs) Handles RAbJButton.Click
        RDefaultAb = "J"

        StatusUpDate()
    End Sub

    Private Sub RAbKButton_Click(sender As Object, e As EventArgs) Handles RAbKButton.Click
        RDefaultAb = "K"

        StatusUpDate()
    End Sub

    Private Sub RAbLButton_Click(sender As Object, e As EventArgs) Handles RAbLButton.Click
        RDefaultAb = "L"

        StatusUpDate()
    End Sub

    Private Sub RAbMButton_Click(sender As Object, e As EventArgs) Handles RAbMButton.Click
        RDefaultAb = "M"

        StatusUpDate()
    End Sub

    Private Sub RAbNButton_Click(sender As Object, e As EventArgs) Handles RAbNButton.Click
        RDefaultAb = "N"

        StatusUpDate()
    End Sub

    Private Sub RAbOButton_Click(sender As Object, e As EventArgs) Handles RAbOButton.Click
        RDefaultAb = "O"

        StatusUpDate()
    End Sub

    Private Sub RAbPButton_Click(sender As Object, e As EventArgs) Handles RAbPButton.Click
        RDefaultAb = "P"

        StatusUpDate()
    End Sub

    Private Sub RAbQButton_Click(sender As Object, e As EventArgs) Handles RAbQButton.Click
        RDefaultAb = "Q"

        StatusUpDate()
    End Sub

    Private Sub RAbRButton_Click(sender As Object, e As EventArgs) Handles RAbRButton.Click
        RDefaultAb = "R"

        StatusUpDate()
    End Sub

    Private Sub RAbSButton_Click(sender As Object, e As EventArgs) Handles RAbSButton.Click
        RDefaultAb = "S"

        StatusUpDate()
    End Sub

    Private Sub RAbTButton_Click(sender As Object, e As EventArgs) Handles RAbTButton.Click
        RDefaultAb = "T"

        StatusUpDate()
    End Sub

    Private Sub RAbUButton_Click(sender As Object, e As EventArgs) Handles RAbUButton.Click
        RDefaultAb = "U"

        StatusUpDate()
    End Sub

    Private Sub RAbVButton_Click(sender As Object, e As EventArgs) Handles RAbVButton.Click
        RDefaultAb = "V"

        StatusUpDate()
    End Sub

    Private Sub RAbWButton_Click(sender As Object, e As EventArgs) Handles RAbWButton.Click
        RDefaultAb = "W"

        StatusUpDate()
    End Sub

    Private Sub RAbXButton_Click(sender As Object, e As EventArgs) Handles RAbXButton.Click
        RDefaultAb = "X"

        StatusUpDate()
    End Sub

    Private Sub RAbYButton_Click(sender As Object, e As EventArgs) Handles RAbYButton.Click
        RDefaultAb = "Y"

        StatusUpDate()
    End Sub

    Private Sub RAbZButton_Click(sender As Object, e As EventArgs) Handles RAbZButton.Click
        RDefaultAb = "Z"

        StatusUpDate()
    End Sub

    ''' <summary>
    ''' Exchanges the two sides' Default stats, Default ability, names and picture locations through
    ''' six temporaries. The Max and Real fields are not touched, so only the starting values trade
    ''' places.
    ''' </summary>
    Private Sub ReverseButton_Click(sender As Object, e As EventArgs) Handles ReverseButton.Click
        Dim TempDefaultHp As Long
        Dim TempDefaultAt As Long
        Dim TempDefaultSp As Long
        Dim TempDefaultAb As String
        Dim TempName As String
        Dim TempPicture As String

        ' The right side's values are saved first because the next block overwrites them with the
        ' left side's.
        TempDefaultHp = RDefaultHp
        TempDefaultAt = RDefaultAt
        TempDefaultSp = RDefaultSp
        TempDefaultAb = RDefaultAb
        TempName = RName
        ' The picture is swapped through its location string rather than through an Image object.
        TempPicture = RPicture.ImageLocation

        ' The right side takes over the left side's values.
        RDefaultHp = LDefaultHp
        RDefaultAt = LDefaultAt
        RDefaultSp = LDefaultSp
        RDefaultAb = LDefaultAb
        RName = LName
        RPicture.ImageLocation = LPicture.ImageLocation

        ' The left side receives the saved right values, which completes the exchange.
        LDefaultHp = TempDefaultHp
        LDefaultAt = TempDefaultAt
        LDefaultSp = TempDefaultSp
        LDefaultAb = TempDefaultAb
        LName = TempName
        LPicture.ImageLocation = TempPicture
        ' The refresh runs once, after both sides are written, so it never reads a half-swapped
        ' state.
        StatusUpDate()
    End Sub

    ''' <summary>
    ''' Draws a random stat split and ability and writes them to the fields that Player selects. A,
    ''' B and C are built to sum to 300, and an arrow rotates them into Hp (doubled), At and Sp, so
    ''' At + Sp + Hp / 2 is 300 for every outcome. The ability comes from the first 9 letter cases
    ''' while ClearFlag is 0 and from all 25 otherwise. The method does not refresh the display;
    ''' callers do that.
    ''' </summary>
    Private Sub AutoAllocate(Player As Long)
        Dim TempHp As Integer
        Dim TempAt As Integer
        Dim TempSp As Integer
        Dim TempAb As String = "N"
        Dim TempAbTemp As Long
        Dim TempArrow As Integer
        Dim TempA As Integer
        Dim TempB As Integer
        Dim TempC As Integer
        ' Random.Next(min, max) excludes max, so each draw below yields min through max - 1.
        Dim rnd As New Random()

        ' Gives 1 to 3, one value for each case of the arrow Select below.
        TempArrow = rnd.Next(1, 4)
        ' Each operand is 1 to 99, so TempA and TempB each fall in 2 to 198 and their sum in 4 to
        ' 396. Because each is a sum of two draws, middle values are likelier than the ends.
        TempA = rnd.Next(1, 100) + rnd.Next(1, 100)
        TempB = rnd.Next(1, 100) + rnd.Next(1, 100)
        ' Example: A = 120 and B = 90 sum to 210, so C = 90 and the three parts total 300. On this
        ' branch C ranges from 1 to 296.
        If TempA + TempB < 300 Then
            TempC = 300 - (TempA + TempB)
        Else
            ' Each pass takes one from A, then one from B if the sum is still 300 or more, and the
            ' sum is checked after every step, so the loop stops exactly at 299. Example: A = 198,
            ' B = 150 (348) ends at A = 173, B = 126. From an odd start such as 301, one is taken
            ' from each and the sum also ends at 299.
            While TempA + TempB >= 300
                TempA -= 1
                If TempA + TempB >= 300 Then
                    TempB -= 1
                End If
            End While
            ' These loops move units between A and B one at a time, so the sum of 299 is kept
            ' while a part that reached zero or below is raised back to 1.
            If TempA <= 0 Then
                While TempA <= 0
                    TempA += 1
                    TempB -= 1
                End While
            End If
            If TempB <= 0 Then
                While TempB <= 0
                    TempB += 1
                    TempA -= 1
                End While
            End If
            ' The sum is 299 on arrival, so C is 1 whenever this branch runs and the three parts
            ' again total 300.
            TempC = 300 - (TempA + TempB)
        End If
        ' The arrow decides which part becomes the doubled Hp and which go to At and Sp.
        ' Continuing A = 120, B = 90, C = 90 with arrow 2: Hp = 180, At = 90, Sp = 120.
        Select Case TempArrow
            Case 1
                TempHp = TempA * 2
                TempAt = TempB
                TempSp = TempC
            Case 2
                TempHp = TempB * 2
                TempAt = TempC
                TempSp = TempA
            Case 3
                TempHp = TempC * 2
                TempAt = TempA
                TempSp = TempB
        End Select

        ' With ClearFlag at 0 the draw is 1 to 9, so only the first nine cases (B, C, D, F, G, M,
        ' Q, S, W) can be picked. Any other ClearFlag value draws 1 to 25 and opens every case.
        If ClearFlag = 0 Then
            TempAbTemp = rnd.Next(1, 10)
        Else
            TempAbTemp = rnd.Next(1, 26)
        End If
        ' Each case is written as an offset plus 1 to match draws that start at 1. Every value
        ' either draw above can produce has a case.
        Select Case TempAbTemp
            Case 0 + 1
                TempAb = "B"
            Case 1 + 1
                TempAb = "C"
            Case 2 + 1
                TempAb = "D"
            Case 3 + 1
                TempAb = "F"
            Case 4 + 1
                TempAb = "G"
            Case 5 + 1
                TempAb = "M"
            Case 6 + 1
                TempAb = "Q"
            Case 7 + 1
                TempAb = "S"
            Case 8 + 1
                TempAb = "W"

            ' Cases from this point on can only be reached when ClearFlag is not 0.
            Case 9 + 1
                TempAb = "R"
            Case 10 + 1
                TempAb = "E"
            Case 11 + 1
                TempAb = "A"
            Case 12 + 1
                TempAb = "H"
            Case 13 + 1
                TempAb = "I"
            Case 14 + 1
                TempAb = "J"
            Case 15 + 1
                TempAb = "K"
            Case 16 + 1
                TempAb = "L"
            Case 17 + 1
                TempAb = "O"
            Case 18 + 1
                TempAb = "P"
            Case 19 + 1
                TempAb = "T"
            Case 20 + 1
                TempAb = "U"
            Case 21 + 1
                TempAb = "V"
            Case 22 + 1
                TempAb = "X"
            Case 23 + 1
                TempAb = "Y"
            Case 24 + 1
                TempAb = "Z"
        End Select

        ' Player 1 writes the left defaults and Player 2 the right defaults. Players 3 and 4 match
        ' but write nothing. Player 5 writes the right side's Max, Real and Default values
        ' together, so all three start equal. Any other value leaves every field unchanged.
        Select Case Player
            Case 1
                LDefaultHp = TempHp
                LDefaultAt = TempAt
                LDefaultSp = TempSp
                LDefaultAb = TempAb
            Case 2
                RDefaultHp = TempHp
                RDefaultAt = TempAt
                RDefaultSp = TempSp
                RDefaultAb = TempAb
            Case 3
            Case 4
            Case 5
                RMaxHp = TempHp
                RMaxAt = TempAt
                RMaxSp = TempSp
                RMaxAb = TempAb
                RRealHp = TempHp
                RRealAt = TempAt
                RRealSp = TempSp
                RRealAb = TempAb
                RDefaultHp = TempHp
                RDefaultAt = TempAt
                RDefaultSp = TempSp
                RDefaultAb = TempAb
        End Select

    End Sub

    ''' <summary>
    ''' Draws fresh default stats and ability for the left side.
    ''' </summary>
    Private Sub LALLautoButton_Click(sender As Object, e As EventArgs) Handles LALLautoButton.Click

        AutoAllocate(1)

        ' AutoAllocate does not redraw anything itself, so the refresh must follow it.
        StatusUpDate()
    End Sub

    ''' <summary>
    ''' Same as the left button, but AutoAllocate(2) writes the right side's defaults.
    ''' </summary>
    Private Sub RALLautoButton_Click(sender As Object, e As EventArgs) Handles RALLautoButton.Click

        AutoAllocate(2)

        StatusUpDate()
    End Sub

    ''' <summary>
    ''' Builds a random name by appending pieces to TempName, which the caller passes ByRef and
    ''' receives back changed; any text already in it stays at the front. Four draws in six produce
    ''' two pieces from the 99-entry first list. The other two produce one piece from each of two
    ''' 60-entry lists. The result is then cut to six characters.
    ''' </summary>
    Private Sub AutoNaming(ByRef TempName As String)
        Dim rnd As New Random()
        Dim RndTemp As Integer
        Dim i As Long

        ' Gives 1 to 6. Values 3 to 6 take the first branch, so it runs about two times in three.
        RndTemp = rnd.Next(1, 7)

        If RndTemp >= 3 Then
            ' The two passes draw independently, so the same piece can appear twice in a row.
            For i = 1 To 2
                ' Gives 1 to 99, and every value has a case, so each pass appends exactly one
                ' piece. Every piece in this list is one or two characters long, so names from
                ' this branch run 2 to 4 characters and the final cut never shortens them.
                RndTemp = rnd.Next(1, 100)
                Select Case RndTemp
                    Case 0 + 1
                        TempName &= "桃"
                    Case 1 + 1
                        TempName &= "浦島"
                    Case 2 + 1
                        TempName &= "金"
                    Case 3 + 1
                        TempName &= "月"
                    Case 4 + 1
                        TempName &= "暗黒"
                    Case 5 + 1
                        TempName &= "義"
                    Case 6 + 1
                        TempName &= "夢"
                    Case 7 + 1
                        TempName &= "勇"
                    Case 8 + 1
                        TempName &= "数"
                    Case 9 + 1
                        TempName &= "山"
                    Case 10 + 1
                        TempName &= "魚"
                    Case 11 + 1
                        TempName &= "海"
                    Case 12 + 1
                        TempName &= "紅"
                    Case 13 + 1
                        TempName &= "龍"
                    Case 14 + 1
                        TempName &= "虎"
                    Case 15 + 1
                        TempName &= "物草"
                    Case 16 + 1
                        TempName &= "一寸"
                    Case 17 + 1
                        TempName &= "松"
                    Case 18 + 1
                        TempName &= "梅"
                    Case 19 + 1
                        TempName &= "竹"
                    Case 20 + 1
                        TempName &= "将"
                    Case 21 + 1
                        TempName &= "白"
                    Case 22 + 1
                        TempName &= "剣"
                    Case 23 + 1
                        TempName &= "三"
                    Case 24 + 1
                        TempName &= "鰻"
                    Case 25 + 1
                        TempName &= "杉"
                    Case 26 + 1
                        TempName &= "伏"
                    Case 27 + 1
                        TempName &= "放蕩"
                    Case 28 + 1
                        TempName &= "健"
                    Case 29 + 1
                        TempName &= "問題"
                    Case 30 + 1
                        TempName &= "太郎"
                    Case 31 + 1
                        TempName &= "侍"
                    Case 32 + 1
                        TempName &= "坊主"
                    Case 33 + 1
                        TempName &= "術師"
                    Case 34 + 1
                        TempName &= "法師"
                    Case 35 + 1
                        TempName &= "衛門"
                    Case 36 + 1
                        TempName &= "時"
                    Case 37 + 1
                        TempName &= "助"
                    Case 38 + 1
                        TempName &= "丸"
                    Case 39 + 1
                        TempName &= "人"
                    Case 40 + 1
                        TempName &= "屋"
                    Case 41 + 1
                        TempName &= "平"
                    Case 42 + 1
                        TempName &= "男"
                    Case 43 + 1
                        TempName &= "也"
                    Case 44 + 1
                        TempName &= "息子"
                    Case 45 + 1
                        TempName &= "谷"
                    Case 46 + 1
                        TempName &= "彦"
                    Case 47 + 1
                        TempName &= "前"
                    Case 48 + 1
                        TempName &= "本"
                    Case 49 + 1
                        TempName &= "吉"
                    Case 50 + 1
                        TempName &= "小路"
                    Case 51 + 1
                        TempName &= "士"
                    Case 52 + 1
                        TempName &= "王"
                    Case 53 + 1
                        TempName &= "田"
                    Case 54 + 1
                        TempName &= "色"
                    Case 55 + 1
                        TempName &= "造"
                    Case 56 + 1
                        TempName &= "見"
                    Case 57 + 1
                        TempName &= "者"
                    Case 58 + 1
                        TempName &= "児"
                    Case 59 + 1
                        TempName &= "春"
                    Case 60 + 1
                        TempName &= "夏"
                    Case 61 + 1
                        TempName &= "秋"
                    Case 62 + 1
                        TempName &= "冬"
                    Case 63 + 1
                        TempName &= "川"
                    Case 64 + 1
                        TempName &= "麻呂"
                    Case 65 + 1
                        TempName &= "藤"
                    Case 66 + 1
                        TempName &= "陽"
                    Case 67 + 1
                        TempName &= "地獄"
                    Case 68 + 1
                        TempName &= "詩"
                    Case 69 + 1
                        TempName &= "哲学"
                    Case 70 + 1
                        TempName &= "桜"
                    Case 71 + 1
                        TempName &= "盾"
                    Case 72 + 1
                        TempName &= "血"
                    Case 73 + 1
                        TempName &= "尻"
                    Case 74 + 1
                        TempName &= "青"
                    Case 75 + 1
                        TempName &= "緑"
                    Case 76 + 1
                        TempName &= "白銀"
                    Case 77 + 1
                        TempName &= "師範"
                    Case 78 + 1
                        TempName &= "未満"
                    Case 79 + 1
                        TempName &= "銀"
                    Case 80 + 1
                        TempName &= "銅"
                    Case 81 + 1
                        TempName &= "馬"
                    Case 82 + 1
                        TempName &= "牛"
                    Case 83 + 1
                        TempName &= "鯨"
                    Case 84 + 1
                        TempName &= "幽"
                    Case 85 + 1
                        TempName &= "眼"
                    Case 86 + 1
                        TempName &= "徳"
                    Case 87 + 1
                        TempName &= "忍"
                    Case 88 + 1
                        TempName &= "茂"
                    Case 89 + 1
                        TempName &= "島"
                    Case 90 + 1
                        TempName &= "子"
                    Case 91 + 1
                        TempName &= "姫"
                    Case 92 + 1
                        TempName &= "女"
                    Case 93 + 1
                        TempName &= "孟"
                    Case 94 + 1
                        TempName &= "管理"
                    Case 95 + 1
                        TempName &= "奈"
                    Case 96 + 1
                        TempName &= "兼六"
                    Case 97 + 1
                        TempName &= "園"
                    Case 98 + 1
                        TempName &= "杏"
                End Select
            Next
        Else

            ' Gives 1 to 60, and every value has a case; this draw supplies the start of the name.
            ' A few pieces appear twice in this list, which makes them likelier to be drawn.
            RndTemp = rnd.Next(1, 61)
            Select Case RndTemp
                Case 0 + 1
                    TempName &= "マイ"
                Case 1 + 1
                    TempName &= "リ"
                Case 2 + 1
                    TempName &= "ダニ"
                Case 3 + 1
                    TempName &= "ジョ"
                Case 4 + 1
                    TempName &= "ロ"
                Case 5 + 1
                    TempName &= "ブロ"
                Case 6 + 1
                    TempName &= "パニ"
                Case 7 + 1
                    TempName &= "ダ"
                Case 8 + 1
                    TempName &= "ドナ"
                Case 9 + 1
                    TempName &= "シャ"
                Case 10 + 1
                    TempName &= "チャ"
                Case 11 + 1
                    TempName &= "ル"
                Case 12 + 1
                    TempName &= "ジェ"
                Case 13 + 1
                    TempName &= "ジャ"
                Case 14 + 1
                    TempName &= "キ"
                Case 15 + 1
                    TempName &= "デ"
                Case 16 + 1
                    TempName &= "ラ"
                Case 17 + 1
                    TempName &= "マ"
                Case 18 + 1
                    TempName &= "ケイ"
                Case 19 + 1
                    TempName &= "ハ"
                Case 20 + 1
                    TempName &= "チ"
                Case 21 + 1
                    TempName &= "ワル"
                Case 22 + 1
                    TempName &= "マリ"
                Case 23 + 1
                    TempName &= "オジ"
                Case 24 + 1
                    TempName &= "グ"
                Case 25 + 1
                    TempName &= "リリ"
                Case 26 + 1
                    TempName &= "ハリ"
                Case 27 + 1
                    TempName &= "アリ"
                Case 28 + 1
                    TempName &= "ビビ"
                Case 29 + 1
                    TempName &= "ナラ"
                Case 30 + 1
                    TempName &= "ア"
                Case 31 + 1
                    TempName &= "カタ"
                Case 32 + 1
                    TempName &= "コ"
                Case 33 + 1
                    TempName &= "クリ"
                Case 34 + 1
                    TempName &= "クラ"
                Case 35 + 1
                    TempName &= "エイ"
                Case 36 + 1
                    TempName &= "ケイ"
                Case 37 + 1
                    TempName &= "ガブリ"
                Case 38 + 1
                    TempName &= "シ"
                Case 39 + 1
                    TempName &= "ザ"
                Case 40 + 1
                    TempName &= "オリ"
                Case 41 + 1
                    TempName &= "アレキ"
                Case 42 + 1
                    TempName &= "ル"
                Case 43 + 1
                    TempName &= "ロ"
                Case 44 + 1
                    TempName &= "ヘ"
                Case 45 + 1
                    TempName &= "セバス"
                Case 46 + 1
                    TempName &= "マシュ"
                Case 47 + 1
                    TempName &= "グレイ"
                Case 48 + 1
                    TempName &= "ワト"
                Case 49 + 1
                    TempName &= "ホーム"
                Case 50 + 1
                    TempName &= "ジェネ"
                Case 51 + 1
                    TempName &= "セイ"
                Case 52 + 1
                    TempName &= "カイ"
                Case 53 + 1
                    TempName &= "ジャス"
                Case 54 + 1
                    TempName &= "レオ"
                Case 55 + 1
                    TempName &= "ジェイ"
                Case 56 + 1
                    TempName &= "ブル"
                Case 57 + 1
                    TempName &= "クス"
                Case 58 + 1
                    TempName &= "ウォ"
                Case 59 + 1
                    TempName &= "シ"
            End Select
            ' A second independent draw of 1 to 60 supplies the ending. Endings run up to 4
            ' characters and starts up to 3, so a pair can reach 7; a 3-character start with a
            ' 4-character ending is trimmed by the Mid below to its first 6 characters.
            RndTemp = rnd.Next(1, 61)
            Select Case RndTemp
                Case 0 + 1
                    TempName &= "ケル"
                Case 1 + 1
                    TempName &= "ク"
                Case 2 + 1
                    TempName &= "エル"
                Case 3 + 1
                    TempName &= "ー"
                Case 4 + 1
                    TempName &= "ック"
                Case 5 + 1
                    TempName &= "リー"
                Case 6 + 1
                    TempName &= "ス"
                Case 7 + 1
                    TempName &= "ン"
                Case 8 + 1
                    TempName &= "ルド"
                Case 9 + 1
                    TempName &= "ンク"
                Case 10 + 1
                    TempName &= "ーリー"
                Case 11 + 1
                    TempName &= "シファー"
                Case 12 + 1
                    TempName &= "ニファー"
                Case 13 + 1
                    TempName &= "ング"
                Case 14 + 1
                    TempName &= "ラ"
                Case 15 + 1
                    TempName &= "イル"
                Case 16 + 1
                    TempName &= "ブル"
                Case 17 + 1
                    TempName &= "ーク"
                Case 18 + 1
                    TempName &= "ト"
                Case 19 + 1
                    TempName &= "オ"
                Case 20 + 1
                    TempName &= "サン"
                Case 21 + 1
                    TempName &= "デン"
                Case 22 + 1
                    TempName &= "コウ"
                Case 23 + 1
                    TempName &= "ジョン"
                Case 24 + 1
                    TempName &= "シー"
                Case 25 + 1
                    TempName &= "ンス"
                Case 26 + 1
                    TempName &= "アナ"
                Case 27 + 1
                    TempName &= "イス"
                Case 28 + 1
                    TempName &= "アン"
                Case 29 + 1
                    TempName &= "ンチャ"
                Case 30 + 1
                    TempName &= "ンドラ"
                Case 31 + 1
                    TempName &= "ナ"
                Case 32 + 1
                    TempName &= "ブラ"
                Case 33 + 1
                    TempName &= "リナ"
                Case 34 + 1
                    TempName &= "ガサ"
                Case 35 + 1
                    TempName &= "シア"
                Case 36 + 1
                    TempName &= "ニー"
                Case 37 + 1
                    TempName &= "ラン"
                Case 38 + 1
                    TempName &= "ルフ"
                Case 39 + 1
                    TempName &= "フト"
                Case 40 + 1
                    TempName &= "バー"
                Case 41 + 1
                    TempName &= "サンド"
                Case 42 + 1
                    TempName &= "ーカス"
                Case 43 + 1
                    TempName &= "ーガン"
                Case 44 + 1
                    TempName &= "ゼル"
                Case 45 + 1
                    TempName &= "チャン"
                Case 46 + 1
                    TempName &= "マロ"
                Case 47 + 1
                    TempName &= "ソン"
                Case 48 + 1
                    TempName &= "スン"
                Case 49 + 1
                    TempName &= "ズ"
                Case 50 + 1
                    TempName &= "シス"
                Case 51 + 1
                    TempName &= "ント"
                Case 52 + 1
                    TempName &= "ロ"
                Case 53 + 1
                    TempName &= "ティン"
                Case 54 + 1
                    TempName &= "ナード"
                Case 55 + 1
                    TempName &= "ムズ"
                Case 56 + 1
                    TempName &= "ガリア"
                Case 57 + 1
                    TempName &= "クス"
                Case 58 + 1
                    TempName &= "リック"
                Case 59 + 1
                    TempName &= "レイト"
            End Select
        End If
        ' A name holds at most 6 characters, as a typed one does, so that Save's fixed places fit.
        TempName = Mid(TempName, 1, 6)
    End Sub


    ''' <summary>
    ''' Starts from an empty string so the name holds only the drawn pieces. The field and its label
    ''' are both set here, and no StatusUpDate call follows.
    ''' </summary>
    Private Sub LNAMEautoButton_Click(sender As Object, e As EventArgs) Handles LNAMEautoButton.Click
        Dim TempName As String = ""

        AutoNaming(TempName)
        LName = TempName
        LNameLabel.Text = TempName
    End Sub
    ''' <summary>
    ''' Mirrors the left handler, writing RName and the right label instead.
    ''' </summary>
    Private Sub RNAMEautoButton_Click(sender As Object, e As EventArgs) Handles RNAMEautoButton.Click
        Dim TempName As String = ""

        AutoNaming(TempName)
        RName = TempName
        RNameLabel.Text = TempName
    End Sub

    ''' <summary>
    ''' Either left ability label passes LMaxAb, the Max ability field, to AbilityDictionary rather
    ''' than the Default ability that AutoAllocate(1) writes.
    ''' </summary>
    Private Sub LabLabel_Click(sender As Object, e As EventArgs) Handles LAbLabel.Click, LDefaultAbLabel.Click
        AbilityDictionary(LMaxAb)
    End Sub
    ''' <summary>
    ''' Either right ability label passes RMaxAb, the Max ability field, rather than the Default
    ''' ability that the letter buttons and AutoAllocate(2) write. AutoAllocate(5) sets the two to
    ''' the same letter.
    ''' </summary>
    Private Sub RabLabel_Click(sender As Object, e As EventArgs) Handles RDefaultAbLabel.Click, RAbLabel.Click
        AbilityDictionary(RMaxAb)
    End Sub


End Class
