Imports MetroFramework

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HowlingAbyss
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MetroPanel2 As MetroFramework.Controls.MetroPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroPanel5 As MetroFramework.Controls.MetroPanel
    Friend WithEvents goldremaining As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroPanel3 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MetroPanel4 As MetroFramework.Controls.MetroPanel
    Friend WithEvents Resetbtn As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents Startinggold As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents StartingSpellBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Version As MetroFramework.Controls.MetroLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MetroPanel1 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MetroPanel7 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MetroTrackBar1 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents DelayValue As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroPanel6 As MetroFramework.Controls.MetroPanel
    Friend WithEvents TearBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Tear As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents CodexB As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Codex As System.Windows.Forms.PictureBox
    Friend WithEvents AvariceBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Avarice As System.Windows.Forms.PictureBox
    Friend WithEvents KindlegemBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Kindlegem As System.Windows.Forms.PictureBox
    Friend WithEvents RelicUpBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents RelicUp As System.Windows.Forms.PictureBox
    Friend WithEvents AncientUpBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents AncientUp As System.Windows.Forms.PictureBox
    Friend WithEvents SilverfangBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Silverfang As System.Windows.Forms.PictureBox
    Friend WithEvents HornBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Horn As System.Windows.Forms.PictureBox
    Friend WithEvents LanternBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Lantern As System.Windows.Forms.PictureBox
    Friend WithEvents LifestealBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Lifesteal As System.Windows.Forms.PictureBox
    Friend WithEvents BrutalizerBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Brutalizer As System.Windows.Forms.PictureBox
    Friend WithEvents RevolverBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Revolver As System.Windows.Forms.PictureBox
    Friend WithEvents SeekBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Seek As System.Windows.Forms.PictureBox
    Friend WithEvents PhageBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Phage As System.Windows.Forms.PictureBox
    Friend WithEvents SheenBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Sheen As System.Windows.Forms.PictureBox
    Friend WithEvents ZealBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Zeal As System.Windows.Forms.PictureBox
    Friend WithEvents SwiftnessBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Swiftness As System.Windows.Forms.PictureBox
    Friend WithEvents JungleBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Jungle As System.Windows.Forms.PictureBox
    Friend WithEvents BerserkerBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Berserker As System.Windows.Forms.PictureBox
    Friend WithEvents IdolBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Idol As System.Windows.Forms.PictureBox
    Friend WithEvents ArmorBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Armor As System.Windows.Forms.PictureBox
    Friend WithEvents ChaliceBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Chalice As System.Windows.Forms.PictureBox
    Friend WithEvents StingerBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Stinger As System.Windows.Forms.PictureBox
    Friend WithEvents HexdrinkerBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Hexdrinker As System.Windows.Forms.PictureBox
    Friend WithEvents MPpot5Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot5 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpot4Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot4 As System.Windows.Forms.PictureBox
    Friend WithEvents OracleBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Oracle As System.Windows.Forms.PictureBox
    Friend WithEvents MPelixirBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPelixir As System.Windows.Forms.PictureBox
    Friend WithEvents HPelixirBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPelixir As System.Windows.Forms.PictureBox
    Friend WithEvents AmpBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Amp As System.Windows.Forms.PictureBox
    Friend WithEvents SwordBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Sword As System.Windows.Forms.PictureBox
    Friend WithEvents RingBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Ring As System.Windows.Forms.PictureBox
    Friend WithEvents BladeBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Blade As System.Windows.Forms.PictureBox
    Friend WithEvents BootsBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Boots As System.Windows.Forms.PictureBox
    Friend WithEvents ShieldBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Shield As System.Windows.Forms.PictureBox
    Friend WithEvents IonianBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Ionian As System.Windows.Forms.PictureBox
    Friend WithEvents MobilityBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Mobility As System.Windows.Forms.PictureBox
    Friend WithEvents MercuryBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Mercury As System.Windows.Forms.PictureBox
    Friend WithEvents NinjaBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Ninja As System.Windows.Forms.PictureBox
    Friend WithEvents SorcererBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Sorcerer As System.Windows.Forms.PictureBox
    Friend WithEvents HPpot1Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot1 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpot2Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot2 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpot3Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot3 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpot4Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot4 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpot1Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot1 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpot5Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot5 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpot3Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot3 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpot2Box As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot2 As System.Windows.Forms.PictureBox
    Friend WithEvents PurpleBush As System.Windows.Forms.RadioButton
    Friend WithEvents BlueBush As System.Windows.Forms.RadioButton
    Friend WithEvents PurpleTower As System.Windows.Forms.RadioButton
    Friend WithEvents BlueTower As System.Windows.Forms.RadioButton
    Friend WithEvents PurpleFountain As System.Windows.Forms.RadioButton
    Friend WithEvents BlueFountain As System.Windows.Forms.RadioButton

