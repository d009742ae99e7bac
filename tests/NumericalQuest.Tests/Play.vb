Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game the way its player does: a real MainForm, started in a working folder of its
''' own that holds the game's art, its buttons pressed and its labels read.
''' </summary>
Friend Module Play

    ''' <summary>Holds the working folders of this run; the last run's are removed first.</summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "NumericalQuest.Tests")

    Sub New()
        If Directory.Exists(Root) Then Directory.Delete(Root, True)
    End Sub

    ''' <summary>Makes a new working folder with the game's Data folder in it and moves into it.</summary>
    Function NewFolder() As String
        Dim Folder As String = Path.Combine(Root, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "Data"))
        For Each Art As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"))
            File.Copy(Art, Path.Combine(Folder, "Data", Path.GetFileName(Art)))
        Next
        Environment.CurrentDirectory = Folder
        Return Folder
    End Function

    ''' <summary>Opens the window in the current folder and lets it load.</summary>
    Function Open(Optional Form As MainForm = Nothing) As MainForm
        If Form Is Nothing Then Form = New MainForm()
        Form.Show()
        Pump()
        Return Form
    End Function

    ''' <summary>Starts the game in a new folder, as the start command does.</summary>
    Function Start() As MainForm
        NewFolder()
        Return Open()
    End Function

    ''' <summary>Lets the window handle what is waiting, such as the rest of an Async load or save.</summary>
    Sub Pump(Optional Until As Func(Of Boolean) = Nothing)
        Dim Limit As Date = Now.AddMilliseconds(If(Until Is Nothing, 100, 10000))
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop Until Now > Limit OrElse (Until IsNot Nothing AndAlso Until())
    End Sub

    ''' <summary>Presses a button the player can press.</summary>
    Sub Press(Button As Button, Optional Times As Integer = 1)
        For i As Integer = 1 To Times
            Assert.True(Button.Visible AndAlso Button.Enabled, Button.Name & " (" & Button.Text & ") cannot be pressed")
            Button.PerformClick()
        Next
    End Sub

    ''' <summary>Presses Button for as long as it can be pressed, at most Limit times; returns how often.</summary>
    Function PressOn(Button As Button, Optional Limit As Integer = 300) As Integer
        Dim Times As Integer = 0
        Do While Button.Enabled AndAlso Times < Limit
            Button.PerformClick()
            Times += 1
        Loop
        Return Times
    End Function

    ''' <summary>The button of the window with that name, such as "LAbVButton".</summary>
    Function Named(Form As Form, Name As String) As Button
        Return DirectCast(Form.Controls.Find(Name, True).Single(), Button)
    End Function

    ''' <summary>Clicks a label or a picture, as the mouse does.</summary>
    Sub ClickOn(Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>The value left of the slash in a label such as "150　/　200".</summary>
    Function Current(Label As Label) As Long
        Return CLng(Label.Text.Split("　"c)(0))
    End Function

    ''' <summary>
    ''' Presses Button and answers the modal boxes it opens: types Typed into an input box and presses
    ''' OK, or closes a message box. Returns the message boxes' text, or "" when none was shown.
    ''' </summary>
    Function Answer(Button As Button, Optional Typed As String = Nothing) As String
        Dim Shown As String = ""
        Dim Watch As New Timer With {.Interval = 50}
        AddHandler Watch.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Box.Modal Then
                        Dim Text As FieldInfo = Box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                        If Text IsNot Nothing Then Shown &= CStr(Text.GetValue(Box))
                        For Each Field As TextBox In Box.Controls.OfType(Of TextBox)()
                            Field.Text = Typed
                        Next
                        Box.DialogResult = DialogResult.OK
                    End If
                Next
            End Sub
        Watch.Start()
        Press(Button)
        Watch.Dispose()
        Return Shown
    End Function

    ''' <summary>
    ''' Sets one side's fighter in the status screen, as typed into the input boxes, and confirms it.
    ''' Side is "L" or "R".
    ''' </summary>
    Sub Build(Form As MainForm, Side As String, Hp As Integer, At As Integer, Sp As Integer, Ability As String)
        Press(Form.StatusButton)
        Answer(Named(Form, Side & "HPinputButton"), CStr(Hp))
        Answer(Named(Form, Side & "ATinputButton"), CStr(At))
        Answer(Named(Form, Side & "SPinputButton"), CStr(Sp))
        Press(Named(Form, Side & "Ab" & Ability & "Button"))
        Press(Form.ToravelButton)
    End Sub

    ''' <summary>
    ''' Plays on a journey the way a careful player does: walks on, fights phase by phase, takes a
    ''' supply only when the enemy's next blow could fell the traveller, and against the world
    ''' whenever the traveller is hurt. Returns every message shown on the way. The journey was
    ''' finished when the last button offers 旅の終わり; otherwise the traveller fell.
    ''' </summary>
    Function Journey(Form As MainForm) As String
        Dim Seen As New Text.StringBuilder()
        For Steps As Integer = 1 To 10000
            Seen.AppendLine(Form.MessageLabel.Text)
            If Form.SubButton.Text = "旅の終わり" Then Exit For
            Dim Hp As Long = Current(Form.LHpLabel)
            Dim Blow As Long = Current(Form.RAtLabel)
            Dim Lead As Long = Current(Form.LSpLabel) - Current(Form.RSpLabel)
            If Form.RNameLabel.Text = "大鷲" Then Blow -= Math.Min(0, Lead)
            If Form.RNameLabel.Text = "妖精" Then Blow += CLng(Math.Ceiling(Form.LHpLabel.Text.Split("　"c)(2) * 0.2))
            If Form.LAbLabel.Text = "警戒" Then Blow -= Math.Max(0, Lead)
            If Form.RNameLabel.Text = "世界" Then Blow = Long.MaxValue
            If Form.ToravelButton.Enabled AndAlso Form.MainButton.Enabled AndAlso Hp <= Blow AndAlso Hp < Form.LHpLabel.Text.Split("　"c)(2) Then
                Press(Form.ToravelButton)
            ElseIf Form.SubButton.Enabled Then
                Press(Form.SubButton)
            ElseIf Form.MainButton.Enabled Then
                Press(Form.MainButton)
            Else
                Exit For
            End If
        Next
        Return Seen.ToString()
    End Function

End Module

''' <summary>Writes save.dat files the way Save does, to start the game from a chosen state.</summary>
Friend Module Saves

    ''' <summary>
    ''' The 56 characters that Save writes: clear flag, tower record, both fighters (HP halved), the
    ''' record and flag again, the names padded with ロ, and the two face numbers. A fighter is
    ''' written "HP/At/Sp/Ability", for example "200/100/100/N".
    ''' </summary>
    Function SaveLine(Clear As Integer, Record As Integer, Left As String, Right As String, Optional LeftName As String = "桃太郎", Optional RightName As String = "対戦相手", Optional LeftFace As String = "P01", Optional RightFace As String = "P11") As String
        Return (Clear + 10) & (Record + 100) & Fighter(Left) & Fighter(Right) & (Record + 100) & (Clear + 10) &
            Len(LeftName) & LeftName.PadRight(6, "ロ"c) & Len(RightName) & RightName.PadRight(6, "ロ"c) & LeftFace & RightFace
    End Function

    Private Function Fighter(Stats As String) As String
        Dim Part As String() = Stats.Split("/"c)
        Return (CInt(Part(0)) \ 2 + 1000) & (CInt(Part(1)) + 1000) & (CInt(Part(2)) + 1000) & Part(3)
    End Function

    ''' <summary>Writes save.dat in the current folder in the game's own format around Line.</summary>
    Sub WriteSave(Line As String)
        Using Maker As New MainForm()
            Dim Encrypting As Task(Of String) = Maker.EncryptToBase64(Line, New Byte(31) {}, New Byte(15) {})
            Pump(Function() Encrypting.IsCompleted)
            File.WriteAllBytes("save.dat", Text.Encoding.GetEncoding(932).GetBytes(Encrypting.Result))
        End Using
    End Sub

    ''' <summary>Starts the game in a new folder beside a save made of Line, and waits for it to load.</summary>
    Function StartWith(Line As String, Optional Form As MainForm = Nothing) As MainForm
        NewFolder()
        WriteSave(Line)
        Form = Open(Form)
        Pump(Function() Form.MessageLabel.Text.Contains("セーブデータ"))
        Return Form
    End Function

End Module
