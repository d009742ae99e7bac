Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads save.dat, decrypts it and checks that it is a 56-character record. It then rebuilds
    ''' the clear flag, the tower record, both fighters' defaults, names and portrait codes at fixed
    ''' offsets, using the same layout that Save writes.
    ''' </summary>
    Private Async Sub DataLoad()
        Dim DataLine As String
        Dim Fs As New FileStream("save.dat", FileMode.Open, FileAccess.Read)
        ' The upper bound is Length - 1, so the array holds exactly as many bytes as the file, and
        ' one Read call fills it.
        Dim Data As Byte() = New Byte(CInt(Fs.Length - 1)) {}
        Call Fs.Read(Data, 0, Data.Length)
        Call Fs.Close()
        ' バイト配列をテキストに変換します。
        Dim SaveDataEncrypt As String = Encoding.GetEncoding(932).GetString(Data)
        Dim key As Byte() = New Byte(31) {}
        Dim iv As Byte() = New Byte(15) {}
        ' The key and IV must match the ones Save passes to EncryptToBase64, or the text will not
        ' decode back to the record.
        DataLine = Await DecryptFromBase64(SaveDataEncrypt, key, iv)

        ' Any length other than 56 is reported as corrupt, and no game state is changed.
        If DataLine.Length <> 56 Then
            Sentence = "セーブデータが破損しています。"
            MessageLabel.Text = Sentence
        Else
            Dim SystemData As Long
            ' The clear flag is stored twice, at 0 and 34, as flag + 10, and the two copies are
            ' averaged. For example, a flag of 1 gives "11" twice: (11 + 11) / 2 - 10 = 1.
            SystemData = DataLine.Substring(0, 2)
            SystemData = SystemData + CLng(DataLine.Substring(34, 2))
            SystemData = SystemData / 2
            SystemData = SystemData - 10
            ' A decoded flag outside 1 to 3 becomes 0. The tower record is kept only when the flag
            ' is in that range.
            If SystemData >= 1 And SystemData <= 3 Then
                ClearFlag = SystemData
                HiddenAbilityRelease()
            Else
                ClearFlag = 0
            End If
            ' The tower record is also stored twice, at 2 and 31, as record + 100. For example,
            ' "142" twice gives (142 + 142) / 2 - 100 = 42.
            SystemData = DataLine.Substring(2, 3)
            SystemData = SystemData + CLng(DataLine.Substring(31, 3))
            SystemData = SystemData / 2
            SystemData = SystemData - 100
            If (ClearFlag >= 1 And ClearFlag <= 3) Then
                HighScore = SystemData
            Else
                HighScore = 0
            End If
            ' HP is saved as half its value plus 1000, so doubling restores it. For example,
            ' "1100" gives (1100 - 1000) * 2 = 200.
            LDefaultHp = (CInt(DataLine.Substring(5, 4)) - 1000) * 2L
            LDefaultAt = CLng(DataLine.Substring(9, 4)) - 1000
            LDefaultSp = CLng(DataLine.Substring(13, 4)) - 1000
            LDefaultAb = DataLine.Substring(17, 1)
            RDefaultHp = (CInt(DataLine.Substring(18, 4)) - 1000) * 2L
            RDefaultAt = CLng(DataLine.Substring(22, 4)) - 1000
            RDefaultSp = CLng(DataLine.Substring(26, 4)) - 1000
            RDefaultAb = DataLine.Substring(30, 1)
            ' Each name field is a one-digit length followed by six characters, which keeps
            ' RName's length digit at offset 43 whatever LName's length is.
            LName = DataLine.Substring(37, CInt(DataLine.Substring(36, 1)))
            RName = DataLine.Substring(44, CInt(DataLine.Substring(43, 1)))
            LNameLabel.Text = LName
            RNameLabel.Text = RName
            ' The three characters rebuild the same path that Save cut from ImageLocation after
            ' the "Data/" prefix.
            LPicture.ImageLocation = "Data/" & DataLine.Substring(50, 3) & ".bmp"
            RPicture.ImageLocation = "Data/" & DataLine.Substring(53, 3) & ".bmp"
            GameMode = 0
            FreeFightMode = 0
            ToravelMode = 0
            TowerMode = 0
            Fase = 0
            OneThousantDaysFlag = 0
            MainButton.Text = "フリーファイト"
            StatusButton.Text = "ステータス変更"
            SaveButton.Visible = True
            ToravelButton.Visible = True
            MainButton.Enabled = True
            TurnSkipButton.Enabled = False
            NextTurnLabel.Visible = False
            Call HardReset()
            Select Case ClearFlag
                Case 1
                    ToravelRecordLabel.Text = "クリア"
                Case 2
                    ToravelRecordLabel.Text = "完全クリア"
            End Select
            If HighScore < 99 Then
                TowerRecordLabel.Text = HighScore & "階"
            Else
                TowerRecordLabel.Text = "最上99階"
            End If
            Call SentenceWrite("おかえり！　数値探求へ！")
            Call SentenceWrite("セーブデータを読み込みました。")
            LHpLabel.Text = LRealHp & "　/　" & LMaxHp
            LAtLabel.Text = LRealAt & "　/　" & LMaxAt
            LSpLabel.Text = LRealSp & "　/　" & LMaxSp
            Call AbilityWrite("L", LRealAb, LMaxAb)
            RHpLabel.Text = RRealHp & "　/　" & RMaxHp
            RAtLabel.Text = RRealAt & "　/　" & RMaxAt
            RSpLabel.Text = RRealSp & "　/　" & RMaxSp
            Call AbilityWrite("R", RRealAb, RMaxAb)
            LNameLabel.Text = LName
            RNameLabel.Text = RName
            MessageLabel.Text = Sentence
        End If
    End Sub

    ''' <summary>
    ''' Builds the 56-character record that DataLoad parses, encrypts it and overwrites save.dat.
    ''' </summary>
    Private Async Sub Save()
        Dim DataLine As String
        Dim TextLength As Long
        DataLine = ClearFlag + 10
        ' The + binds tighter than &, so HighScore + 100 is added as a number before it is
        ' appended.
        DataLine = DataLine & HighScore + 100
        ' An even HP keeps this field at four digits. For example, 200 / 2 + 1000 gives "1100".
        DataLine = DataLine & LDefaultHp / 2 + 1000
        DataLine = DataLine & LDefaultAt + 1000
        DataLine = DataLine & LDefaultSp + 1000
        DataLine = DataLine & LDefaultAb
        DataLine = DataLine & RDefaultHp / 2 + 1000
        DataLine = DataLine & RDefaultAt + 1000
        DataLine = DataLine & RDefaultSp + 1000
        DataLine = DataLine & RDefaultAb
        DataLine = DataLine & HighScore + 100
        DataLine = DataLine & ClearFlag + 10
        DataLine = DataLine & Len(LName)
        DataLine = DataLine & LName
        TextLength = 6 - Len(LName)
        If TextLength < 6 Then
            ' Pads the name with "ロ" up to six characters, so every later field stays at a fixed
            ' offset.
            For loopcount = 1 To TextLength
                DataLine = DataLine & "ロ"
            Next
        End If
        DataLine = DataLine & Len(RName)
        DataLine = DataLine & RName
        TextLength = 6 - Len(RName)
        If TextLength < 6 Then
            For loopcount = 1 To TextLength
                DataLine = DataLine & "ロ"
            Next
        End If
        ' Substring(5, 3) takes the three characters that follow "Data/".
        DataLine = DataLine & LPicture.ImageLocation.Substring(5, 3)
        DataLine = DataLine & RPicture.ImageLocation.Substring(5, 3)
        Dim key As Byte() = New Byte(31) {}
        Dim iv As Byte() = New Byte(15) {}
        ' 暗号化
        Dim encryptedText As String = Await EncryptToBase64(DataLine, key, iv)
        ' バイト配列に変換します。
        Dim SaveDataEncrypt As Byte() = Encoding.GetEncoding(932).GetBytes(encryptedText)
        Dim Fs As New FileStream("save.dat", FileMode.Create, FileAccess.Write)
        Call Fs.Write(SaveDataEncrypt, 0, SaveDataEncrypt.Length)
        Call Fs.Close()

        Call SoftReset()
        Call SentenceWrite("セーブが完了。")
        Call ImageWrite()
    End Sub

    Public Async Function EncryptToBase64(plainText As String, key As Byte(), iv As Byte()) As Task(Of String)
        ' The plaintext is encoded as UTF-16, so decryption has to decode with the same encoding.
        Dim plaintextBytes As Byte() = Encoding.Unicode.GetBytes(plainText)
        Console.WriteLine(String.Format("平文のバイト型配列の長さ={0}", plaintextBytes.Length))

        Using aes = New AesManaged()
            Using encryptor = aes.CreateEncryptor(key, iv)
                Using ms = New MemoryStream()
                    Using cs = New CryptoStream(ms, encryptor, CryptoStreamMode.Write)
                        Await cs.WriteAsync(plaintextBytes, 0, plaintextBytes.Length)
                    End Using
                    ' Disposing the CryptoStream writes the final padded block, so the array is
                    ' read only after End Using. A 56-character record is 112 bytes, and padding
                    ' brings it to 128.
                    Dim encryptedBytes As Byte() = ms.ToArray()
                    Console.WriteLine(String.Format("暗号のバイト型配列の長さ={0}", encryptedBytes.Length))
                    Return Convert.ToBase64String(encryptedBytes)
                End Using
            End Using
        End Using
    End Function

End Class