#Region "Programme Variables"

    'Variables for x/z estimation
    Dim positionx As String = "myHero.x"
    Dim positiony As String = "myHero.z"
    Dim SpellStart As String = "None"
    Dim team As String = "100"
    Dim MapIndex As Integer = 12
    Dim delay As Decimal = 0

    Dim TotalPotCost As Integer = 0
    Dim TotalItemCost = 0
    Dim GoldRemainingNumb = 0
    Dim TotalCost = 0
    Dim GoldTotal = 1375

    'Variables for cost
    Dim TearCost As Integer = 0
    Dim CodexCost = 0
    Dim AvariceCost = 0
    Dim KindlegemCost = 0
    Dim SilverfangCost = 0
    Dim AncientCost = 0
    Dim RelicCost = 0
    Dim HornCost = 0
    Dim ZealCost As Integer = 0
    Dim SheenCost = 0
    Dim PhageCost = 0
    Dim SeekCost = 0
    Dim RevolverCost = 0
    Dim LifestealCost = 0
    Dim BrutalizerCost = 0
    Dim LanternCost = 0
    Dim HexdrinkerCost As Integer = 0
    Dim StingerCost = 0
    Dim ChaliceCost = 0
    Dim ArmorCost = 0
    Dim IdolCost = 0
    Dim JungleCost = 0
    Dim BerserkerCost = 0
    Dim SwiftnessCost = 0
    Dim SorcererCost As Integer = 0
    Dim NinjaCost = 0
    Dim MercuryCost = 0
    Dim MobilityCost = 0
    Dim IonianCost = 0
    Dim BootsCost = 0
    Dim ShieldCost = 0
    Dim BladeCost = 0
    Dim RingCost As Integer = 0
    Dim SwordCost = 0
    Dim AmpCost = 0
    Dim HPelixirCost = 0
    Dim MPelixirCost = 0
    Dim OracleCost = 0
    Dim HPpot1Cost As Integer = 0
    Dim HPpot2Cost = 0
    Dim HPpot3Cost = 0
    Dim HPpot4Cost = 0
    Dim HPpot5Cost = 0
    Dim MPpot1Cost As Integer = 0
    Dim MPpot2Cost = 0
    Dim MPpot3Cost = 0
    Dim MPpot4Cost = 0
    Dim MPpot5Cost = 0

    'Variables for ID (Purchase)
    Dim TearID As String = "nil"
    Dim CodexID = "nil"
    Dim AvariceID = "nil"
    Dim KindlegemID = "nil"
    Dim SilverfangID = "nil"
    Dim AncientID = "nil"
    Dim RelicID = "nil"
    Dim HornID = "nil"
    Dim ZealID As String = "nil"
    Dim SheenID = "nil"
    Dim PhageID = "nil"
    Dim SeekID = "nil"
    Dim RevolverID = "nil"
    Dim LifestealID = "nil"
    Dim BrutalizerID = "nil"
    Dim LanternID = "nil"
    Dim HexdrinkerID As String = "nil"
    Dim StingerID = "nil"
    Dim ChaliceID = "nil"
    Dim ArmorID = "nil"
    Dim IdolID = "nil"
    Dim JungleID = "nil"
    Dim BerserkerID = "nil"
    Dim SwiftnessID = "nil"
    Dim SorcererID As String = "nil"
    Dim NinjaID = "nil"
    Dim MercuryID = "nil"
    Dim MobilityID = "nil"
    Dim IonianID = "nil"
    Dim BootsID = "nil"
    Dim ShieldID = "nil"
    Dim BladeID = "nil"
    Dim RingID As String = "nil"
    Dim SwordID = "nil"
    Dim AmpID = "nil"
    Dim HPelixirID = "nil"
    Dim MPelixirID = "nil"
    Dim OracleID = "nil"
    Dim HPpot1ID As String = "nil"
    Dim HPpot2ID = "nil"
    Dim HPpot3ID = "nil"
    Dim HPpot4ID = "nil"
    Dim HPpot5ID = "nil"
    Dim MPpot1ID As String = "nil"
    Dim MPpot2ID = "nil"
    Dim MPpot3ID = "nil"
    Dim MPpot4ID = "nil"
    Dim MPpot5ID = "nil"

#End Region

#Region "Mouse"

    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer

#End Region
End Class
