<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Private LRealHp As Long
    Private LRealAt As Long
    Private LRealSp As Long
    Private LRealAb As String
    Private LMaxHp As Long
    Private LMaxAt As Long
    Private LMaxSp As Long
    Private LMaxAb As String
    Private LDefaultHp As Long
    Private LDefaultAt As Long
    Private LDefaultSp As Long
    Private LDefaultAb As String
    Private RRealHp As Long
    Private RRealAt As Long
    Private RRealSp As Long
    Private RRealAb As String
    Private RMaxHp As Long
    Private RMaxAt As Long
    Private RMaxSp As Long
    Private RMaxAb As String
    Private RDefaultHp As Long
    Private RDefaultAt As Long
    Private RDefaultSp As Long
    Private RDefaultAb As String
    Private LName As String
    Private RName As String
    Private BackUpDefaultName As String
    Private Sentence As String
    Private TurnSkip As Long
    Private OneThousantDaysFlag As Long
    Private MessageFlag As Long
    Private FreeFightMode As Long
    Private ToravelMode As Long
    Private TowerMode As Long
    Private GameMode As Long
    Public ClearFlag As Long
    Private HighScore As Long
    Private BackUpLHp As Long
    Private BackUpLAt As Long
    Private BackUpLSp As Long
    Private BackUpLAb As String
    Private BackUpLName As String
    Private BackUpRHp As Long
    Private BackUpRAt As Long
    Private BackUpRSp As Long
    Private BackUpRAb As String
    Private BackUpRName As String
    Private BackUpLFace As String
    Private BackUpRFace As String
    Private Supply As Long
    Private StoryNumber As Long
    Private TowerFloor As Long
    Private Fase As Long
    Private AttackPlayer As Long
    Private PAt As Long
    Private PAb As String
    Private DPAb As String
    Private Damage As Long
    Private Damage2 As Long
    Private EnemyOrder As String()
    Private StepTimes As Integer
    Private FaceLocation As String

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LHpLabel As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LAtLabel As Label
    Friend WithEvents LSpLabel As Label
    Friend WithEvents LAbLabel As Label
    Friend WithEvents LDefaultHpLabel As Label
    Friend WithEvents LDefaultAtLabel As Label
    Friend WithEvents LDefaultSpLabel As Label
    Friend WithEvents LDefaultAbLabel As Label
    Friend WithEvents LNameLabel As Label
    Friend WithEvents LHpber As Label
    Friend WithEvents RHpBer As Label
    Friend WithEvents RNameLabel As Label
    Friend WithEvents RDefaultAbLabel As Label
    Friend WithEvents RDefaultSpLabel As Label
    Friend WithEvents RDefaultAtLabel As Label
    Friend WithEvents RDefaultHpLabel As Label
    Friend WithEvents RAbLabel As Label
    Friend WithEvents RSpLabel As Label
    Friend WithEvents RAtLabel As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents RHpLabel As Label
    Friend WithEvents MessageLabel As Label
    Friend WithEvents MainButton As Button
    Friend WithEvents ToravelButton As Button
    Friend WithEvents StatusButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents LHPplus1 As Button
    Friend WithEvents LHPplus100 As Button
    Friend WithEvents LHPcenter As Button
    Friend WithEvents LHPplus10 As Button
    Friend WithEvents LHPminus1 As Button
    Friend WithEvents LHPminus10 As Button
    Friend WithEvents LHPminus100 As Button
    Friend WithEvents LATminus100 As Button
    Friend WithEvents LATminus10 As Button
    Friend WithEvents LATminus1 As Button
    Friend WithEvents LATplus10 As Button
    Friend WithEvents LATcenter As Button
    Friend WithEvents LATplus100 As Button
    Friend WithEvents LATplus1 As Button
    Friend WithEvents LSPminus100 As Button
    Friend WithEvents LSPminus10 As Button
    Friend WithEvents LSPminus1 As Button
    Friend WithEvents LSPplus10 As Button
    Friend WithEvents LSPcenter As Button
    Friend WithEvents LSPplus100 As Button
    Friend WithEvents LSPplus1 As Button
    Friend WithEvents RHPplus1 As Button
    Friend WithEvents RHPplus100 As Button
    Friend WithEvents RHPcenter As Button
    Friend WithEvents RHPplus10 As Button
    Friend WithEvents RHPminus1 As Button
    Friend WithEvents RHPminus10 As Button
    Friend WithEvents RHPminus100 As Button
    Friend WithEvents RATplus1 As Button
    Friend WithEvents RATplus100 As Button
    Friend WithEvents RATcenter As Button
    Friend WithEvents RATplus10 As Button
    Friend WithEvents RATminus1 As Button
    Friend WithEvents RATminus10 As Button
    Friend WithEvents RATminus100 As Button
    Friend WithEvents RSPplus1 As Button
    Friend WithEvents RSPplus100 As Button
    Friend WithEvents RSPcenter As Button
    Friend WithEvents RSPplus10 As Button
    Friend WithEvents RSPminus1 As Button
    Friend WithEvents RSPminus10 As Button
    Friend WithEvents RSPminus100 As Button
    Friend WithEvents RButtonGroup As GroupBox
    Friend WithEvents LButtonGroup As GroupBox
    Friend WithEvents LHPinputButton As Button
    Friend WithEvents LNAMEinputButton As Button
    Friend WithEvents RNAMEinputButton As Button
    Friend WithEvents LATinputButton As Button
    Friend WithEvents LSPinputButton As Button
    Friend WithEvents RSPinputButton As Button
    Friend WithEvents RATinputButton As Button
    Friend WithEvents RHPinputButton As Button
    Friend WithEvents TitleButton As Button
    Friend WithEvents LNAMEautoButton As Button
    Friend WithEvents RNAMEautoButton As Button
    Friend WithEvents LBasicPointLabel As Label
    Friend WithEvents LBPsumLabel As Label
    Friend WithEvents LBPleastLabel As Label
    Friend WithEvents RBPleastLabel As Label
    Friend WithEvents RBPsumLabel As Label
    Friend WithEvents RBasicPointLabel As Label
    Friend WithEvents LALLautoButton As Button
    Friend WithEvents RALLautoButton As Button
    Friend WithEvents LAbNButton As Button
    Friend WithEvents LAbAButton As Button
    Friend WithEvents LAbDButton As Button
    Friend WithEvents LAbBButton As Button
    Friend WithEvents LAbHButton As Button
    Friend WithEvents LAbFButton As Button
    Friend WithEvents LAbMButton As Button
    Friend WithEvents LAbGButton As Button
    Friend WithEvents LAbCButton As Button
    Friend WithEvents LAbEButton As Button
    Friend WithEvents LAbRButton As Button
    Friend WithEvents LAbWButton As Button
    Friend WithEvents LAbSButton As Button
    Friend WithEvents LAbQButton As Button
    Friend WithEvents LAbTButton As Button
    Friend WithEvents LAbPButton As Button
    Friend WithEvents LAbOButton As Button
    Friend WithEvents LAbLButton As Button
    Friend WithEvents LAbKButton As Button
    Friend WithEvents LAbJButton As Button
    Friend WithEvents LAbIButton As Button
    Friend WithEvents LAbZButton As Button
    Friend WithEvents LAbYButton As Button
    Friend WithEvents LAbXButton As Button
    Friend WithEvents LAbVButton As Button
    Friend WithEvents LAbUButton As Button
    Friend WithEvents TurnSkipButton As Button
    Friend WithEvents SubButton As Button
    Friend WithEvents TowerButton As Button
    Friend WithEvents StoryButton As Button
    Friend WithEvents RuleButton As Button
    Friend WithEvents ToravelRecordLabel As Label
    Friend WithEvents TowerRecordLabel As Label
    Friend WithEvents RAbNButton As Button
    Friend WithEvents RAbAButton As Button
    Friend WithEvents RAbBButton As Button
    Friend WithEvents RAbDButton As Button
    Friend WithEvents RAbFButton As Button
    Friend WithEvents RAbHButton As Button
    Friend WithEvents RAbMButton As Button
    Friend WithEvents RAbQButton As Button
    Friend WithEvents RAbSButton As Button
    Friend WithEvents RAbZButton As Button
    Friend WithEvents RAbWButton As Button
    Friend WithEvents RAbYButton As Button
    Friend WithEvents RAbRButton As Button
    Friend WithEvents RAbXButton As Button
    Friend WithEvents RAbEButton As Button
    Friend WithEvents RAbVButton As Button
    Friend WithEvents RAbCButton As Button
    Friend WithEvents RAbUButton As Button
    Friend WithEvents RAbGButton As Button
    Friend WithEvents RAbTButton As Button
    Friend WithEvents RAbIButton As Button
    Friend WithEvents RAbPButton As Button
    Friend WithEvents RAbJButton As Button
    Friend WithEvents RAbLButton As Button
    Friend WithEvents RAbOButton As Button
    Friend WithEvents RAbKButton As Button
    Friend WithEvents NextTurnLabel As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents BackGroundPicture As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents LPicture As PictureBox
    Friend WithEvents RPicture As PictureBox
    Friend WithEvents EnemyPicture As PictureBox
    Friend WithEvents FaceGroup As GroupBox
    Friend WithEvents FaceE1Picture As PictureBox
    Friend WithEvents Face10Picture As PictureBox
    Friend WithEvents Face9Picture As PictureBox
    Friend WithEvents Face8Picture As PictureBox
    Friend WithEvents Face7Picture As PictureBox
    Friend WithEvents Face6Picture As PictureBox
    Friend WithEvents Face5Picture As PictureBox
    Friend WithEvents Face4Picture As PictureBox
    Friend WithEvents Face3Picture As PictureBox
    Friend WithEvents Face2Picture As PictureBox
    Friend WithEvents Face1Picture As PictureBox
    Friend WithEvents SampleFacePicture As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents FaceE10Picture As PictureBox
    Friend WithEvents FaceE9Picture As PictureBox
    Friend WithEvents FaceE8Picture As PictureBox
    Friend WithEvents FaceE7Picture As PictureBox
    Friend WithEvents FaceE6Picture As PictureBox
    Friend WithEvents FaceE5Picture As PictureBox
    Friend WithEvents FaceE4Picture As PictureBox
    Friend WithEvents FaceE3Picture As PictureBox
    Friend WithEvents FaceE2Picture As PictureBox
    Friend WithEvents FaceEnterButton As Button
    Friend WithEvents FaceCancelButton As Button
    Friend WithEvents LFaceChangeButton As Button
    Friend WithEvents RFaceChangeButton As Button
    Friend WithEvents Face30Picture As PictureBox
    Friend WithEvents Face29Picture As PictureBox
    Friend WithEvents Face28Picture As PictureBox
    Friend WithEvents Face27Picture As PictureBox
    Friend WithEvents Face26Picture As PictureBox
    Friend WithEvents Face25Picture As PictureBox
    Friend WithEvents Face24Picture As PictureBox
    Friend WithEvents Face23Picture As PictureBox
    Friend WithEvents Face22Picture As PictureBox
    Friend WithEvents Face21Picture As PictureBox
    Friend WithEvents Face20Picture As PictureBox
    Friend WithEvents Face19Picture As PictureBox
    Friend WithEvents Face18Picture As PictureBox
    Friend WithEvents Face17Picture As PictureBox
    Friend WithEvents Face16Picture As PictureBox
    Friend WithEvents Face15Picture As PictureBox
    Friend WithEvents Face14Picture As PictureBox
    Friend WithEvents Face13Picture As PictureBox
    Friend WithEvents Face12Picture As PictureBox
    Friend WithEvents Face11Picture As PictureBox
    Friend WithEvents ReverseButton As Button

End Class
