Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.LHpLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LAtLabel = New System.Windows.Forms.Label()
        Me.LSpLabel = New System.Windows.Forms.Label()
        Me.LAbLabel = New System.Windows.Forms.Label()
        Me.LDefaultHpLabel = New System.Windows.Forms.Label()
        Me.LDefaultAtLabel = New System.Windows.Forms.Label()
        Me.LDefaultSpLabel = New System.Windows.Forms.Label()
        Me.LDefaultAbLabel = New System.Windows.Forms.Label()
        Me.LNameLabel = New System.Windows.Forms.Label()
        Me.LHpber = New System.Windows.Forms.Label()
        Me.RHpBer = New System.Windows.Forms.Label()
        Me.RNameLabel = New System.Windows.Forms.Label()
        Me.RDefaultAbLabel = New System.Windows.Forms.Label()
        Me.RDefaultSpLabel = New System.Windows.Forms.Label()
        Me.RDefaultAtLabel = New System.Windows.Forms.Label()
        Me.RDefaultHpLabel = New System.Windows.Forms.Label()
        Me.RAbLabel = New System.Windows.Forms.Label()
        Me.RSpLabel = New System.Windows.Forms.Label()
        Me.RAtLabel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RHpLabel = New System.Windows.Forms.Label()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.MainButton = New System.Windows.Forms.Button()
        Me.ToravelButton = New System.Windows.Forms.Button()
        Me.StatusButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.LHPplus1 = New System.Windows.Forms.Button()
        Me.LHPplus100 = New System.Windows.Forms.Button()
        Me.LHPcenter = New System.Windows.Forms.Button()
        Me.LHPplus10 = New System.Windows.Forms.Button()
        Me.LHPminus1 = New System.Windows.Forms.Button()
        Me.LHPminus10 = New System.Windows.Forms.Button()
        Me.LHPminus100 = New System.Windows.Forms.Button()
        Me.LATminus100 = New System.Windows.Forms.Button()
        Me.LATminus10 = New System.Windows.Forms.Button()
        Me.LATminus1 = New System.Windows.Forms.Button()
        Me.LATplus10 = New System.Windows.Forms.Button()
        Me.LATcenter = New System.Windows.Forms.Button()
        Me.LATplus100 = New System.Windows.Forms.Button()
        Me.LATplus1 = New System.Windows.Forms.Button()
        Me.LSPminus100 = New System.Windows.Forms.Button()
        Me.LSPminus10 = New System.Windows.Forms.Button()
        Me.LSPminus1 = New System.Windows.Forms.Button()
        Me.LSPplus10 = New System.Windows.Forms.Button()
        Me.LSPcenter = New System.Windows.Forms.Button()
        Me.LSPplus100 = New System.Windows.Forms.Button()
        Me.LSPplus1 = New System.Windows.Forms.Button()
        Me.RHPplus1 = New System.Windows.Forms.Button()
        Me.RHPplus100 = New System.Windows.Forms.Button()
        Me.RHPcenter = New System.Windows.Forms.Button()
        Me.RHPplus10 = New System.Windows.Forms.Button()
        Me.RHPminus1 = New System.Windows.Forms.Button()
        Me.RHPminus10 = New System.Windows.Forms.Button()
        Me.RHPminus100 = New System.Windows.Forms.Button()
        Me.RATplus1 = New System.Windows.Forms.Button()
        Me.RATplus100 = New System.Windows.Forms.Button()
        Me.RATcenter = New System.Windows.Forms.Button()
        Me.RATplus10 = New System.Windows.Forms.Button()
        Me.RATminus1 = New System.Windows.Forms.Button()
        Me.RATminus10 = New System.Windows.Forms.Button()
        Me.RATminus100 = New System.Windows.Forms.Button()
        Me.RSPplus1 = New System.Windows.Forms.Button()
        Me.RSPplus100 = New System.Windows.Forms.Button()
        Me.RSPcenter = New System.Windows.Forms.Button()
        Me.RSPplus10 = New System.Windows.Forms.Button()
        Me.RSPminus1 = New System.Windows.Forms.Button()
        Me.RSPminus10 = New System.Windows.Forms.Button()
        Me.RSPminus100 = New System.Windows.Forms.Button()
        Me.RButtonGroup = New System.Windows.Forms.GroupBox()
        Me.RAbNButton = New System.Windows.Forms.Button()
        Me.RAbAButton = New System.Windows.Forms.Button()
        Me.RAbBButton = New System.Windows.Forms.Button()
        Me.RAbDButton = New System.Windows.Forms.Button()
        Me.RAbFButton = New System.Windows.Forms.Button()
        Me.RAbHButton = New System.Windows.Forms.Button()
        Me.RAbMButton = New System.Windows.Forms.Button()
        Me.RAbQButton = New System.Windows.Forms.Button()
        Me.RAbSButton = New System.Windows.Forms.Button()
        Me.RAbZButton = New System.Windows.Forms.Button()
        Me.RAbWButton = New System.Windows.Forms.Button()
        Me.RAbYButton = New System.Windows.Forms.Button()
        Me.RAbRButton = New System.Windows.Forms.Button()
        Me.RAbXButton = New System.Windows.Forms.Button()
        Me.RAbEButton = New System.Windows.Forms.Button()
        Me.RAbVButton = New System.Windows.Forms.Button()
        Me.RAbCButton = New System.Windows.Forms.Button()
        Me.RAbUButton = New System.Windows.Forms.Button()
        Me.RAbGButton = New System.Windows.Forms.Button()
        Me.RAbTButton = New System.Windows.Forms.Button()
        Me.RAbIButton = New System.Windows.Forms.Button()
        Me.RAbPButton = New System.Windows.Forms.Button()
        Me.RAbJButton = New System.Windows.Forms.Button()
        Me.RAbLButton = New System.Windows.Forms.Button()
        Me.RAbOButton = New System.Windows.Forms.Button()
        Me.RAbKButton = New System.Windows.Forms.Button()
        Me.LButtonGroup = New System.Windows.Forms.GroupBox()
        Me.LAbNButton = New System.Windows.Forms.Button()
        Me.LAbAButton = New System.Windows.Forms.Button()
        Me.LAbBButton = New System.Windows.Forms.Button()
        Me.LAbDButton = New System.Windows.Forms.Button()
        Me.LAbFButton = New System.Windows.Forms.Button()
        Me.LAbHButton = New System.Windows.Forms.Button()
        Me.LAbMButton = New System.Windows.Forms.Button()
        Me.LAbQButton = New System.Windows.Forms.Button()
        Me.LAbSButton = New System.Windows.Forms.Button()
        Me.LAbZButton = New System.Windows.Forms.Button()
        Me.LAbWButton = New System.Windows.Forms.Button()
        Me.LAbYButton = New System.Windows.Forms.Button()
        Me.LAbRButton = New System.Windows.Forms.Button()
        Me.LAbXButton = New System.Windows.Forms.Button()
        Me.LAbEButton = New System.Windows.Forms.Button()
        Me.LAbVButton = New System.Windows.Forms.Button()
        Me.LAbCButton = New System.Windows.Forms.Button()
        Me.LAbUButton = New System.Windows.Forms.Button()
        Me.LAbGButton = New System.Windows.Forms.Button()
        Me.LAbTButton = New System.Windows.Forms.Button()
        Me.LAbIButton = New System.Windows.Forms.Button()
        Me.LAbPButton = New System.Windows.Forms.Button()
        Me.LAbJButton = New System.Windows.Forms.Button()
        Me.LAbOButton = New System.Windows.Forms.Button()
        Me.LAbKButton = New System.Windows.Forms.Button()
        Me.LAbLButton = New System.Windows.Forms.Button()
        Me.LHPinputButton = New System.Windows.Forms.Button()
        Me.LNAMEinputButton = New System.Windows.Forms.Button()
        Me.RNAMEinputButton = New System.Windows.Forms.Button()
        Me.LATinputButton = New System.Windows.Forms.Button()
        Me.LSPinputButton = New System.Windows.Forms.Button()
        Me.RSPinputButton = New System.Windows.Forms.Button()
        Me.RATinputButton = New System.Windows.Forms.Button()
        Me.RHPinputButton = New System.Windows.Forms.Button()
        Me.TitleButton = New System.Windows.Forms.Button()
        Me.LNAMEautoButton = New System.Windows.Forms.Button()
        Me.RNAMEautoButton = New System.Windows.Forms.Button()
        Me.LBasicPointLabel = New System.Windows.Forms.Label()
        Me.LBPsumLabel = New System.Windows.Forms.Label()
        Me.LBPleastLabel = New System.Windows.Forms.Label()
        Me.RBPleastLabel = New System.Windows.Forms.Label()
        Me.RBPsumLabel = New System.Windows.Forms.Label()
        Me.RBasicPointLabel = New System.Windows.Forms.Label()
        Me.LALLautoButton = New System.Windows.Forms.Button()
        Me.RALLautoButton = New System.Windows.Forms.Button()
        Me.TurnSkipButton = New System.Windows.Forms.Button()
        Me.SubButton = New System.Windows.Forms.Button()
        Me.TowerButton = New System.Windows.Forms.Button()
        Me.StoryButton = New System.Windows.Forms.Button()
        Me.RuleButton = New System.Windows.Forms.Button()
        Me.ToravelRecordLabel = New System.Windows.Forms.Label()
        Me.TowerRecordLabel = New System.Windows.Forms.Label()
        Me.NextTurnLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FaceGroup = New System.Windows.Forms.GroupBox()
        Me.Face30Picture = New System.Windows.Forms.PictureBox()
        Me.Face29Picture = New System.Windows.Forms.PictureBox()
        Me.Face28Picture = New System.Windows.Forms.PictureBox()
        Me.Face27Picture = New System.Windows.Forms.PictureBox()
        Me.Face26Picture = New System.Windows.Forms.PictureBox()
        Me.Face25Picture = New System.Windows.Forms.PictureBox()
        Me.Face24Picture = New System.Windows.Forms.PictureBox()
        Me.Face23Picture = New System.Windows.Forms.PictureBox()
        Me.Face22Picture = New System.Windows.Forms.PictureBox()
        Me.Face21Picture = New System.Windows.Forms.PictureBox()
        Me.Face20Picture = New System.Windows.Forms.PictureBox()
        Me.Face19Picture = New System.Windows.Forms.PictureBox()
        Me.Face18Picture = New System.Windows.Forms.PictureBox()
        Me.Face17Picture = New System.Windows.Forms.PictureBox()
        Me.Face16Picture = New System.Windows.Forms.PictureBox()
        Me.Face15Picture = New System.Windows.Forms.PictureBox()
        Me.Face14Picture = New System.Windows.Forms.PictureBox()
        Me.Face13Picture = New System.Windows.Forms.PictureBox()
        Me.Face12Picture = New System.Windows.Forms.PictureBox()
        Me.Face11Picture = New System.Windows.Forms.PictureBox()
        Me.FaceCancelButton = New System.Windows.Forms.Button()
        Me.FaceEnterButton = New System.Windows.Forms.Button()
        Me.FaceE10Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE9Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE8Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE7Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE6Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE5Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE4Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE3Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE2Picture = New System.Windows.Forms.PictureBox()
        Me.FaceE1Picture = New System.Windows.Forms.PictureBox()
        Me.Face10Picture = New System.Windows.Forms.PictureBox()
        Me.Face9Picture = New System.Windows.Forms.PictureBox()
        Me.Face8Picture = New System.Windows.Forms.PictureBox()
        Me.Face7Picture = New System.Windows.Forms.PictureBox()
        Me.Face6Picture = New System.Windows.Forms.PictureBox()
        Me.Face5Picture = New System.Windows.Forms.PictureBox()
        Me.Face4Picture = New System.Windows.Forms.PictureBox()
        Me.Face3Picture = New System.Windows.Forms.PictureBox()
        Me.Face2Picture = New System.Windows.Forms.PictureBox()
        Me.Face1Picture = New System.Windows.Forms.PictureBox()
        Me.SampleFacePicture = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LFaceChangeButton = New System.Windows.Forms.Button()
        Me.RFaceChangeButton = New System.Windows.Forms.Button()
        Me.EnemyPicture = New System.Windows.Forms.PictureBox()
        Me.LPicture = New System.Windows.Forms.PictureBox()
        Me.RPicture = New System.Windows.Forms.PictureBox()
        Me.BackGroundPicture = New System.Windows.Forms.PictureBox()
        Me.ReverseButton = New System.Windows.Forms.Button()
        Me.RButtonGroup.SuspendLayout()
        Me.LButtonGroup.SuspendLayout()
        Me.FaceGroup.SuspendLayout()
        CType(Me.Face30Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face29Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face28Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face27Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face26Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face25Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face24Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face23Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face22Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face21Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face20Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face19Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face18Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face17Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face16Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face15Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face14Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face13Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face12Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face11Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE10Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE9Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE8Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE7Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE6Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE5Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE4Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE3Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaceE1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face10Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face9Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face8Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face7Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face6Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face5Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face4Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face3Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Face1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleFacePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnemyPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackGroundPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LHpLabel
        '
        Me.LHpLabel.BackColor = System.Drawing.Color.White
        Me.LHpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LHpLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LHpLabel.Location = New System.Drawing.Point(251, 75)
        Me.LHpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LHpLabel.Name = "LHpLabel"
        Me.LHpLabel.Size = New System.Drawing.Size(178, 28)
        Me.LHpLabel.TabIndex = 2
        Me.LHpLabel.Text = "200 / 200"
        Me.LHpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(196, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "HP："
        '
        'LAtLabel
        '
        Me.LAtLabel.BackColor = System.Drawing.Color.White
        Me.LAtLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LAtLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAtLabel.Location = New System.Drawing.Point(251, 102)
        Me.LAtLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LAtLabel.Name = "LAtLabel"
        Me.LAtLabel.Size = New System.Drawing.Size(178, 28)
        Me.LAtLabel.TabIndex = 7
        Me.LAtLabel.Text = "100 / 100"
        Me.LAtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LSpLabel
        '
        Me.LSpLabel.BackColor = System.Drawing.Color.White
        Me.LSpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LSpLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSpLabel.Location = New System.Drawing.Point(251, 129)
        Me.LSpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LSpLabel.Name = "LSpLabel"
        Me.LSpLabel.Size = New System.Drawing.Size(178, 28)
        Me.LSpLabel.TabIndex = 8
        Me.LSpLabel.Text = "100 / 100"
        Me.LSpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAbLabel
        '
        Me.LAbLabel.BackColor = System.Drawing.Color.White
        Me.LAbLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LAbLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbLabel.Location = New System.Drawing.Point(251, 156)
        Me.LAbLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbLabel.Name = "LAbLabel"
        Me.LAbLabel.Size = New System.Drawing.Size(178, 30)
        Me.LAbLabel.TabIndex = 9
        Me.LAbLabel.Text = "無"
        Me.LAbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDefaultHpLabel
        '
        Me.LDefaultHpLabel.BackColor = System.Drawing.Color.White
        Me.LDefaultHpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDefaultHpLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDefaultHpLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LDefaultHpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDefaultHpLabel.Location = New System.Drawing.Point(196, 75)
        Me.LDefaultHpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LDefaultHpLabel.Name = "LDefaultHpLabel"
        Me.LDefaultHpLabel.Size = New System.Drawing.Size(56, 28)
        Me.LDefaultHpLabel.TabIndex = 10
        Me.LDefaultHpLabel.Text = "H P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LDefaultHpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDefaultAtLabel
        '
        Me.LDefaultAtLabel.BackColor = System.Drawing.Color.White
        Me.LDefaultAtLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDefaultAtLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDefaultAtLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LDefaultAtLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDefaultAtLabel.Location = New System.Drawing.Point(196, 102)
        Me.LDefaultAtLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LDefaultAtLabel.Name = "LDefaultAtLabel"
        Me.LDefaultAtLabel.Size = New System.Drawing.Size(56, 28)
        Me.LDefaultAtLabel.TabIndex = 11
        Me.LDefaultAtLabel.Text = "攻撃"
        Me.LDefaultAtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDefaultSpLabel
        '
        Me.LDefaultSpLabel.BackColor = System.Drawing.Color.White
        Me.LDefaultSpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDefaultSpLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDefaultSpLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LDefaultSpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDefaultSpLabel.Location = New System.Drawing.Point(196, 129)
        Me.LDefaultSpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LDefaultSpLabel.Name = "LDefaultSpLabel"
        Me.LDefaultSpLabel.Size = New System.Drawing.Size(56, 28)
        Me.LDefaultSpLabel.TabIndex = 12
        Me.LDefaultSpLabel.Text = "速度"
        Me.LDefaultSpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDefaultAbLabel
        '
        Me.LDefaultAbLabel.BackColor = System.Drawing.Color.White
        Me.LDefaultAbLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LDefaultAbLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LDefaultAbLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LDefaultAbLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LDefaultAbLabel.Location = New System.Drawing.Point(196, 156)
        Me.LDefaultAbLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LDefaultAbLabel.Name = "LDefaultAbLabel"
        Me.LDefaultAbLabel.Size = New System.Drawing.Size(56, 30)
        Me.LDefaultAbLabel.TabIndex = 13
        Me.LDefaultAbLabel.Text = "能力"
        Me.LDefaultAbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LNameLabel
        '
        Me.LNameLabel.BackColor = System.Drawing.Color.White
        Me.LNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!)
        Me.LNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LNameLabel.Location = New System.Drawing.Point(196, 33)
        Me.LNameLabel.Name = "LNameLabel"
        Me.LNameLabel.Size = New System.Drawing.Size(160, 28)
        Me.LNameLabel.TabIndex = 18
        Me.LNameLabel.Text = "桃太郎"
        '
        'LHpber
        '
        Me.LHpber.BackColor = System.Drawing.Color.DarkRed
        Me.LHpber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LHpber.Cursor = System.Windows.Forms.Cursors.Default
        Me.LHpber.Font = New System.Drawing.Font("HGS明朝B", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHpber.ForeColor = System.Drawing.Color.Tomato
        Me.LHpber.Location = New System.Drawing.Point(219, 60)
        Me.LHpber.Margin = New System.Windows.Forms.Padding(0)
        Me.LHpber.Name = "LHpber"
        Me.LHpber.Size = New System.Drawing.Size(209, 16)
        Me.LHpber.TabIndex = 19
        Me.LHpber.Text = "||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||" &
    "||||||||||||||||||||"
        Me.LHpber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RHpBer
        '
        Me.RHpBer.BackColor = System.Drawing.Color.DarkRed
        Me.RHpBer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RHpBer.Cursor = System.Windows.Forms.Cursors.Default
        Me.RHpBer.Font = New System.Drawing.Font("HGS明朝B", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHpBer.ForeColor = System.Drawing.Color.Tomato
        Me.RHpBer.Location = New System.Drawing.Point(505, 60)
        Me.RHpBer.Margin = New System.Windows.Forms.Padding(0)
        Me.RHpBer.Name = "RHpBer"
        Me.RHpBer.Size = New System.Drawing.Size(209, 16)
        Me.RHpBer.TabIndex = 30
        Me.RHpBer.Text = "||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||||" &
    "||||||||||||||||||||*"
        Me.RHpBer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RNameLabel
        '
        Me.RNameLabel.BackColor = System.Drawing.Color.White
        Me.RNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RNameLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!)
        Me.RNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RNameLabel.Location = New System.Drawing.Point(482, 33)
        Me.RNameLabel.Name = "RNameLabel"
        Me.RNameLabel.Size = New System.Drawing.Size(160, 28)
        Me.RNameLabel.TabIndex = 29
        Me.RNameLabel.Text = "対戦相手"
        '
        'RDefaultAbLabel
        '
        Me.RDefaultAbLabel.BackColor = System.Drawing.Color.White
        Me.RDefaultAbLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RDefaultAbLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RDefaultAbLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RDefaultAbLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RDefaultAbLabel.Location = New System.Drawing.Point(482, 156)
        Me.RDefaultAbLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RDefaultAbLabel.Name = "RDefaultAbLabel"
        Me.RDefaultAbLabel.Size = New System.Drawing.Size(56, 30)
        Me.RDefaultAbLabel.TabIndex = 28
        Me.RDefaultAbLabel.Text = "能力"
        Me.RDefaultAbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RDefaultSpLabel
        '
        Me.RDefaultSpLabel.BackColor = System.Drawing.Color.White
        Me.RDefaultSpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RDefaultSpLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RDefaultSpLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RDefaultSpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RDefaultSpLabel.Location = New System.Drawing.Point(482, 129)
        Me.RDefaultSpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RDefaultSpLabel.Name = "RDefaultSpLabel"
        Me.RDefaultSpLabel.Size = New System.Drawing.Size(56, 28)
        Me.RDefaultSpLabel.TabIndex = 27
        Me.RDefaultSpLabel.Text = "速度"
        Me.RDefaultSpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RDefaultAtLabel
        '
        Me.RDefaultAtLabel.BackColor = System.Drawing.Color.White
        Me.RDefaultAtLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RDefaultAtLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RDefaultAtLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RDefaultAtLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RDefaultAtLabel.Location = New System.Drawing.Point(482, 102)
        Me.RDefaultAtLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RDefaultAtLabel.Name = "RDefaultAtLabel"
        Me.RDefaultAtLabel.Size = New System.Drawing.Size(56, 28)
        Me.RDefaultAtLabel.TabIndex = 26
        Me.RDefaultAtLabel.Text = "攻撃"
        Me.RDefaultAtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RDefaultHpLabel
        '
        Me.RDefaultHpLabel.BackColor = System.Drawing.Color.White
        Me.RDefaultHpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RDefaultHpLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RDefaultHpLabel.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RDefaultHpLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RDefaultHpLabel.Location = New System.Drawing.Point(482, 75)
        Me.RDefaultHpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RDefaultHpLabel.Name = "RDefaultHpLabel"
        Me.RDefaultHpLabel.Size = New System.Drawing.Size(56, 28)
        Me.RDefaultHpLabel.TabIndex = 25
        Me.RDefaultHpLabel.Text = "H P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RDefaultHpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RAbLabel
        '
        Me.RAbLabel.BackColor = System.Drawing.Color.White
        Me.RAbLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAbLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbLabel.Location = New System.Drawing.Point(537, 156)
        Me.RAbLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbLabel.Name = "RAbLabel"
        Me.RAbLabel.Size = New System.Drawing.Size(178, 30)
        Me.RAbLabel.TabIndex = 24
        Me.RAbLabel.Text = "無"
        Me.RAbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RSpLabel
        '
        Me.RSpLabel.BackColor = System.Drawing.Color.White
        Me.RSpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RSpLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSpLabel.Location = New System.Drawing.Point(537, 129)
        Me.RSpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RSpLabel.Name = "RSpLabel"
        Me.RSpLabel.Size = New System.Drawing.Size(178, 28)
        Me.RSpLabel.TabIndex = 23
        Me.RSpLabel.Text = "100 / 100"
        Me.RSpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RAtLabel
        '
        Me.RAtLabel.BackColor = System.Drawing.Color.White
        Me.RAtLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RAtLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAtLabel.Location = New System.Drawing.Point(537, 102)
        Me.RAtLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RAtLabel.Name = "RAtLabel"
        Me.RAtLabel.Size = New System.Drawing.Size(178, 28)
        Me.RAtLabel.TabIndex = 22
        Me.RAtLabel.Text = "100 / 100"
        Me.RAtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(482, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "HP："
        '
        'RHpLabel
        '
        Me.RHpLabel.BackColor = System.Drawing.Color.White
        Me.RHpLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RHpLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHpLabel.Location = New System.Drawing.Point(537, 75)
        Me.RHpLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RHpLabel.Name = "RHpLabel"
        Me.RHpLabel.Size = New System.Drawing.Size(178, 28)
        Me.RHpLabel.TabIndex = 20
        Me.RHpLabel.Text = "200 / 200"
        Me.RHpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.LightGray
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MessageLabel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(174, 204)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(560, 144)
        Me.MessageLabel.TabIndex = 31
        '
        'MainButton
        '
        Me.MainButton.BackColor = System.Drawing.Color.DarkGray
        Me.MainButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.MainButton.Location = New System.Drawing.Point(380, 351)
        Me.MainButton.Name = "MainButton"
        Me.MainButton.Size = New System.Drawing.Size(162, 63)
        Me.MainButton.TabIndex = 32
        Me.MainButton.TabStop = False
        Me.MainButton.Text = "フリーファイト"
        Me.MainButton.UseVisualStyleBackColor = False
        '
        'ToravelButton
        '
        Me.ToravelButton.BackColor = System.Drawing.Color.DarkGray
        Me.ToravelButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.ToravelButton.Location = New System.Drawing.Point(228, 423)
        Me.ToravelButton.Name = "ToravelButton"
        Me.ToravelButton.Size = New System.Drawing.Size(152, 56)
        Me.ToravelButton.TabIndex = 33
        Me.ToravelButton.TabStop = False
        Me.ToravelButton.Text = "旅を始める"
        Me.ToravelButton.UseVisualStyleBackColor = False
        '
        'StatusButton
        '
        Me.StatusButton.BackColor = System.Drawing.Color.DarkGray
        Me.StatusButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.StatusButton.Location = New System.Drawing.Point(70, 423)
        Me.StatusButton.Name = "StatusButton"
        Me.StatusButton.Size = New System.Drawing.Size(152, 56)
        Me.StatusButton.TabIndex = 34
        Me.StatusButton.TabStop = False
        Me.StatusButton.Text = "ステータス変更"
        Me.StatusButton.UseVisualStyleBackColor = False
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.DarkGray
        Me.SaveButton.Font = New System.Drawing.Font("MS UI Gothic", 14.0!)
        Me.SaveButton.Location = New System.Drawing.Point(642, 495)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(116, 54)
        Me.SaveButton.TabIndex = 35
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "セーブ"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'LHPplus1
        '
        Me.LHPplus1.BackColor = System.Drawing.Color.DarkGray
        Me.LHPplus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPplus1.Location = New System.Drawing.Point(184, 15)
        Me.LHPplus1.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPplus1.Name = "LHPplus1"
        Me.LHPplus1.Size = New System.Drawing.Size(44, 28)
        Me.LHPplus1.TabIndex = 36
        Me.LHPplus1.TabStop = False
        Me.LHPplus1.Text = "+2"
        Me.LHPplus1.UseVisualStyleBackColor = False
        '
        'LHPplus100
        '
        Me.LHPplus100.BackColor = System.Drawing.Color.DarkGray
        Me.LHPplus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPplus100.Location = New System.Drawing.Point(272, 15)
        Me.LHPplus100.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPplus100.Name = "LHPplus100"
        Me.LHPplus100.Size = New System.Drawing.Size(44, 28)
        Me.LHPplus100.TabIndex = 37
        Me.LHPplus100.TabStop = False
        Me.LHPplus100.Text = "+100"
        Me.LHPplus100.UseVisualStyleBackColor = False
        '
        'LHPcenter
        '
        Me.LHPcenter.BackColor = System.Drawing.Color.DarkGray
        Me.LHPcenter.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPcenter.Location = New System.Drawing.Point(140, 15)
        Me.LHPcenter.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPcenter.Name = "LHPcenter"
        Me.LHPcenter.Size = New System.Drawing.Size(44, 28)
        Me.LHPcenter.TabIndex = 42
        Me.LHPcenter.TabStop = False
        Me.LHPcenter.Text = "HP"
        Me.LHPcenter.UseVisualStyleBackColor = False
        '
        'LHPplus10
        '
        Me.LHPplus10.BackColor = System.Drawing.Color.DarkGray
        Me.LHPplus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPplus10.Location = New System.Drawing.Point(228, 15)
        Me.LHPplus10.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPplus10.Name = "LHPplus10"
        Me.LHPplus10.Size = New System.Drawing.Size(44, 28)
        Me.LHPplus10.TabIndex = 43
        Me.LHPplus10.TabStop = False
        Me.LHPplus10.Text = "+20"
        Me.LHPplus10.UseVisualStyleBackColor = False
        '
        'LHPminus1
        '
        Me.LHPminus1.BackColor = System.Drawing.Color.DarkGray
        Me.LHPminus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPminus1.Location = New System.Drawing.Point(96, 15)
        Me.LHPminus1.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPminus1.Name = "LHPminus1"
        Me.LHPminus1.Size = New System.Drawing.Size(44, 28)
        Me.LHPminus1.TabIndex = 44
        Me.LHPminus1.TabStop = False
        Me.LHPminus1.Text = "-2"
        Me.LHPminus1.UseVisualStyleBackColor = False
        '
        'LHPminus10
        '
        Me.LHPminus10.BackColor = System.Drawing.Color.DarkGray
        Me.LHPminus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPminus10.Location = New System.Drawing.Point(52, 15)
        Me.LHPminus10.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPminus10.Name = "LHPminus10"
        Me.LHPminus10.Size = New System.Drawing.Size(44, 28)
        Me.LHPminus10.TabIndex = 45
        Me.LHPminus10.TabStop = False
        Me.LHPminus10.Text = "-20"
        Me.LHPminus10.UseVisualStyleBackColor = False
        '
        'LHPminus100
        '
        Me.LHPminus100.BackColor = System.Drawing.Color.DarkGray
        Me.LHPminus100.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LHPminus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPminus100.Location = New System.Drawing.Point(8, 15)
        Me.LHPminus100.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPminus100.Name = "LHPminus100"
        Me.LHPminus100.Size = New System.Drawing.Size(44, 28)
        Me.LHPminus100.TabIndex = 46
        Me.LHPminus100.TabStop = False
        Me.LHPminus100.Text = "-100"
        Me.LHPminus100.UseVisualStyleBackColor = False
        '
        'LATminus100
        '
        Me.LATminus100.BackColor = System.Drawing.Color.DarkGray
        Me.LATminus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATminus100.Location = New System.Drawing.Point(8, 44)
        Me.LATminus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATminus100.Name = "LATminus100"
        Me.LATminus100.Size = New System.Drawing.Size(44, 28)
        Me.LATminus100.TabIndex = 53
        Me.LATminus100.TabStop = False
        Me.LATminus100.Text = "-50"
        Me.LATminus100.UseVisualStyleBackColor = False
        '
        'LATminus10
        '
        Me.LATminus10.BackColor = System.Drawing.Color.DarkGray
        Me.LATminus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATminus10.Location = New System.Drawing.Point(52, 44)
        Me.LATminus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATminus10.Name = "LATminus10"
        Me.LATminus10.Size = New System.Drawing.Size(44, 28)
        Me.LATminus10.TabIndex = 52
        Me.LATminus10.TabStop = False
        Me.LATminus10.Text = "-10"
        Me.LATminus10.UseVisualStyleBackColor = False
        '
        'LATminus1
        '
        Me.LATminus1.BackColor = System.Drawing.Color.DarkGray
        Me.LATminus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATminus1.Location = New System.Drawing.Point(96, 44)
        Me.LATminus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATminus1.Name = "LATminus1"
        Me.LATminus1.Size = New System.Drawing.Size(44, 28)
        Me.LATminus1.TabIndex = 51
        Me.LATminus1.TabStop = False
        Me.LATminus1.Text = "-1"
        Me.LATminus1.UseVisualStyleBackColor = False
        '
        'LATplus10
        '
        Me.LATplus10.BackColor = System.Drawing.Color.DarkGray
        Me.LATplus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATplus10.Location = New System.Drawing.Point(228, 44)
        Me.LATplus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATplus10.Name = "LATplus10"
        Me.LATplus10.Size = New System.Drawing.Size(44, 28)
        Me.LATplus10.TabIndex = 50
        Me.LATplus10.TabStop = False
        Me.LATplus10.Text = "+10"
        Me.LATplus10.UseVisualStyleBackColor = False
        '
        'LATcenter
        '
        Me.LATcenter.BackColor = System.Drawing.Color.DarkGray
        Me.LATcenter.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATcenter.Location = New System.Drawing.Point(140, 44)
        Me.LATcenter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATcenter.Name = "LATcenter"
        Me.LATcenter.Size = New System.Drawing.Size(44, 28)
        Me.LATcenter.TabIndex = 49
        Me.LATcenter.TabStop = False
        Me.LATcenter.Text = "攻撃"
        Me.LATcenter.UseVisualStyleBackColor = False
        '
        'LATplus100
        '
        Me.LATplus100.BackColor = System.Drawing.Color.DarkGray
        Me.LATplus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATplus100.Location = New System.Drawing.Point(272, 44)
        Me.LATplus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATplus100.Name = "LATplus100"
        Me.LATplus100.Size = New System.Drawing.Size(44, 28)
        Me.LATplus100.TabIndex = 48
        Me.LATplus100.TabStop = False
        Me.LATplus100.Text = "+50"
        Me.LATplus100.UseVisualStyleBackColor = False
        '
        'LATplus1
        '
        Me.LATplus1.BackColor = System.Drawing.Color.DarkGray
        Me.LATplus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATplus1.Location = New System.Drawing.Point(184, 44)
        Me.LATplus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LATplus1.Name = "LATplus1"
        Me.LATplus1.Size = New System.Drawing.Size(44, 28)
        Me.LATplus1.TabIndex = 47
        Me.LATplus1.TabStop = False
        Me.LATplus1.Text = "+1"
        Me.LATplus1.UseVisualStyleBackColor = False
        '
        'LSPminus100
        '
        Me.LSPminus100.BackColor = System.Drawing.Color.DarkGray
        Me.LSPminus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPminus100.Location = New System.Drawing.Point(8, 74)
        Me.LSPminus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPminus100.Name = "LSPminus100"
        Me.LSPminus100.Size = New System.Drawing.Size(44, 28)
        Me.LSPminus100.TabIndex = 60
        Me.LSPminus100.TabStop = False
        Me.LSPminus100.Text = "-50"
        Me.LSPminus100.UseVisualStyleBackColor = False
        '
        'LSPminus10
        '
        Me.LSPminus10.BackColor = System.Drawing.Color.DarkGray
        Me.LSPminus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPminus10.Location = New System.Drawing.Point(52, 74)
        Me.LSPminus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPminus10.Name = "LSPminus10"
        Me.LSPminus10.Size = New System.Drawing.Size(44, 28)
        Me.LSPminus10.TabIndex = 59
        Me.LSPminus10.TabStop = False
        Me.LSPminus10.Text = "-10"
        Me.LSPminus10.UseVisualStyleBackColor = False
        '
        'LSPminus1
        '
        Me.LSPminus1.BackColor = System.Drawing.Color.DarkGray
        Me.LSPminus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPminus1.Location = New System.Drawing.Point(96, 74)
        Me.LSPminus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPminus1.Name = "LSPminus1"
        Me.LSPminus1.Size = New System.Drawing.Size(44, 28)
        Me.LSPminus1.TabIndex = 58
        Me.LSPminus1.TabStop = False
        Me.LSPminus1.Text = "-1"
        Me.LSPminus1.UseVisualStyleBackColor = False
        '
        'LSPplus10
        '
        Me.LSPplus10.BackColor = System.Drawing.Color.DarkGray
        Me.LSPplus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPplus10.Location = New System.Drawing.Point(228, 74)
        Me.LSPplus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPplus10.Name = "LSPplus10"
        Me.LSPplus10.Size = New System.Drawing.Size(44, 28)
        Me.LSPplus10.TabIndex = 57
        Me.LSPplus10.TabStop = False
        Me.LSPplus10.Text = "+10"
        Me.LSPplus10.UseVisualStyleBackColor = False
        '
        'LSPcenter
        '
        Me.LSPcenter.BackColor = System.Drawing.Color.DarkGray
        Me.LSPcenter.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPcenter.Location = New System.Drawing.Point(140, 74)
        Me.LSPcenter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPcenter.Name = "LSPcenter"
        Me.LSPcenter.Size = New System.Drawing.Size(44, 28)
        Me.LSPcenter.TabIndex = 56
        Me.LSPcenter.TabStop = False
        Me.LSPcenter.Text = "速度"
        Me.LSPcenter.UseVisualStyleBackColor = False
        '
        'LSPplus100
        '
        Me.LSPplus100.BackColor = System.Drawing.Color.DarkGray
        Me.LSPplus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPplus100.Location = New System.Drawing.Point(272, 74)
        Me.LSPplus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPplus100.Name = "LSPplus100"
        Me.LSPplus100.Size = New System.Drawing.Size(44, 28)
        Me.LSPplus100.TabIndex = 55
        Me.LSPplus100.TabStop = False
        Me.LSPplus100.Text = "+50"
        Me.LSPplus100.UseVisualStyleBackColor = False
        '
        'LSPplus1
        '
        Me.LSPplus1.BackColor = System.Drawing.Color.DarkGray
        Me.LSPplus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPplus1.Location = New System.Drawing.Point(184, 74)
        Me.LSPplus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.LSPplus1.Name = "LSPplus1"
        Me.LSPplus1.Size = New System.Drawing.Size(44, 28)
        Me.LSPplus1.TabIndex = 54
        Me.LSPplus1.TabStop = False
        Me.LSPplus1.Text = "+1"
        Me.LSPplus1.UseVisualStyleBackColor = False
        '
        'RHPplus1
        '
        Me.RHPplus1.BackColor = System.Drawing.Color.DarkGray
        Me.RHPplus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPplus1.Location = New System.Drawing.Point(185, 15)
        Me.RHPplus1.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPplus1.Name = "RHPplus1"
        Me.RHPplus1.Size = New System.Drawing.Size(44, 28)
        Me.RHPplus1.TabIndex = 61
        Me.RHPplus1.TabStop = False
        Me.RHPplus1.Text = "+2"
        Me.RHPplus1.UseVisualStyleBackColor = False
        '
        'RHPplus100
        '
        Me.RHPplus100.BackColor = System.Drawing.Color.DarkGray
        Me.RHPplus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPplus100.Location = New System.Drawing.Point(273, 15)
        Me.RHPplus100.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPplus100.Name = "RHPplus100"
        Me.RHPplus100.Size = New System.Drawing.Size(44, 28)
        Me.RHPplus100.TabIndex = 62
        Me.RHPplus100.TabStop = False
        Me.RHPplus100.Text = "+100"
        Me.RHPplus100.UseVisualStyleBackColor = False
        '
        'RHPcenter
        '
        Me.RHPcenter.BackColor = System.Drawing.Color.DarkGray
        Me.RHPcenter.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPcenter.Location = New System.Drawing.Point(141, 15)
        Me.RHPcenter.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPcenter.Name = "RHPcenter"
        Me.RHPcenter.Size = New System.Drawing.Size(44, 28)
        Me.RHPcenter.TabIndex = 63
        Me.RHPcenter.TabStop = False
        Me.RHPcenter.Text = "HP"
        Me.RHPcenter.UseVisualStyleBackColor = False
        '
        'RHPplus10
        '
        Me.RHPplus10.BackColor = System.Drawing.Color.DarkGray
        Me.RHPplus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPplus10.Location = New System.Drawing.Point(229, 15)
        Me.RHPplus10.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPplus10.Name = "RHPplus10"
        Me.RHPplus10.Size = New System.Drawing.Size(44, 28)
        Me.RHPplus10.TabIndex = 64
        Me.RHPplus10.TabStop = False
        Me.RHPplus10.Text = "+20"
        Me.RHPplus10.UseVisualStyleBackColor = False
        '
        'RHPminus1
        '
        Me.RHPminus1.BackColor = System.Drawing.Color.DarkGray
        Me.RHPminus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPminus1.Location = New System.Drawing.Point(97, 15)
        Me.RHPminus1.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPminus1.Name = "RHPminus1"
        Me.RHPminus1.Size = New System.Drawing.Size(44, 28)
        Me.RHPminus1.TabIndex = 65
        Me.RHPminus1.TabStop = False
        Me.RHPminus1.Text = "-2"
        Me.RHPminus1.UseVisualStyleBackColor = False
        '
        'RHPminus10
        '
        Me.RHPminus10.BackColor = System.Drawing.Color.DarkGray
        Me.RHPminus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPminus10.Location = New System.Drawing.Point(53, 15)
        Me.RHPminus10.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPminus10.Name = "RHPminus10"
        Me.RHPminus10.Size = New System.Drawing.Size(44, 28)
        Me.RHPminus10.TabIndex = 66
        Me.RHPminus10.TabStop = False
        Me.RHPminus10.Text = "-20"
        Me.RHPminus10.UseVisualStyleBackColor = False
        '
        'RHPminus100
        '
        Me.RHPminus100.BackColor = System.Drawing.Color.DarkGray
        Me.RHPminus100.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RHPminus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPminus100.Location = New System.Drawing.Point(9, 15)
        Me.RHPminus100.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPminus100.Name = "RHPminus100"
        Me.RHPminus100.Size = New System.Drawing.Size(44, 28)
        Me.RHPminus100.TabIndex = 67
        Me.RHPminus100.TabStop = False
        Me.RHPminus100.Text = "-100"
        Me.RHPminus100.UseVisualStyleBackColor = False
        '
        'RATplus1
        '
        Me.RATplus1.BackColor = System.Drawing.Color.DarkGray
        Me.RATplus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATplus1.Location = New System.Drawing.Point(185, 44)
        Me.RATplus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATplus1.Name = "RATplus1"
        Me.RATplus1.Size = New System.Drawing.Size(44, 28)
        Me.RATplus1.TabIndex = 68
        Me.RATplus1.TabStop = False
        Me.RATplus1.Text = "+1"
        Me.RATplus1.UseVisualStyleBackColor = False
        '
        'RATplus100
        '
        Me.RATplus100.BackColor = System.Drawing.Color.DarkGray
        Me.RATplus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATplus100.Location = New System.Drawing.Point(273, 44)
        Me.RATplus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATplus100.Name = "RATplus100"
        Me.RATplus100.Size = New System.Drawing.Size(44, 28)
        Me.RATplus100.TabIndex = 69
        Me.RATplus100.TabStop = False
        Me.RATplus100.Text = "+50"
        Me.RATplus100.UseVisualStyleBackColor = False
        '
        'RATcenter
        '
        Me.RATcenter.BackColor = System.Drawing.Color.DarkGray
        Me.RATcenter.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATcenter.Location = New System.Drawing.Point(141, 44)
        Me.RATcenter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATcenter.Name = "RATcenter"
        Me.RATcenter.Size = New System.Drawing.Size(44, 28)
        Me.RATcenter.TabIndex = 70
        Me.RATcenter.TabStop = False
        Me.RATcenter.Text = "攻撃"
        Me.RATcenter.UseVisualStyleBackColor = False
        '
        'RATplus10
        '
        Me.RATplus10.BackColor = System.Drawing.Color.DarkGray
        Me.RATplus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATplus10.Location = New System.Drawing.Point(229, 44)
        Me.RATplus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATplus10.Name = "RATplus10"
        Me.RATplus10.Size = New System.Drawing.Size(44, 28)
        Me.RATplus10.TabIndex = 71
        Me.RATplus10.TabStop = False
        Me.RATplus10.Text = "+10"
        Me.RATplus10.UseVisualStyleBackColor = False
        '
        'RATminus1
        '
        Me.RATminus1.BackColor = System.Drawing.Color.DarkGray
        Me.RATminus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATminus1.Location = New System.Drawing.Point(97, 44)
        Me.RATminus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATminus1.Name = "RATminus1"
        Me.RATminus1.Size = New System.Drawing.Size(44, 28)
        Me.RATminus1.TabIndex = 72
        Me.RATminus1.TabStop = False
        Me.RATminus1.Text = "-1"
        Me.RATminus1.UseVisualStyleBackColor = False
        '
        'RATminus10
        '
        Me.RATminus10.BackColor = System.Drawing.Color.DarkGray
        Me.RATminus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATminus10.Location = New System.Drawing.Point(53, 44)
        Me.RATminus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATminus10.Name = "RATminus10"
        Me.RATminus10.Size = New System.Drawing.Size(44, 28)
        Me.RATminus10.TabIndex = 73
        Me.RATminus10.TabStop = False
        Me.RATminus10.Text = "-10"
        Me.RATminus10.UseVisualStyleBackColor = False
        '
        'RATminus100
        '
        Me.RATminus100.BackColor = System.Drawing.Color.DarkGray
        Me.RATminus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATminus100.Location = New System.Drawing.Point(9, 44)
        Me.RATminus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RATminus100.Name = "RATminus100"
        Me.RATminus100.Size = New System.Drawing.Size(44, 28)
        Me.RATminus100.TabIndex = 74
        Me.RATminus100.TabStop = False
        Me.RATminus100.Text = "-50"
        Me.RATminus100.UseVisualStyleBackColor = False
        '
        'RSPplus1
        '
        Me.RSPplus1.BackColor = System.Drawing.Color.DarkGray
        Me.RSPplus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPplus1.Location = New System.Drawing.Point(185, 74)
        Me.RSPplus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPplus1.Name = "RSPplus1"
        Me.RSPplus1.Size = New System.Drawing.Size(44, 28)
        Me.RSPplus1.TabIndex = 75
        Me.RSPplus1.TabStop = False
        Me.RSPplus1.Text = "+1"
        Me.RSPplus1.UseVisualStyleBackColor = False
        '
        'RSPplus100
        '
        Me.RSPplus100.BackColor = System.Drawing.Color.DarkGray
        Me.RSPplus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPplus100.Location = New System.Drawing.Point(273, 74)
        Me.RSPplus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPplus100.Name = "RSPplus100"
        Me.RSPplus100.Size = New System.Drawing.Size(44, 28)
        Me.RSPplus100.TabIndex = 76
        Me.RSPplus100.TabStop = False
        Me.RSPplus100.Text = "+50"
        Me.RSPplus100.UseVisualStyleBackColor = False
        '
        'RSPcenter
        '
        Me.RSPcenter.BackColor = System.Drawing.Color.DarkGray
        Me.RSPcenter.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPcenter.Location = New System.Drawing.Point(141, 74)
        Me.RSPcenter.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPcenter.Name = "RSPcenter"
        Me.RSPcenter.Size = New System.Drawing.Size(44, 28)
        Me.RSPcenter.TabIndex = 77
        Me.RSPcenter.TabStop = False
        Me.RSPcenter.Text = "速度"
        Me.RSPcenter.UseVisualStyleBackColor = False
        '
        'RSPplus10
        '
        Me.RSPplus10.BackColor = System.Drawing.Color.DarkGray
        Me.RSPplus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPplus10.Location = New System.Drawing.Point(229, 74)
        Me.RSPplus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPplus10.Name = "RSPplus10"
        Me.RSPplus10.Size = New System.Drawing.Size(44, 28)
        Me.RSPplus10.TabIndex = 78
        Me.RSPplus10.TabStop = False
        Me.RSPplus10.Text = "+10"
        Me.RSPplus10.UseVisualStyleBackColor = False
        '
        'RSPminus1
        '
        Me.RSPminus1.BackColor = System.Drawing.Color.DarkGray
        Me.RSPminus1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPminus1.Location = New System.Drawing.Point(97, 74)
        Me.RSPminus1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPminus1.Name = "RSPminus1"
        Me.RSPminus1.Size = New System.Drawing.Size(44, 28)
        Me.RSPminus1.TabIndex = 79
        Me.RSPminus1.TabStop = False
        Me.RSPminus1.Text = "-1"
        Me.RSPminus1.UseVisualStyleBackColor = False
        '
        'RSPminus10
        '
        Me.RSPminus10.BackColor = System.Drawing.Color.DarkGray
        Me.RSPminus10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPminus10.Location = New System.Drawing.Point(53, 74)
        Me.RSPminus10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPminus10.Name = "RSPminus10"
        Me.RSPminus10.Size = New System.Drawing.Size(44, 28)
        Me.RSPminus10.TabIndex = 80
        Me.RSPminus10.TabStop = False
        Me.RSPminus10.Text = "-10"
        Me.RSPminus10.UseVisualStyleBackColor = False
        '
        'RSPminus100
        '
        Me.RSPminus100.BackColor = System.Drawing.Color.DarkGray
        Me.RSPminus100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPminus100.Location = New System.Drawing.Point(9, 74)
        Me.RSPminus100.Margin = New System.Windows.Forms.Padding(0, 1, 0, 1)
        Me.RSPminus100.Name = "RSPminus100"
        Me.RSPminus100.Size = New System.Drawing.Size(44, 28)
        Me.RSPminus100.TabIndex = 81
        Me.RSPminus100.TabStop = False
        Me.RSPminus100.Text = "-50"
        Me.RSPminus100.UseVisualStyleBackColor = False
        '
        'RButtonGroup
        '
        Me.RButtonGroup.BackColor = System.Drawing.Color.Gray
        Me.RButtonGroup.Controls.Add(Me.RAbNButton)
        Me.RButtonGroup.Controls.Add(Me.RSPminus100)
        Me.RButtonGroup.Controls.Add(Me.RAbAButton)
        Me.RButtonGroup.Controls.Add(Me.RSPminus10)
        Me.RButtonGroup.Controls.Add(Me.RAbBButton)
        Me.RButtonGroup.Controls.Add(Me.RAbDButton)
        Me.RButtonGroup.Controls.Add(Me.RSPminus1)
        Me.RButtonGroup.Controls.Add(Me.RAbFButton)
        Me.RButtonGroup.Controls.Add(Me.RSPplus10)
        Me.RButtonGroup.Controls.Add(Me.RAbHButton)
        Me.RButtonGroup.Controls.Add(Me.RSPcenter)
        Me.RButtonGroup.Controls.Add(Me.RAbMButton)
        Me.RButtonGroup.Controls.Add(Me.RSPplus100)
        Me.RButtonGroup.Controls.Add(Me.RAbQButton)
        Me.RButtonGroup.Controls.Add(Me.RSPplus1)
        Me.RButtonGroup.Controls.Add(Me.RAbSButton)
        Me.RButtonGroup.Controls.Add(Me.RATminus100)
        Me.RButtonGroup.Controls.Add(Me.RAbZButton)
        Me.RButtonGroup.Controls.Add(Me.RATminus10)
        Me.RButtonGroup.Controls.Add(Me.RAbWButton)
        Me.RButtonGroup.Controls.Add(Me.RATminus1)
        Me.RButtonGroup.Controls.Add(Me.RAbYButton)
        Me.RButtonGroup.Controls.Add(Me.RATplus10)
        Me.RButtonGroup.Controls.Add(Me.RAbRButton)
        Me.RButtonGroup.Controls.Add(Me.RATcenter)
        Me.RButtonGroup.Controls.Add(Me.RAbXButton)
        Me.RButtonGroup.Controls.Add(Me.RATplus100)
        Me.RButtonGroup.Controls.Add(Me.RAbEButton)
        Me.RButtonGroup.Controls.Add(Me.RATplus1)
        Me.RButtonGroup.Controls.Add(Me.RAbVButton)
        Me.RButtonGroup.Controls.Add(Me.RHPminus100)
        Me.RButtonGroup.Controls.Add(Me.RAbCButton)
        Me.RButtonGroup.Controls.Add(Me.RHPminus10)
        Me.RButtonGroup.Controls.Add(Me.RAbUButton)
        Me.RButtonGroup.Controls.Add(Me.RHPminus1)
        Me.RButtonGroup.Controls.Add(Me.RAbGButton)
        Me.RButtonGroup.Controls.Add(Me.RHPplus10)
        Me.RButtonGroup.Controls.Add(Me.RAbTButton)
        Me.RButtonGroup.Controls.Add(Me.RHPcenter)
        Me.RButtonGroup.Controls.Add(Me.RAbIButton)
        Me.RButtonGroup.Controls.Add(Me.RHPplus100)
        Me.RButtonGroup.Controls.Add(Me.RAbPButton)
        Me.RButtonGroup.Controls.Add(Me.RHPplus1)
        Me.RButtonGroup.Controls.Add(Me.RAbJButton)
        Me.RButtonGroup.Controls.Add(Me.RAbLButton)
        Me.RButtonGroup.Controls.Add(Me.RAbOButton)
        Me.RButtonGroup.Controls.Add(Me.RAbKButton)
        Me.RButtonGroup.Location = New System.Drawing.Point(482, 189)
        Me.RButtonGroup.Name = "RButtonGroup"
        Me.RButtonGroup.Size = New System.Drawing.Size(325, 228)
        Me.RButtonGroup.TabIndex = 82
        Me.RButtonGroup.TabStop = False
        Me.RButtonGroup.Visible = False
        '
        'RAbNButton
        '
        Me.RAbNButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbNButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbNButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbNButton.Location = New System.Drawing.Point(273, 191)
        Me.RAbNButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbNButton.Name = "RAbNButton"
        Me.RAbNButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbNButton.TabIndex = 127
        Me.RAbNButton.TabStop = False
        Me.RAbNButton.Text = "無"
        Me.RAbNButton.UseVisualStyleBackColor = False
        '
        'RAbAButton
        '
        Me.RAbAButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbAButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbAButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbAButton.Location = New System.Drawing.Point(185, 135)
        Me.RAbAButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbAButton.Name = "RAbAButton"
        Me.RAbAButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbAButton.TabIndex = 128
        Me.RAbAButton.TabStop = False
        Me.RAbAButton.Text = "吸収"
        Me.RAbAButton.UseVisualStyleBackColor = False
        Me.RAbAButton.Visible = False
        '
        'RAbBButton
        '
        Me.RAbBButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbBButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbBButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbBButton.Location = New System.Drawing.Point(9, 107)
        Me.RAbBButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbBButton.Name = "RAbBButton"
        Me.RAbBButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbBButton.TabIndex = 129
        Me.RAbBButton.TabStop = False
        Me.RAbBButton.Text = "狂気"
        Me.RAbBButton.UseVisualStyleBackColor = False
        '
        'RAbDButton
        '
        Me.RAbDButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbDButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbDButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbDButton.Location = New System.Drawing.Point(97, 107)
        Me.RAbDButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbDButton.Name = "RAbDButton"
        Me.RAbDButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbDButton.TabIndex = 130
        Me.RAbDButton.TabStop = False
        Me.RAbDButton.Text = "防衛"
        Me.RAbDButton.UseVisualStyleBackColor = False
        '
        'RAbFButton
        '
        Me.RAbFButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbFButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbFButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbFButton.Location = New System.Drawing.Point(141, 107)
        Me.RAbFButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbFButton.Name = "RAbFButton"
        Me.RAbFButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbFButton.TabIndex = 131
        Me.RAbFButton.TabStop = False
        Me.RAbFButton.Text = "畏怖"
        Me.RAbFButton.UseVisualStyleBackColor = False
        '
        'RAbHButton
        '
        Me.RAbHButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbHButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbHButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbHButton.Location = New System.Drawing.Point(229, 135)
        Me.RAbHButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbHButton.Name = "RAbHButton"
        Me.RAbHButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbHButton.TabIndex = 132
        Me.RAbHButton.TabStop = False
        Me.RAbHButton.Text = "治癒"
        Me.RAbHButton.UseVisualStyleBackColor = False
        Me.RAbHButton.Visible = False
        '
        'RAbMButton
        '
        Me.RAbMButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbMButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbMButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbMButton.Location = New System.Drawing.Point(229, 107)
        Me.RAbMButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbMButton.Name = "RAbMButton"
        Me.RAbMButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbMButton.TabIndex = 133
        Me.RAbMButton.TabStop = False
        Me.RAbMButton.Text = "魔法"
        Me.RAbMButton.UseVisualStyleBackColor = False
        '
        'RAbQButton
        '
        Me.RAbQButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbQButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbQButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbQButton.Location = New System.Drawing.Point(273, 107)
        Me.RAbQButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbQButton.Name = "RAbQButton"
        Me.RAbQButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbQButton.TabIndex = 134
        Me.RAbQButton.TabStop = False
        Me.RAbQButton.Text = "高速"
        Me.RAbQButton.UseVisualStyleBackColor = False
        '
        'RAbSButton
        '
        Me.RAbSButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbSButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbSButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbSButton.Location = New System.Drawing.Point(9, 135)
        Me.RAbSButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbSButton.Name = "RAbSButton"
        Me.RAbSButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbSButton.TabIndex = 135
        Me.RAbSButton.TabStop = False
        Me.RAbSButton.Text = "持久"
        Me.RAbSButton.UseVisualStyleBackColor = False
        '
        'RAbZButton
        '
        Me.RAbZButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbZButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbZButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbZButton.Location = New System.Drawing.Point(141, 191)
        Me.RAbZButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbZButton.Name = "RAbZButton"
        Me.RAbZButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbZButton.TabIndex = 152
        Me.RAbZButton.TabStop = False
        Me.RAbZButton.Text = "弾丸"
        Me.RAbZButton.UseVisualStyleBackColor = False
        Me.RAbZButton.Visible = False
        '
        'RAbWButton
        '
        Me.RAbWButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbWButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbWButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbWButton.Location = New System.Drawing.Point(53, 135)
        Me.RAbWButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbWButton.Name = "RAbWButton"
        Me.RAbWButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbWButton.TabIndex = 136
        Me.RAbWButton.TabStop = False
        Me.RAbWButton.Text = "戦意"
        Me.RAbWButton.UseVisualStyleBackColor = False
        '
        'RAbYButton
        '
        Me.RAbYButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbYButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbYButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbYButton.Location = New System.Drawing.Point(97, 191)
        Me.RAbYButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbYButton.Name = "RAbYButton"
        Me.RAbYButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbYButton.TabIndex = 151
        Me.RAbYButton.TabStop = False
        Me.RAbYButton.Text = "怒声"
        Me.RAbYButton.UseVisualStyleBackColor = False
        Me.RAbYButton.Visible = False
        '
        'RAbRButton
        '
        Me.RAbRButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbRButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbRButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbRButton.Location = New System.Drawing.Point(97, 135)
        Me.RAbRButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbRButton.Name = "RAbRButton"
        Me.RAbRButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbRButton.TabIndex = 137
        Me.RAbRButton.TabStop = False
        Me.RAbRButton.Text = "蘇生"
        Me.RAbRButton.UseVisualStyleBackColor = False
        Me.RAbRButton.Visible = False
        '
        'RAbXButton
        '
        Me.RAbXButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbXButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbXButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbXButton.Location = New System.Drawing.Point(53, 191)
        Me.RAbXButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbXButton.Name = "RAbXButton"
        Me.RAbXButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbXButton.TabIndex = 150
        Me.RAbXButton.TabStop = False
        Me.RAbXButton.Text = "異種"
        Me.RAbXButton.UseVisualStyleBackColor = False
        Me.RAbXButton.Visible = False
        '
        'RAbEButton
        '
        Me.RAbEButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbEButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbEButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbEButton.Location = New System.Drawing.Point(141, 135)
        Me.RAbEButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbEButton.Name = "RAbEButton"
        Me.RAbEButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbEButton.TabIndex = 138
        Me.RAbEButton.TabStop = False
        Me.RAbEButton.Text = "消去"
        Me.RAbEButton.UseVisualStyleBackColor = False
        Me.RAbEButton.Visible = False
        '
        'RAbVButton
        '
        Me.RAbVButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbVButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbVButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbVButton.Location = New System.Drawing.Point(9, 191)
        Me.RAbVButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbVButton.Name = "RAbVButton"
        Me.RAbVButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbVButton.TabIndex = 149
        Me.RAbVButton.TabStop = False
        Me.RAbVButton.Text = "警戒"
        Me.RAbVButton.UseVisualStyleBackColor = False
        Me.RAbVButton.Visible = False
        '
        'RAbCButton
        '
        Me.RAbCButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbCButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbCButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbCButton.Location = New System.Drawing.Point(53, 107)
        Me.RAbCButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbCButton.Name = "RAbCButton"
        Me.RAbCButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbCButton.TabIndex = 139
        Me.RAbCButton.TabStop = False
        Me.RAbCButton.Text = "翻弄"
        Me.RAbCButton.UseVisualStyleBackColor = False
        '
        'RAbUButton
        '
        Me.RAbUButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbUButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbUButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbUButton.Location = New System.Drawing.Point(273, 163)
        Me.RAbUButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbUButton.Name = "RAbUButton"
        Me.RAbUButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbUButton.TabIndex = 148
        Me.RAbUButton.TabStop = False
        Me.RAbUButton.Text = "強奪"
        Me.RAbUButton.UseVisualStyleBackColor = False
        Me.RAbUButton.Visible = False
        '
        'RAbGButton
        '
        Me.RAbGButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbGButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbGButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbGButton.Location = New System.Drawing.Point(185, 107)
        Me.RAbGButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbGButton.Name = "RAbGButton"
        Me.RAbGButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbGButton.TabIndex = 140
        Me.RAbGButton.TabStop = False
        Me.RAbGButton.Text = "成長"
        Me.RAbGButton.UseVisualStyleBackColor = False
        '
        'RAbTButton
        '
        Me.RAbTButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbTButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbTButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbTButton.Location = New System.Drawing.Point(229, 163)
        Me.RAbTButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbTButton.Name = "RAbTButton"
        Me.RAbTButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbTButton.TabIndex = 147
        Me.RAbTButton.TabStop = False
        Me.RAbTButton.Text = "蹂躙"
        Me.RAbTButton.UseVisualStyleBackColor = False
        Me.RAbTButton.Visible = False
        '
        'RAbIButton
        '
        Me.RAbIButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbIButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbIButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbIButton.Location = New System.Drawing.Point(273, 135)
        Me.RAbIButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbIButton.Name = "RAbIButton"
        Me.RAbIButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbIButton.TabIndex = 141
        Me.RAbIButton.TabStop = False
        Me.RAbIButton.Text = "変身"
        Me.RAbIButton.UseVisualStyleBackColor = False
        Me.RAbIButton.Visible = False
        '
        'RAbPButton
        '
        Me.RAbPButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbPButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbPButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbPButton.Location = New System.Drawing.Point(185, 163)
        Me.RAbPButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbPButton.Name = "RAbPButton"
        Me.RAbPButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbPButton.TabIndex = 146
        Me.RAbPButton.TabStop = False
        Me.RAbPButton.Text = "猛毒"
        Me.RAbPButton.UseVisualStyleBackColor = False
        Me.RAbPButton.Visible = False
        '
        'RAbJButton
        '
        Me.RAbJButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbJButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbJButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbJButton.Location = New System.Drawing.Point(9, 163)
        Me.RAbJButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbJButton.Name = "RAbJButton"
        Me.RAbJButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbJButton.TabIndex = 142
        Me.RAbJButton.TabStop = False
        Me.RAbJButton.Text = "呪術"
        Me.RAbJButton.UseVisualStyleBackColor = False
        Me.RAbJButton.Visible = False
        '
        'RAbLButton
        '
        Me.RAbLButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbLButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbLButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbLButton.Location = New System.Drawing.Point(97, 163)
        Me.RAbLButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbLButton.Name = "RAbLButton"
        Me.RAbLButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbLButton.TabIndex = 144
        Me.RAbLButton.TabStop = False
        Me.RAbLButton.Text = "封鎖"
        Me.RAbLButton.UseVisualStyleBackColor = False
        Me.RAbLButton.Visible = False
        '
        'RAbOButton
        '
        Me.RAbOButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbOButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbOButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbOButton.Location = New System.Drawing.Point(141, 163)
        Me.RAbOButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbOButton.Name = "RAbOButton"
        Me.RAbOButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbOButton.TabIndex = 145
        Me.RAbOButton.TabStop = False
        Me.RAbOButton.Text = "回避"
        Me.RAbOButton.UseVisualStyleBackColor = False
        Me.RAbOButton.Visible = False
        '
        'RAbKButton
        '
        Me.RAbKButton.BackColor = System.Drawing.Color.DarkGray
        Me.RAbKButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.RAbKButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RAbKButton.Location = New System.Drawing.Point(53, 163)
        Me.RAbKButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RAbKButton.Name = "RAbKButton"
        Me.RAbKButton.Size = New System.Drawing.Size(44, 28)
        Me.RAbKButton.TabIndex = 143
        Me.RAbKButton.TabStop = False
        Me.RAbKButton.Text = "根性"
        Me.RAbKButton.UseVisualStyleBackColor = False
        Me.RAbKButton.Visible = False
        '
        'LButtonGroup
        '
        Me.LButtonGroup.BackColor = System.Drawing.Color.Gray
        Me.LButtonGroup.Controls.Add(Me.LSPminus100)
        Me.LButtonGroup.Controls.Add(Me.LSPminus10)
        Me.LButtonGroup.Controls.Add(Me.LSPminus1)
        Me.LButtonGroup.Controls.Add(Me.LSPplus10)
        Me.LButtonGroup.Controls.Add(Me.LSPcenter)
        Me.LButtonGroup.Controls.Add(Me.LSPplus100)
        Me.LButtonGroup.Controls.Add(Me.LSPplus1)
        Me.LButtonGroup.Controls.Add(Me.LATminus100)
        Me.LButtonGroup.Controls.Add(Me.LATminus10)
        Me.LButtonGroup.Controls.Add(Me.LATminus1)
        Me.LButtonGroup.Controls.Add(Me.LATplus10)
        Me.LButtonGroup.Controls.Add(Me.LATcenter)
        Me.LButtonGroup.Controls.Add(Me.LATplus100)
        Me.LButtonGroup.Controls.Add(Me.LATplus1)
        Me.LButtonGroup.Controls.Add(Me.LHPminus100)
        Me.LButtonGroup.Controls.Add(Me.LHPminus10)
        Me.LButtonGroup.Controls.Add(Me.LHPminus1)
        Me.LButtonGroup.Controls.Add(Me.LHPplus10)
        Me.LButtonGroup.Controls.Add(Me.LHPcenter)
        Me.LButtonGroup.Controls.Add(Me.LHPplus100)
        Me.LButtonGroup.Controls.Add(Me.LHPplus1)
        Me.LButtonGroup.Controls.Add(Me.LAbNButton)
        Me.LButtonGroup.Controls.Add(Me.LAbAButton)
        Me.LButtonGroup.Controls.Add(Me.LAbBButton)
        Me.LButtonGroup.Controls.Add(Me.LAbDButton)
        Me.LButtonGroup.Controls.Add(Me.LAbFButton)
        Me.LButtonGroup.Controls.Add(Me.LAbHButton)
        Me.LButtonGroup.Controls.Add(Me.LAbMButton)
        Me.LButtonGroup.Controls.Add(Me.LAbQButton)
        Me.LButtonGroup.Controls.Add(Me.LAbSButton)
        Me.LButtonGroup.Controls.Add(Me.LAbZButton)
        Me.LButtonGroup.Controls.Add(Me.LAbWButton)
        Me.LButtonGroup.Controls.Add(Me.LAbYButton)
        Me.LButtonGroup.Controls.Add(Me.LAbRButton)
        Me.LButtonGroup.Controls.Add(Me.LAbXButton)
        Me.LButtonGroup.Controls.Add(Me.LAbEButton)
        Me.LButtonGroup.Controls.Add(Me.LAbVButton)
        Me.LButtonGroup.Controls.Add(Me.LAbCButton)
        Me.LButtonGroup.Controls.Add(Me.LAbUButton)
        Me.LButtonGroup.Controls.Add(Me.LAbGButton)
        Me.LButtonGroup.Controls.Add(Me.LAbTButton)
        Me.LButtonGroup.Controls.Add(Me.LAbIButton)
        Me.LButtonGroup.Controls.Add(Me.LAbPButton)
        Me.LButtonGroup.Controls.Add(Me.LAbJButton)
        Me.LButtonGroup.Controls.Add(Me.LAbOButton)
        Me.LButtonGroup.Controls.Add(Me.LAbKButton)
        Me.LButtonGroup.Controls.Add(Me.LAbLButton)
        Me.LButtonGroup.Location = New System.Drawing.Point(100, 189)
        Me.LButtonGroup.Name = "LButtonGroup"
        Me.LButtonGroup.Size = New System.Drawing.Size(325, 228)
        Me.LButtonGroup.TabIndex = 83
        Me.LButtonGroup.TabStop = False
        Me.LButtonGroup.Visible = False
        '
        'LAbNButton
        '
        Me.LAbNButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbNButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbNButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbNButton.Location = New System.Drawing.Point(272, 191)
        Me.LAbNButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbNButton.Name = "LAbNButton"
        Me.LAbNButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbNButton.TabIndex = 61
        Me.LAbNButton.TabStop = False
        Me.LAbNButton.Text = "無"
        Me.LAbNButton.UseVisualStyleBackColor = False
        '
        'LAbAButton
        '
        Me.LAbAButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbAButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbAButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbAButton.Location = New System.Drawing.Point(184, 135)
        Me.LAbAButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbAButton.Name = "LAbAButton"
        Me.LAbAButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbAButton.TabIndex = 102
        Me.LAbAButton.TabStop = False
        Me.LAbAButton.Text = "吸収"
        Me.LAbAButton.UseVisualStyleBackColor = False
        Me.LAbAButton.Visible = False
        '
        'LAbBButton
        '
        Me.LAbBButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbBButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbBButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbBButton.Location = New System.Drawing.Point(8, 107)
        Me.LAbBButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbBButton.Name = "LAbBButton"
        Me.LAbBButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbBButton.TabIndex = 103
        Me.LAbBButton.TabStop = False
        Me.LAbBButton.Text = "狂気"
        Me.LAbBButton.UseVisualStyleBackColor = False
        '
        'LAbDButton
        '
        Me.LAbDButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbDButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbDButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbDButton.Location = New System.Drawing.Point(96, 107)
        Me.LAbDButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbDButton.Name = "LAbDButton"
        Me.LAbDButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbDButton.TabIndex = 104
        Me.LAbDButton.TabStop = False
        Me.LAbDButton.Text = "防衛"
        Me.LAbDButton.UseVisualStyleBackColor = False
        '
        'LAbFButton
        '
        Me.LAbFButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbFButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbFButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbFButton.Location = New System.Drawing.Point(140, 107)
        Me.LAbFButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbFButton.Name = "LAbFButton"
        Me.LAbFButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbFButton.TabIndex = 105
        Me.LAbFButton.TabStop = False
        Me.LAbFButton.Text = "畏怖"
        Me.LAbFButton.UseVisualStyleBackColor = False
        '
        'LAbHButton
        '
        Me.LAbHButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbHButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbHButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbHButton.Location = New System.Drawing.Point(228, 135)
        Me.LAbHButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbHButton.Name = "LAbHButton"
        Me.LAbHButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbHButton.TabIndex = 106
        Me.LAbHButton.TabStop = False
        Me.LAbHButton.Text = "治癒"
        Me.LAbHButton.UseVisualStyleBackColor = False
        Me.LAbHButton.Visible = False
        '
        'LAbMButton
        '
        Me.LAbMButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbMButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbMButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbMButton.Location = New System.Drawing.Point(228, 107)
        Me.LAbMButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbMButton.Name = "LAbMButton"
        Me.LAbMButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbMButton.TabIndex = 107
        Me.LAbMButton.TabStop = False
        Me.LAbMButton.Text = "魔法"
        Me.LAbMButton.UseVisualStyleBackColor = False
        '
        'LAbQButton
        '
        Me.LAbQButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbQButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbQButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbQButton.Location = New System.Drawing.Point(272, 107)
        Me.LAbQButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbQButton.Name = "LAbQButton"
        Me.LAbQButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbQButton.TabIndex = 108
        Me.LAbQButton.TabStop = False
        Me.LAbQButton.Text = "高速"
        Me.LAbQButton.UseVisualStyleBackColor = False
        '
        'LAbSButton
        '
        Me.LAbSButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbSButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbSButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbSButton.Location = New System.Drawing.Point(8, 135)
        Me.LAbSButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbSButton.Name = "LAbSButton"
        Me.LAbSButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbSButton.TabIndex = 109
        Me.LAbSButton.TabStop = False
        Me.LAbSButton.Text = "持久"
        Me.LAbSButton.UseVisualStyleBackColor = False
        '
        'LAbZButton
        '
        Me.LAbZButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbZButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbZButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbZButton.Location = New System.Drawing.Point(140, 191)
        Me.LAbZButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbZButton.Name = "LAbZButton"
        Me.LAbZButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbZButton.TabIndex = 126
        Me.LAbZButton.TabStop = False
        Me.LAbZButton.Text = "弾丸"
        Me.LAbZButton.UseVisualStyleBackColor = False
        Me.LAbZButton.Visible = False
        '
        'LAbWButton
        '
        Me.LAbWButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbWButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbWButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbWButton.Location = New System.Drawing.Point(52, 135)
        Me.LAbWButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbWButton.Name = "LAbWButton"
        Me.LAbWButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbWButton.TabIndex = 110
        Me.LAbWButton.TabStop = False
        Me.LAbWButton.Text = "戦意"
        Me.LAbWButton.UseVisualStyleBackColor = False
        '
        'LAbYButton
        '
        Me.LAbYButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbYButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbYButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbYButton.Location = New System.Drawing.Point(96, 191)
        Me.LAbYButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbYButton.Name = "LAbYButton"
        Me.LAbYButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbYButton.TabIndex = 125
        Me.LAbYButton.TabStop = False
        Me.LAbYButton.Text = "怒声"
        Me.LAbYButton.UseVisualStyleBackColor = False
        Me.LAbYButton.Visible = False
        '
        'LAbRButton
        '
        Me.LAbRButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbRButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbRButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbRButton.Location = New System.Drawing.Point(96, 135)
        Me.LAbRButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbRButton.Name = "LAbRButton"
        Me.LAbRButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbRButton.TabIndex = 111
        Me.LAbRButton.TabStop = False
        Me.LAbRButton.Text = "蘇生"
        Me.LAbRButton.UseVisualStyleBackColor = False
        Me.LAbRButton.Visible = False
        '
        'LAbXButton
        '
        Me.LAbXButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbXButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbXButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbXButton.Location = New System.Drawing.Point(52, 191)
        Me.LAbXButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbXButton.Name = "LAbXButton"
        Me.LAbXButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbXButton.TabIndex = 124
        Me.LAbXButton.TabStop = False
        Me.LAbXButton.Text = "異種"
        Me.LAbXButton.UseVisualStyleBackColor = False
        Me.LAbXButton.Visible = False
        '
        'LAbEButton
        '
        Me.LAbEButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbEButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbEButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbEButton.Location = New System.Drawing.Point(140, 135)
        Me.LAbEButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbEButton.Name = "LAbEButton"
        Me.LAbEButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbEButton.TabIndex = 112
        Me.LAbEButton.TabStop = False
        Me.LAbEButton.Text = "消去"
        Me.LAbEButton.UseVisualStyleBackColor = False
        Me.LAbEButton.Visible = False
        '
        'LAbVButton
        '
        Me.LAbVButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbVButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbVButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbVButton.Location = New System.Drawing.Point(8, 191)
        Me.LAbVButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbVButton.Name = "LAbVButton"
        Me.LAbVButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbVButton.TabIndex = 123
        Me.LAbVButton.TabStop = False
        Me.LAbVButton.Text = "警戒"
        Me.LAbVButton.UseVisualStyleBackColor = False
        Me.LAbVButton.Visible = False
        '
        'LAbCButton
        '
        Me.LAbCButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbCButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbCButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbCButton.Location = New System.Drawing.Point(52, 107)
        Me.LAbCButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbCButton.Name = "LAbCButton"
        Me.LAbCButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbCButton.TabIndex = 113
        Me.LAbCButton.TabStop = False
        Me.LAbCButton.Text = "翻弄"
        Me.LAbCButton.UseVisualStyleBackColor = False
        '
        'LAbUButton
        '
        Me.LAbUButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbUButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbUButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbUButton.Location = New System.Drawing.Point(272, 163)
        Me.LAbUButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbUButton.Name = "LAbUButton"
        Me.LAbUButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbUButton.TabIndex = 122
        Me.LAbUButton.TabStop = False
        Me.LAbUButton.Text = "強奪"
        Me.LAbUButton.UseVisualStyleBackColor = False
        Me.LAbUButton.Visible = False
        '
        'LAbGButton
        '
        Me.LAbGButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbGButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbGButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbGButton.Location = New System.Drawing.Point(184, 107)
        Me.LAbGButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbGButton.Name = "LAbGButton"
        Me.LAbGButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbGButton.TabIndex = 114
        Me.LAbGButton.TabStop = False
        Me.LAbGButton.Text = "成長"
        Me.LAbGButton.UseVisualStyleBackColor = False
        '
        'LAbTButton
        '
        Me.LAbTButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbTButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbTButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbTButton.Location = New System.Drawing.Point(228, 163)
        Me.LAbTButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbTButton.Name = "LAbTButton"
        Me.LAbTButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbTButton.TabIndex = 121
        Me.LAbTButton.TabStop = False
        Me.LAbTButton.Text = "蹂躙"
        Me.LAbTButton.UseVisualStyleBackColor = False
        Me.LAbTButton.Visible = False
        '
        'LAbIButton
        '
        Me.LAbIButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbIButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbIButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbIButton.Location = New System.Drawing.Point(272, 135)
        Me.LAbIButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbIButton.Name = "LAbIButton"
        Me.LAbIButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbIButton.TabIndex = 115
        Me.LAbIButton.TabStop = False
        Me.LAbIButton.Text = "変身"
        Me.LAbIButton.UseVisualStyleBackColor = False
        Me.LAbIButton.Visible = False
        '
        'LAbPButton
        '
        Me.LAbPButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbPButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbPButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbPButton.Location = New System.Drawing.Point(184, 163)
        Me.LAbPButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbPButton.Name = "LAbPButton"
        Me.LAbPButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbPButton.TabIndex = 120
        Me.LAbPButton.TabStop = False
        Me.LAbPButton.Text = "猛毒"
        Me.LAbPButton.UseVisualStyleBackColor = False
        Me.LAbPButton.Visible = False
        '
        'LAbJButton
        '
        Me.LAbJButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbJButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbJButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbJButton.Location = New System.Drawing.Point(8, 163)
        Me.LAbJButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbJButton.Name = "LAbJButton"
        Me.LAbJButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbJButton.TabIndex = 116
        Me.LAbJButton.TabStop = False
        Me.LAbJButton.Text = "呪術"
        Me.LAbJButton.UseVisualStyleBackColor = False
        Me.LAbJButton.Visible = False
        '
        'LAbOButton
        '
        Me.LAbOButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbOButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbOButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbOButton.Location = New System.Drawing.Point(140, 163)
        Me.LAbOButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbOButton.Name = "LAbOButton"
        Me.LAbOButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbOButton.TabIndex = 119
        Me.LAbOButton.TabStop = False
        Me.LAbOButton.Text = "回避"
        Me.LAbOButton.UseVisualStyleBackColor = False
        Me.LAbOButton.Visible = False
        '
        'LAbKButton
        '
        Me.LAbKButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbKButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbKButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbKButton.Location = New System.Drawing.Point(52, 163)
        Me.LAbKButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbKButton.Name = "LAbKButton"
        Me.LAbKButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbKButton.TabIndex = 117
        Me.LAbKButton.TabStop = False
        Me.LAbKButton.Text = "根性"
        Me.LAbKButton.UseVisualStyleBackColor = False
        Me.LAbKButton.Visible = False
        '
        'LAbLButton
        '
        Me.LAbLButton.BackColor = System.Drawing.Color.DarkGray
        Me.LAbLButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LAbLButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LAbLButton.Location = New System.Drawing.Point(96, 163)
        Me.LAbLButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LAbLButton.Name = "LAbLButton"
        Me.LAbLButton.Size = New System.Drawing.Size(44, 28)
        Me.LAbLButton.TabIndex = 118
        Me.LAbLButton.TabStop = False
        Me.LAbLButton.Text = "封鎖"
        Me.LAbLButton.UseVisualStyleBackColor = False
        Me.LAbLButton.Visible = False
        '
        'LHPinputButton
        '
        Me.LHPinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.LHPinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LHPinputButton.Location = New System.Drawing.Point(428, 76)
        Me.LHPinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LHPinputButton.Name = "LHPinputButton"
        Me.LHPinputButton.Size = New System.Drawing.Size(44, 28)
        Me.LHPinputButton.TabIndex = 61
        Me.LHPinputButton.TabStop = False
        Me.LHPinputButton.Text = "入力"
        Me.LHPinputButton.UseVisualStyleBackColor = False
        Me.LHPinputButton.Visible = False
        '
        'LNAMEinputButton
        '
        Me.LNAMEinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.LNAMEinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LNAMEinputButton.Location = New System.Drawing.Point(359, 31)
        Me.LNAMEinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LNAMEinputButton.Name = "LNAMEinputButton"
        Me.LNAMEinputButton.Size = New System.Drawing.Size(44, 28)
        Me.LNAMEinputButton.TabIndex = 84
        Me.LNAMEinputButton.TabStop = False
        Me.LNAMEinputButton.Text = "入力"
        Me.LNAMEinputButton.UseVisualStyleBackColor = False
        Me.LNAMEinputButton.Visible = False
        '
        'RNAMEinputButton
        '
        Me.RNAMEinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.RNAMEinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RNAMEinputButton.Location = New System.Drawing.Point(645, 31)
        Me.RNAMEinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RNAMEinputButton.Name = "RNAMEinputButton"
        Me.RNAMEinputButton.Size = New System.Drawing.Size(44, 28)
        Me.RNAMEinputButton.TabIndex = 85
        Me.RNAMEinputButton.TabStop = False
        Me.RNAMEinputButton.Text = "入力"
        Me.RNAMEinputButton.UseVisualStyleBackColor = False
        Me.RNAMEinputButton.Visible = False
        '
        'LATinputButton
        '
        Me.LATinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.LATinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LATinputButton.Location = New System.Drawing.Point(428, 103)
        Me.LATinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LATinputButton.Name = "LATinputButton"
        Me.LATinputButton.Size = New System.Drawing.Size(44, 28)
        Me.LATinputButton.TabIndex = 86
        Me.LATinputButton.TabStop = False
        Me.LATinputButton.Text = "入力"
        Me.LATinputButton.UseVisualStyleBackColor = False
        Me.LATinputButton.Visible = False
        '
        'LSPinputButton
        '
        Me.LSPinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.LSPinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LSPinputButton.Location = New System.Drawing.Point(428, 131)
        Me.LSPinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LSPinputButton.Name = "LSPinputButton"
        Me.LSPinputButton.Size = New System.Drawing.Size(44, 28)
        Me.LSPinputButton.TabIndex = 87
        Me.LSPinputButton.TabStop = False
        Me.LSPinputButton.Text = "入力"
        Me.LSPinputButton.UseVisualStyleBackColor = False
        Me.LSPinputButton.Visible = False
        '
        'RSPinputButton
        '
        Me.RSPinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.RSPinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RSPinputButton.Location = New System.Drawing.Point(714, 131)
        Me.RSPinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RSPinputButton.Name = "RSPinputButton"
        Me.RSPinputButton.Size = New System.Drawing.Size(44, 28)
        Me.RSPinputButton.TabIndex = 90
        Me.RSPinputButton.TabStop = False
        Me.RSPinputButton.Text = "入力"
        Me.RSPinputButton.UseVisualStyleBackColor = False
        Me.RSPinputButton.Visible = False
        '
        'RATinputButton
        '
        Me.RATinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.RATinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RATinputButton.Location = New System.Drawing.Point(714, 103)
        Me.RATinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RATinputButton.Name = "RATinputButton"
        Me.RATinputButton.Size = New System.Drawing.Size(44, 28)
        Me.RATinputButton.TabIndex = 89
        Me.RATinputButton.TabStop = False
        Me.RATinputButton.Text = "入力"
        Me.RATinputButton.UseVisualStyleBackColor = False
        Me.RATinputButton.Visible = False
        '
        'RHPinputButton
        '
        Me.RHPinputButton.BackColor = System.Drawing.Color.DarkGray
        Me.RHPinputButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RHPinputButton.Location = New System.Drawing.Point(714, 76)
        Me.RHPinputButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RHPinputButton.Name = "RHPinputButton"
        Me.RHPinputButton.Size = New System.Drawing.Size(44, 28)
        Me.RHPinputButton.TabIndex = 88
        Me.RHPinputButton.TabStop = False
        Me.RHPinputButton.Text = "入力"
        Me.RHPinputButton.UseVisualStyleBackColor = False
        Me.RHPinputButton.Visible = False
        '
        'TitleButton
        '
        Me.TitleButton.BackColor = System.Drawing.Color.DarkGray
        Me.TitleButton.Font = New System.Drawing.Font("MS UI Gothic", 14.0!)
        Me.TitleButton.Location = New System.Drawing.Point(12, 495)
        Me.TitleButton.Name = "TitleButton"
        Me.TitleButton.Size = New System.Drawing.Size(116, 54)
        Me.TitleButton.TabIndex = 91
        Me.TitleButton.TabStop = False
        Me.TitleButton.Text = "タイトルへ"
        Me.TitleButton.UseVisualStyleBackColor = False
        '
        'LNAMEautoButton
        '
        Me.LNAMEautoButton.BackColor = System.Drawing.Color.DarkGray
        Me.LNAMEautoButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LNAMEautoButton.Location = New System.Drawing.Point(403, 31)
        Me.LNAMEautoButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LNAMEautoButton.Name = "LNAMEautoButton"
        Me.LNAMEautoButton.Size = New System.Drawing.Size(70, 28)
        Me.LNAMEautoButton.TabIndex = 92
        Me.LNAMEautoButton.TabStop = False
        Me.LNAMEautoButton.Text = "自動命名"
        Me.LNAMEautoButton.UseVisualStyleBackColor = False
        Me.LNAMEautoButton.Visible = False
        '
        'RNAMEautoButton
        '
        Me.RNAMEautoButton.BackColor = System.Drawing.Color.DarkGray
        Me.RNAMEautoButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RNAMEautoButton.Location = New System.Drawing.Point(689, 31)
        Me.RNAMEautoButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RNAMEautoButton.Name = "RNAMEautoButton"
        Me.RNAMEautoButton.Size = New System.Drawing.Size(70, 28)
        Me.RNAMEautoButton.TabIndex = 93
        Me.RNAMEautoButton.TabStop = False
        Me.RNAMEautoButton.Text = "自動命名"
        Me.RNAMEautoButton.UseVisualStyleBackColor = False
        Me.RNAMEautoButton.Visible = False
        '
        'LBasicPointLabel
        '
        Me.LBasicPointLabel.BackColor = System.Drawing.Color.White
        Me.LBasicPointLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBasicPointLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBasicPointLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBasicPointLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBasicPointLabel.Location = New System.Drawing.Point(99, 75)
        Me.LBasicPointLabel.Name = "LBasicPointLabel"
        Me.LBasicPointLabel.Size = New System.Drawing.Size(91, 28)
        Me.LBasicPointLabel.TabIndex = 94
        Me.LBasicPointLabel.Text = "基礎ポイント"
        Me.LBasicPointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LBasicPointLabel.Visible = False
        '
        'LBPsumLabel
        '
        Me.LBPsumLabel.BackColor = System.Drawing.Color.White
        Me.LBPsumLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBPsumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBPsumLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBPsumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBPsumLabel.Location = New System.Drawing.Point(99, 102)
        Me.LBPsumLabel.Name = "LBPsumLabel"
        Me.LBPsumLabel.Size = New System.Drawing.Size(91, 28)
        Me.LBPsumLabel.TabIndex = 95
        Me.LBPsumLabel.Text = "合計：100"
        Me.LBPsumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBPsumLabel.Visible = False
        '
        'LBPleastLabel
        '
        Me.LBPleastLabel.BackColor = System.Drawing.Color.White
        Me.LBPleastLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBPleastLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBPleastLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBPleastLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBPleastLabel.Location = New System.Drawing.Point(99, 129)
        Me.LBPleastLabel.Name = "LBPleastLabel"
        Me.LBPleastLabel.Size = New System.Drawing.Size(91, 28)
        Me.LBPleastLabel.TabIndex = 96
        Me.LBPleastLabel.Text = "残量：100"
        Me.LBPleastLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBPleastLabel.Visible = False
        '
        'RBPleastLabel
        '
        Me.RBPleastLabel.BackColor = System.Drawing.Color.White
        Me.RBPleastLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RBPleastLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RBPleastLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBPleastLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBPleastLabel.Location = New System.Drawing.Point(761, 130)
        Me.RBPleastLabel.Name = "RBPleastLabel"
        Me.RBPleastLabel.Size = New System.Drawing.Size(91, 28)
        Me.RBPleastLabel.TabIndex = 99
        Me.RBPleastLabel.Text = "残量：100"
        Me.RBPleastLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBPleastLabel.Visible = False
        '
        'RBPsumLabel
        '
        Me.RBPsumLabel.BackColor = System.Drawing.Color.White
        Me.RBPsumLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RBPsumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RBPsumLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBPsumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBPsumLabel.Location = New System.Drawing.Point(761, 103)
        Me.RBPsumLabel.Name = "RBPsumLabel"
        Me.RBPsumLabel.Size = New System.Drawing.Size(91, 28)
        Me.RBPsumLabel.TabIndex = 98
        Me.RBPsumLabel.Text = "合計：100"
        Me.RBPsumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RBPsumLabel.Visible = False
        '
        'RBasicPointLabel
        '
        Me.RBasicPointLabel.BackColor = System.Drawing.Color.White
        Me.RBasicPointLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RBasicPointLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RBasicPointLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBasicPointLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBasicPointLabel.Location = New System.Drawing.Point(761, 76)
        Me.RBasicPointLabel.Name = "RBasicPointLabel"
        Me.RBasicPointLabel.Size = New System.Drawing.Size(91, 28)
        Me.RBasicPointLabel.TabIndex = 97
        Me.RBasicPointLabel.Text = "基礎ポイント"
        Me.RBasicPointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBasicPointLabel.Visible = False
        '
        'LALLautoButton
        '
        Me.LALLautoButton.BackColor = System.Drawing.Color.DarkGray
        Me.LALLautoButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LALLautoButton.Location = New System.Drawing.Point(99, 157)
        Me.LALLautoButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LALLautoButton.Name = "LALLautoButton"
        Me.LALLautoButton.Size = New System.Drawing.Size(91, 28)
        Me.LALLautoButton.TabIndex = 100
        Me.LALLautoButton.TabStop = False
        Me.LALLautoButton.Text = "自動割り振り"
        Me.LALLautoButton.UseVisualStyleBackColor = False
        Me.LALLautoButton.Visible = False
        '
        'RALLautoButton
        '
        Me.RALLautoButton.BackColor = System.Drawing.Color.DarkGray
        Me.RALLautoButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RALLautoButton.Location = New System.Drawing.Point(761, 158)
        Me.RALLautoButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RALLautoButton.Name = "RALLautoButton"
        Me.RALLautoButton.Size = New System.Drawing.Size(91, 28)
        Me.RALLautoButton.TabIndex = 101
        Me.RALLautoButton.TabStop = False
        Me.RALLautoButton.Text = "自動割り振り"
        Me.RALLautoButton.UseVisualStyleBackColor = False
        Me.RALLautoButton.Visible = False
        '
        'TurnSkipButton
        '
        Me.TurnSkipButton.BackColor = System.Drawing.Color.DarkGray
        Me.TurnSkipButton.Enabled = False
        Me.TurnSkipButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.TurnSkipButton.Location = New System.Drawing.Point(221, 361)
        Me.TurnSkipButton.Name = "TurnSkipButton"
        Me.TurnSkipButton.Size = New System.Drawing.Size(152, 53)
        Me.TurnSkipButton.TabIndex = 102
        Me.TurnSkipButton.TabStop = False
        Me.TurnSkipButton.Text = "１ターン進行"
        Me.TurnSkipButton.UseVisualStyleBackColor = False
        '
        'SubButton
        '
        Me.SubButton.BackColor = System.Drawing.Color.DarkGray
        Me.SubButton.Enabled = False
        Me.SubButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.SubButton.Location = New System.Drawing.Point(548, 361)
        Me.SubButton.Name = "SubButton"
        Me.SubButton.Size = New System.Drawing.Size(152, 53)
        Me.SubButton.TabIndex = 103
        Me.SubButton.TabStop = False
        Me.SubButton.Text = "-"
        Me.SubButton.UseVisualStyleBackColor = False
        '
        'TowerButton
        '
        Me.TowerButton.BackColor = System.Drawing.Color.DarkGray
        Me.TowerButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.TowerButton.Location = New System.Drawing.Point(386, 423)
        Me.TowerButton.Name = "TowerButton"
        Me.TowerButton.Size = New System.Drawing.Size(152, 56)
        Me.TowerButton.TabIndex = 105
        Me.TowerButton.TabStop = False
        Me.TowerButton.Text = "塔を登る"
        Me.TowerButton.UseVisualStyleBackColor = False
        '
        'StoryButton
        '
        Me.StoryButton.BackColor = System.Drawing.Color.DarkGray
        Me.StoryButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.StoryButton.Location = New System.Drawing.Point(544, 423)
        Me.StoryButton.Name = "StoryButton"
        Me.StoryButton.Size = New System.Drawing.Size(152, 56)
        Me.StoryButton.TabIndex = 106
        Me.StoryButton.TabStop = False
        Me.StoryButton.Text = "ストーリー確認"
        Me.StoryButton.UseVisualStyleBackColor = False
        '
        'RuleButton
        '
        Me.RuleButton.BackColor = System.Drawing.Color.DarkGray
        Me.RuleButton.Font = New System.Drawing.Font("MS UI Gothic", 16.0!)
        Me.RuleButton.Location = New System.Drawing.Point(701, 423)
        Me.RuleButton.Name = "RuleButton"
        Me.RuleButton.Size = New System.Drawing.Size(152, 56)
        Me.RuleButton.TabIndex = 107
        Me.RuleButton.TabStop = False
        Me.RuleButton.Text = "ルール"
        Me.RuleButton.UseVisualStyleBackColor = False
        '
        'ToravelRecordLabel
        '
        Me.ToravelRecordLabel.BackColor = System.Drawing.Color.White
        Me.ToravelRecordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToravelRecordLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ToravelRecordLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToravelRecordLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToravelRecordLabel.Location = New System.Drawing.Point(764, 495)
        Me.ToravelRecordLabel.Name = "ToravelRecordLabel"
        Me.ToravelRecordLabel.Size = New System.Drawing.Size(162, 28)
        Me.ToravelRecordLabel.TabIndex = 108
        Me.ToravelRecordLabel.Text = "未クリア"
        Me.ToravelRecordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TowerRecordLabel
        '
        Me.TowerRecordLabel.BackColor = System.Drawing.Color.White
        Me.TowerRecordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TowerRecordLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TowerRecordLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TowerRecordLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TowerRecordLabel.Location = New System.Drawing.Point(764, 521)
        Me.TowerRecordLabel.Name = "TowerRecordLabel"
        Me.TowerRecordLabel.Size = New System.Drawing.Size(162, 28)
        Me.TowerRecordLabel.TabIndex = 109
        Me.TowerRecordLabel.Text = "0階到達"
        Me.TowerRecordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NextTurnLabel
        '
        Me.NextTurnLabel.BackColor = System.Drawing.Color.LightGray
        Me.NextTurnLabel.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NextTurnLabel.Location = New System.Drawing.Point(608, 328)
        Me.NextTurnLabel.Name = "NextTurnLabel"
        Me.NextTurnLabel.Size = New System.Drawing.Size(126, 20)
        Me.NextTurnLabel.TabIndex = 110
        Me.NextTurnLabel.Text = "次のターンへ▼"
        Me.NextTurnLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.NextTurnLabel.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(769, 499)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "旅の記録："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(769, 526)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 20)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "塔の記録："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(423, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(6, 16)
        Me.Label1.TabIndex = 115
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(709, 60)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(6, 16)
        Me.Label9.TabIndex = 116
        '
        'FaceGroup
        '
        Me.FaceGroup.BackColor = System.Drawing.Color.DarkGray
        Me.FaceGroup.Controls.Add(Me.Face30Picture)
        Me.FaceGroup.Controls.Add(Me.Face29Picture)
        Me.FaceGroup.Controls.Add(Me.Face28Picture)
        Me.FaceGroup.Controls.Add(Me.Face27Picture)
        Me.FaceGroup.Controls.Add(Me.Face26Picture)
        Me.FaceGroup.Controls.Add(Me.Face25Picture)
        Me.FaceGroup.Controls.Add(Me.Face24Picture)
        Me.FaceGroup.Controls.Add(Me.Face23Picture)
        Me.FaceGroup.Controls.Add(Me.Face22Picture)
        Me.FaceGroup.Controls.Add(Me.Face21Picture)
        Me.FaceGroup.Controls.Add(Me.Face20Picture)
        Me.FaceGroup.Controls.Add(Me.Face19Picture)
        Me.FaceGroup.Controls.Add(Me.Face18Picture)
        Me.FaceGroup.Controls.Add(Me.Face17Picture)
        Me.FaceGroup.Controls.Add(Me.Face16Picture)
        Me.FaceGroup.Controls.Add(Me.Face15Picture)
        Me.FaceGroup.Controls.Add(Me.Face14Picture)
        Me.FaceGroup.Controls.Add(Me.Face13Picture)
        Me.FaceGroup.Controls.Add(Me.Face12Picture)
        Me.FaceGroup.Controls.Add(Me.Face11Picture)
        Me.FaceGroup.Controls.Add(Me.FaceCancelButton)
        Me.FaceGroup.Controls.Add(Me.FaceEnterButton)
        Me.FaceGroup.Controls.Add(Me.FaceE10Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE9Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE8Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE7Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE6Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE5Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE4Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE3Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE2Picture)
        Me.FaceGroup.Controls.Add(Me.FaceE1Picture)
        Me.FaceGroup.Controls.Add(Me.Face10Picture)
        Me.FaceGroup.Controls.Add(Me.Face9Picture)
        Me.FaceGroup.Controls.Add(Me.Face8Picture)
        Me.FaceGroup.Controls.Add(Me.Face7Picture)
        Me.FaceGroup.Controls.Add(Me.Face6Picture)
        Me.FaceGroup.Controls.Add(Me.Face5Picture)
        Me.FaceGroup.Controls.Add(Me.Face4Picture)
        Me.FaceGroup.Controls.Add(Me.Face3Picture)
        Me.FaceGroup.Controls.Add(Me.Face2Picture)
        Me.FaceGroup.Controls.Add(Me.Face1Picture)
        Me.FaceGroup.Controls.Add(Me.SampleFacePicture)
        Me.FaceGroup.Controls.Add(Me.Label10)
        Me.FaceGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FaceGroup.Location = New System.Drawing.Point(0, 0)
        Me.FaceGroup.Name = "FaceGroup"
        Me.FaceGroup.Size = New System.Drawing.Size(934, 561)
        Me.FaceGroup.TabIndex = 120
        Me.FaceGroup.TabStop = False
        Me.FaceGroup.Visible = False
        '
        'Face30Picture
        '
        Me.Face30Picture.BackColor = System.Drawing.Color.Gray
        Me.Face30Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face30Picture.Location = New System.Drawing.Point(800, 450)
        Me.Face30Picture.Name = "Face30Picture"
        Me.Face30Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face30Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face30Picture.TabIndex = 43
        Me.Face30Picture.TabStop = False
        Me.Face30Picture.WaitOnLoad = True
        '
        'Face29Picture
        '
        Me.Face29Picture.BackColor = System.Drawing.Color.Gray
        Me.Face29Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face29Picture.Location = New System.Drawing.Point(719, 450)
        Me.Face29Picture.Name = "Face29Picture"
        Me.Face29Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face29Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face29Picture.TabIndex = 42
        Me.Face29Picture.TabStop = False
        Me.Face29Picture.WaitOnLoad = True
        '
        'Face28Picture
        '
        Me.Face28Picture.BackColor = System.Drawing.Color.Gray
        Me.Face28Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face28Picture.Location = New System.Drawing.Point(638, 450)
        Me.Face28Picture.Name = "Face28Picture"
        Me.Face28Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face28Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face28Picture.TabIndex = 41
        Me.Face28Picture.TabStop = False
        Me.Face28Picture.WaitOnLoad = True
        '
        'Face27Picture
        '
        Me.Face27Picture.BackColor = System.Drawing.Color.Gray
        Me.Face27Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face27Picture.Location = New System.Drawing.Point(555, 450)
        Me.Face27Picture.Name = "Face27Picture"
        Me.Face27Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face27Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face27Picture.TabIndex = 40
        Me.Face27Picture.TabStop = False
        Me.Face27Picture.WaitOnLoad = True
        '
        'Face26Picture
        '
        Me.Face26Picture.BackColor = System.Drawing.Color.Gray
        Me.Face26Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face26Picture.Location = New System.Drawing.Point(474, 450)
        Me.Face26Picture.Name = "Face26Picture"
        Me.Face26Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face26Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face26Picture.TabIndex = 39
        Me.Face26Picture.TabStop = False
        Me.Face26Picture.WaitOnLoad = True
        '
        'Face25Picture
        '
        Me.Face25Picture.BackColor = System.Drawing.Color.Gray
        Me.Face25Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face25Picture.Location = New System.Drawing.Point(393, 450)
        Me.Face25Picture.Name = "Face25Picture"
        Me.Face25Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face25Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face25Picture.TabIndex = 38
        Me.Face25Picture.TabStop = False
        Me.Face25Picture.WaitOnLoad = True
        '
        'Face24Picture
        '
        Me.Face24Picture.BackColor = System.Drawing.Color.Gray
        Me.Face24Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face24Picture.Location = New System.Drawing.Point(313, 450)
        Me.Face24Picture.Name = "Face24Picture"
        Me.Face24Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face24Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face24Picture.TabIndex = 37
        Me.Face24Picture.TabStop = False
        Me.Face24Picture.WaitOnLoad = True
        '
        'Face23Picture
        '
        Me.Face23Picture.BackColor = System.Drawing.Color.Gray
        Me.Face23Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face23Picture.Location = New System.Drawing.Point(234, 450)
        Me.Face23Picture.Name = "Face23Picture"
        Me.Face23Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face23Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face23Picture.TabIndex = 36
        Me.Face23Picture.TabStop = False
        Me.Face23Picture.WaitOnLoad = True
        '
        'Face22Picture
        '
        Me.Face22Picture.BackColor = System.Drawing.Color.Gray
        Me.Face22Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face22Picture.Location = New System.Drawing.Point(153, 450)
        Me.Face22Picture.Name = "Face22Picture"
        Me.Face22Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face22Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face22Picture.TabIndex = 35
        Me.Face22Picture.TabStop = False
        Me.Face22Picture.WaitOnLoad = True
        '
        'Face21Picture
        '
        Me.Face21Picture.BackColor = System.Drawing.Color.Gray
        Me.Face21Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face21Picture.Location = New System.Drawing.Point(70, 450)
        Me.Face21Picture.Name = "Face21Picture"
        Me.Face21Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face21Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face21Picture.TabIndex = 34
        Me.Face21Picture.TabStop = False
        Me.Face21Picture.WaitOnLoad = True
        '
        'Face20Picture
        '
        Me.Face20Picture.BackColor = System.Drawing.Color.Gray
        Me.Face20Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face20Picture.Location = New System.Drawing.Point(800, 368)
        Me.Face20Picture.Name = "Face20Picture"
        Me.Face20Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face20Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face20Picture.TabIndex = 33
        Me.Face20Picture.TabStop = False
        Me.Face20Picture.WaitOnLoad = True
        '
        'Face19Picture
        '
        Me.Face19Picture.BackColor = System.Drawing.Color.Gray
        Me.Face19Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face19Picture.Location = New System.Drawing.Point(719, 368)
        Me.Face19Picture.Name = "Face19Picture"
        Me.Face19Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face19Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face19Picture.TabIndex = 32
        Me.Face19Picture.TabStop = False
        Me.Face19Picture.WaitOnLoad = True
        '
        'Face18Picture
        '
        Me.Face18Picture.BackColor = System.Drawing.Color.Gray
        Me.Face18Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face18Picture.Location = New System.Drawing.Point(638, 368)
        Me.Face18Picture.Name = "Face18Picture"
        Me.Face18Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face18Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face18Picture.TabIndex = 31
        Me.Face18Picture.TabStop = False
        Me.Face18Picture.WaitOnLoad = True
        '
        'Face17Picture
        '
        Me.Face17Picture.BackColor = System.Drawing.Color.Gray
        Me.Face17Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face17Picture.Location = New System.Drawing.Point(555, 368)
        Me.Face17Picture.Name = "Face17Picture"
        Me.Face17Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face17Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face17Picture.TabIndex = 30
        Me.Face17Picture.TabStop = False
        Me.Face17Picture.WaitOnLoad = True
        '
        'Face16Picture
        '
        Me.Face16Picture.BackColor = System.Drawing.Color.Gray
        Me.Face16Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face16Picture.Location = New System.Drawing.Point(474, 368)
        Me.Face16Picture.Name = "Face16Picture"
        Me.Face16Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face16Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face16Picture.TabIndex = 29
        Me.Face16Picture.TabStop = False
        Me.Face16Picture.WaitOnLoad = True
        '
        'Face15Picture
        '
        Me.Face15Picture.BackColor = System.Drawing.Color.Gray
        Me.Face15Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face15Picture.Location = New System.Drawing.Point(393, 368)
        Me.Face15Picture.Name = "Face15Picture"
        Me.Face15Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face15Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face15Picture.TabIndex = 28
        Me.Face15Picture.TabStop = False
        Me.Face15Picture.WaitOnLoad = True
        '
        'Face14Picture
        '
        Me.Face14Picture.BackColor = System.Drawing.Color.Gray
        Me.Face14Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face14Picture.Location = New System.Drawing.Point(313, 368)
        Me.Face14Picture.Name = "Face14Picture"
        Me.Face14Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face14Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face14Picture.TabIndex = 27
        Me.Face14Picture.TabStop = False
        Me.Face14Picture.WaitOnLoad = True
        '
        'Face13Picture
        '
        Me.Face13Picture.BackColor = System.Drawing.Color.Gray
        Me.Face13Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face13Picture.Location = New System.Drawing.Point(234, 368)
        Me.Face13Picture.Name = "Face13Picture"
        Me.Face13Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face13Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face13Picture.TabIndex = 26
        Me.Face13Picture.TabStop = False
        Me.Face13Picture.WaitOnLoad = True
        '
        'Face12Picture
        '
        Me.Face12Picture.BackColor = System.Drawing.Color.Gray
        Me.Face12Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face12Picture.Location = New System.Drawing.Point(153, 368)
        Me.Face12Picture.Name = "Face12Picture"
        Me.Face12Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face12Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face12Picture.TabIndex = 25
        Me.Face12Picture.TabStop = False
        Me.Face12Picture.WaitOnLoad = True
        '
        'Face11Picture
        '
        Me.Face11Picture.BackColor = System.Drawing.Color.Gray
        Me.Face11Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.Face11Picture.Location = New System.Drawing.Point(70, 368)
        Me.Face11Picture.Name = "Face11Picture"
        Me.Face11Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face11Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face11Picture.TabIndex = 24
        Me.Face11Picture.TabStop = False
        Me.Face11Picture.WaitOnLoad = True
        '
        'FaceCancelButton
        '
        Me.FaceCancelButton.BackColor = System.Drawing.Color.DarkGray
        Me.FaceCancelButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FaceCancelButton.Location = New System.Drawing.Point(226, 126)
        Me.FaceCancelButton.Name = "FaceCancelButton"
        Me.FaceCancelButton.Size = New System.Drawing.Size(151, 60)
        Me.FaceCancelButton.TabIndex = 23
        Me.FaceCancelButton.TabStop = False
        Me.FaceCancelButton.Text = "取り消し"
        Me.FaceCancelButton.UseVisualStyleBackColor = False
        '
        'FaceEnterButton
        '
        Me.FaceEnterButton.BackColor = System.Drawing.Color.DarkGray
        Me.FaceEnterButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FaceEnterButton.Location = New System.Drawing.Point(565, 127)
        Me.FaceEnterButton.Name = "FaceEnterButton"
        Me.FaceEnterButton.Size = New System.Drawing.Size(151, 60)
        Me.FaceEnterButton.TabIndex = 22
        Me.FaceEnterButton.TabStop = False
        Me.FaceEnterButton.Text = "確定"
        Me.FaceEnterButton.UseVisualStyleBackColor = False
        '
        'FaceE10Picture
        '
        Me.FaceE10Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE10Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE10Picture.Location = New System.Drawing.Point(800, 286)
        Me.FaceE10Picture.Name = "FaceE10Picture"
        Me.FaceE10Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE10Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE10Picture.TabIndex = 21
        Me.FaceE10Picture.TabStop = False
        Me.FaceE10Picture.WaitOnLoad = True
        '
        'FaceE9Picture
        '
        Me.FaceE9Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE9Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE9Picture.Location = New System.Drawing.Point(719, 286)
        Me.FaceE9Picture.Name = "FaceE9Picture"
        Me.FaceE9Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE9Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE9Picture.TabIndex = 20
        Me.FaceE9Picture.TabStop = False
        Me.FaceE9Picture.WaitOnLoad = True
        '
        'FaceE8Picture
        '
        Me.FaceE8Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE8Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE8Picture.Location = New System.Drawing.Point(638, 286)
        Me.FaceE8Picture.Name = "FaceE8Picture"
        Me.FaceE8Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE8Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE8Picture.TabIndex = 19
        Me.FaceE8Picture.TabStop = False
        Me.FaceE8Picture.WaitOnLoad = True
        '
        'FaceE7Picture
        '
        Me.FaceE7Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE7Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE7Picture.Location = New System.Drawing.Point(555, 286)
        Me.FaceE7Picture.Name = "FaceE7Picture"
        Me.FaceE7Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE7Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE7Picture.TabIndex = 18
        Me.FaceE7Picture.TabStop = False
        Me.FaceE7Picture.WaitOnLoad = True
        '
        'FaceE6Picture
        '
        Me.FaceE6Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE6Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE6Picture.Location = New System.Drawing.Point(474, 286)
        Me.FaceE6Picture.Name = "FaceE6Picture"
        Me.FaceE6Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE6Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE6Picture.TabIndex = 17
        Me.FaceE6Picture.TabStop = False
        Me.FaceE6Picture.WaitOnLoad = True
        '
        'FaceE5Picture
        '
        Me.FaceE5Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE5Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE5Picture.Location = New System.Drawing.Point(393, 286)
        Me.FaceE5Picture.Name = "FaceE5Picture"
        Me.FaceE5Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE5Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE5Picture.TabIndex = 16
        Me.FaceE5Picture.TabStop = False
        Me.FaceE5Picture.WaitOnLoad = True
        '
        'FaceE4Picture
        '
        Me.FaceE4Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE4Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE4Picture.Location = New System.Drawing.Point(313, 286)
        Me.FaceE4Picture.Name = "FaceE4Picture"
        Me.FaceE4Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE4Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE4Picture.TabIndex = 15
        Me.FaceE4Picture.TabStop = False
        Me.FaceE4Picture.WaitOnLoad = True
        '
        'FaceE3Picture
        '
        Me.FaceE3Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE3Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE3Picture.Location = New System.Drawing.Point(234, 286)
        Me.FaceE3Picture.Name = "FaceE3Picture"
        Me.FaceE3Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE3Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE3Picture.TabIndex = 14
        Me.FaceE3Picture.TabStop = False
        Me.FaceE3Picture.WaitOnLoad = True
        '
        'FaceE2Picture
        '
        Me.FaceE2Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE2Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE2Picture.Location = New System.Drawing.Point(153, 286)
        Me.FaceE2Picture.Name = "FaceE2Picture"
        Me.FaceE2Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE2Picture.TabIndex = 13
        Me.FaceE2Picture.TabStop = False
        Me.FaceE2Picture.WaitOnLoad = True
        '
        'FaceE1Picture
        '
        Me.FaceE1Picture.BackColor = System.Drawing.Color.Gray
        Me.FaceE1Picture.Cursor = System.Windows.Forms.Cursors.Default
        Me.FaceE1Picture.Location = New System.Drawing.Point(70, 286)
        Me.FaceE1Picture.Name = "FaceE1Picture"
        Me.FaceE1Picture.Size = New System.Drawing.Size(75, 76)
        Me.FaceE1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FaceE1Picture.TabIndex = 12
        Me.FaceE1Picture.TabStop = False
        Me.FaceE1Picture.WaitOnLoad = True
        '
        'Face10Picture
        '
        Me.Face10Picture.BackColor = System.Drawing.Color.Gray
        Me.Face10Picture.Location = New System.Drawing.Point(799, 204)
        Me.Face10Picture.Name = "Face10Picture"
        Me.Face10Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face10Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face10Picture.TabIndex = 11
        Me.Face10Picture.TabStop = False
        Me.Face10Picture.WaitOnLoad = True
        '
        'Face9Picture
        '
        Me.Face9Picture.BackColor = System.Drawing.Color.Gray
        Me.Face9Picture.Location = New System.Drawing.Point(718, 204)
        Me.Face9Picture.Name = "Face9Picture"
        Me.Face9Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face9Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face9Picture.TabIndex = 10
        Me.Face9Picture.TabStop = False
        Me.Face9Picture.WaitOnLoad = True
        '
        'Face8Picture
        '
        Me.Face8Picture.BackColor = System.Drawing.Color.Gray
        Me.Face8Picture.Location = New System.Drawing.Point(637, 204)
        Me.Face8Picture.Name = "Face8Picture"
        Me.Face8Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face8Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face8Picture.TabIndex = 9
        Me.Face8Picture.TabStop = False
        Me.Face8Picture.WaitOnLoad = True
        '
        'Face7Picture
        '
        Me.Face7Picture.BackColor = System.Drawing.Color.Gray
        Me.Face7Picture.Location = New System.Drawing.Point(556, 204)
        Me.Face7Picture.Name = "Face7Picture"
        Me.Face7Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face7Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face7Picture.TabIndex = 8
        Me.Face7Picture.TabStop = False
        Me.Face7Picture.WaitOnLoad = True
        '
        'Face6Picture
        '
        Me.Face6Picture.BackColor = System.Drawing.Color.Gray
        Me.Face6Picture.Location = New System.Drawing.Point(475, 204)
        Me.Face6Picture.Name = "Face6Picture"
        Me.Face6Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face6Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face6Picture.TabIndex = 7
        Me.Face6Picture.TabStop = False
        Me.Face6Picture.WaitOnLoad = True
        '
        'Face5Picture
        '
        Me.Face5Picture.BackColor = System.Drawing.Color.Gray
        Me.Face5Picture.Location = New System.Drawing.Point(394, 204)
        Me.Face5Picture.Name = "Face5Picture"
        Me.Face5Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face5Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face5Picture.TabIndex = 6
        Me.Face5Picture.TabStop = False
        Me.Face5Picture.WaitOnLoad = True
        '
        'Face4Picture
        '
        Me.Face4Picture.BackColor = System.Drawing.Color.Gray
        Me.Face4Picture.Location = New System.Drawing.Point(313, 204)
        Me.Face4Picture.Name = "Face4Picture"
        Me.Face4Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face4Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face4Picture.TabIndex = 5
        Me.Face4Picture.TabStop = False
        Me.Face4Picture.WaitOnLoad = True
        '
        'Face3Picture
        '
        Me.Face3Picture.BackColor = System.Drawing.Color.Gray
        Me.Face3Picture.Location = New System.Drawing.Point(232, 204)
        Me.Face3Picture.Name = "Face3Picture"
        Me.Face3Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face3Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face3Picture.TabIndex = 4
        Me.Face3Picture.TabStop = False
        Me.Face3Picture.WaitOnLoad = True
        '
        'Face2Picture
        '
        Me.Face2Picture.BackColor = System.Drawing.Color.Gray
        Me.Face2Picture.Location = New System.Drawing.Point(151, 204)
        Me.Face2Picture.Name = "Face2Picture"
        Me.Face2Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face2Picture.TabIndex = 3
        Me.Face2Picture.TabStop = False
        Me.Face2Picture.WaitOnLoad = True
        '
        'Face1Picture
        '
        Me.Face1Picture.BackColor = System.Drawing.Color.Gray
        Me.Face1Picture.Location = New System.Drawing.Point(70, 204)
        Me.Face1Picture.Name = "Face1Picture"
        Me.Face1Picture.Size = New System.Drawing.Size(75, 76)
        Me.Face1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Face1Picture.TabIndex = 2
        Me.Face1Picture.TabStop = False
        Me.Face1Picture.WaitOnLoad = True
        '
        'SampleFacePicture
        '
        Me.SampleFacePicture.BackColor = System.Drawing.Color.Gray
        Me.SampleFacePicture.Location = New System.Drawing.Point(398, 34)
        Me.SampleFacePicture.Name = "SampleFacePicture"
        Me.SampleFacePicture.Size = New System.Drawing.Size(150, 153)
        Me.SampleFacePicture.TabIndex = 1
        Me.SampleFacePicture.TabStop = False
        Me.SampleFacePicture.WaitOnLoad = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(122, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "好きな画像を選んでください。"
        '
        'LFaceChangeButton
        '
        Me.LFaceChangeButton.BackColor = System.Drawing.Color.DarkGray
        Me.LFaceChangeButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LFaceChangeButton.Location = New System.Drawing.Point(43, 31)
        Me.LFaceChangeButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LFaceChangeButton.Name = "LFaceChangeButton"
        Me.LFaceChangeButton.Size = New System.Drawing.Size(70, 28)
        Me.LFaceChangeButton.TabIndex = 121
        Me.LFaceChangeButton.TabStop = False
        Me.LFaceChangeButton.Text = "顔変更"
        Me.LFaceChangeButton.UseVisualStyleBackColor = False
        Me.LFaceChangeButton.Visible = False
        '
        'RFaceChangeButton
        '
        Me.RFaceChangeButton.BackColor = System.Drawing.Color.DarkGray
        Me.RFaceChangeButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RFaceChangeButton.Location = New System.Drawing.Point(798, 31)
        Me.RFaceChangeButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RFaceChangeButton.Name = "RFaceChangeButton"
        Me.RFaceChangeButton.Size = New System.Drawing.Size(70, 28)
        Me.RFaceChangeButton.TabIndex = 122
        Me.RFaceChangeButton.TabStop = False
        Me.RFaceChangeButton.Text = "顔変更"
        Me.RFaceChangeButton.UseVisualStyleBackColor = False
        Me.RFaceChangeButton.Visible = False
        '
        'EnemyPicture
        '
        Me.EnemyPicture.Location = New System.Drawing.Point(718, 34)
        Me.EnemyPicture.Name = "EnemyPicture"
        Me.EnemyPicture.Size = New System.Drawing.Size(150, 153)
        Me.EnemyPicture.TabIndex = 119
        Me.EnemyPicture.TabStop = False
        Me.EnemyPicture.Visible = False
        Me.EnemyPicture.WaitOnLoad = True
        '
        'LPicture
        '
        Me.LPicture.Location = New System.Drawing.Point(43, 33)
        Me.LPicture.Name = "LPicture"
        Me.LPicture.Size = New System.Drawing.Size(150, 153)
        Me.LPicture.TabIndex = 117
        Me.LPicture.TabStop = False
        Me.LPicture.WaitOnLoad = True
        '
        'RPicture
        '
        Me.RPicture.Location = New System.Drawing.Point(718, 34)
        Me.RPicture.Name = "RPicture"
        Me.RPicture.Size = New System.Drawing.Size(150, 153)
        Me.RPicture.TabIndex = 118
        Me.RPicture.TabStop = False
        Me.RPicture.WaitOnLoad = True
        '
        'BackGroundPicture
        '
        Me.BackGroundPicture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackGroundPicture.InitialImage = Nothing
        Me.BackGroundPicture.Location = New System.Drawing.Point(0, 0)
        Me.BackGroundPicture.Name = "BackGroundPicture"
        Me.BackGroundPicture.Size = New System.Drawing.Size(934, 561)
        Me.BackGroundPicture.TabIndex = 114
        Me.BackGroundPicture.TabStop = False
        Me.BackGroundPicture.WaitOnLoad = True
        '
        'ReverseButton
        '
        Me.ReverseButton.BackColor = System.Drawing.Color.DarkGray
        Me.ReverseButton.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ReverseButton.Location = New System.Drawing.Point(383, 418)
        Me.ReverseButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ReverseButton.Name = "ReverseButton"
        Me.ReverseButton.Size = New System.Drawing.Size(140, 28)
        Me.ReverseButton.TabIndex = 123
        Me.ReverseButton.TabStop = False
        Me.ReverseButton.Text = "←左右入れ替え→"
        Me.ReverseButton.UseVisualStyleBackColor = False
        Me.ReverseButton.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 561)
        Me.Controls.Add(Me.FaceGroup)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TowerRecordLabel)
        Me.Controls.Add(Me.ToravelRecordLabel)
        Me.Controls.Add(Me.RuleButton)
        Me.Controls.Add(Me.StoryButton)
        Me.Controls.Add(Me.RALLautoButton)
        Me.Controls.Add(Me.LALLautoButton)
        Me.Controls.Add(Me.RBPleastLabel)
        Me.Controls.Add(Me.RBPsumLabel)
        Me.Controls.Add(Me.RBasicPointLabel)
        Me.Controls.Add(Me.LBPleastLabel)
        Me.Controls.Add(Me.LBPsumLabel)
        Me.Controls.Add(Me.LBasicPointLabel)
        Me.Controls.Add(Me.RNAMEautoButton)
        Me.Controls.Add(Me.LNAMEautoButton)
        Me.Controls.Add(Me.TitleButton)
        Me.Controls.Add(Me.RSPinputButton)
        Me.Controls.Add(Me.RATinputButton)
        Me.Controls.Add(Me.RHPinputButton)
        Me.Controls.Add(Me.LSPinputButton)
        Me.Controls.Add(Me.LATinputButton)
        Me.Controls.Add(Me.RNAMEinputButton)
        Me.Controls.Add(Me.LNAMEinputButton)
        Me.Controls.Add(Me.LHPinputButton)
        Me.Controls.Add(Me.LButtonGroup)
        Me.Controls.Add(Me.RButtonGroup)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.StatusButton)
        Me.Controls.Add(Me.ToravelButton)
        Me.Controls.Add(Me.MainButton)
        Me.Controls.Add(Me.RHpBer)
        Me.Controls.Add(Me.RNameLabel)
        Me.Controls.Add(Me.RDefaultAbLabel)
        Me.Controls.Add(Me.RDefaultSpLabel)
        Me.Controls.Add(Me.RDefaultAtLabel)
        Me.Controls.Add(Me.RDefaultHpLabel)
        Me.Controls.Add(Me.RAbLabel)
        Me.Controls.Add(Me.RSpLabel)
        Me.Controls.Add(Me.RAtLabel)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.RHpLabel)
        Me.Controls.Add(Me.LHpber)
        Me.Controls.Add(Me.LNameLabel)
        Me.Controls.Add(Me.LDefaultAbLabel)
        Me.Controls.Add(Me.LDefaultSpLabel)
        Me.Controls.Add(Me.LDefaultAtLabel)
        Me.Controls.Add(Me.LDefaultHpLabel)
        Me.Controls.Add(Me.LAbLabel)
        Me.Controls.Add(Me.LSpLabel)
        Me.Controls.Add(Me.LAtLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LHpLabel)
        Me.Controls.Add(Me.TurnSkipButton)
        Me.Controls.Add(Me.SubButton)
        Me.Controls.Add(Me.NextTurnLabel)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.RFaceChangeButton)
        Me.Controls.Add(Me.LFaceChangeButton)
        Me.Controls.Add(Me.EnemyPicture)
        Me.Controls.Add(Me.LPicture)
        Me.Controls.Add(Me.RPicture)
        Me.Controls.Add(Me.ReverseButton)
        Me.Controls.Add(Me.TowerButton)
        Me.Controls.Add(Me.BackGroundPicture)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(950, 600)
        Me.MinimumSize = New System.Drawing.Size(950, 600)
        Me.Name = "MainForm"
        Me.Text = "NumericalQuest"
        Me.RButtonGroup.ResumeLayout(False)
        Me.LButtonGroup.ResumeLayout(False)
        Me.FaceGroup.ResumeLayout(False)
        Me.FaceGroup.PerformLayout()
        CType(Me.Face30Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face29Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face28Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face27Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face26Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face25Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face24Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face23Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face22Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face21Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face20Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face19Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face18Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face17Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face16Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face15Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face14Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face13Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face12Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face11Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE10Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE9Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE8Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE7Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE6Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE5Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE4Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE3Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaceE1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face10Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face9Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face8Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face7Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face6Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face5Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face4Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face3Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Face1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleFacePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnemyPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackGroundPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
