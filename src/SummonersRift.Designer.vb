<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SummonersRift
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroPanel1 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MetroPanel7 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MetroTrackBar1 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents DelayValue As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroPanel6 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MPelixir As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPelixir As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents PWard2 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents PWard1 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents NWard3 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents NWard2 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents NWard1 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot5 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot4 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot3 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot2 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MPpot1 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot5 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot4 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot3 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot2 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HPpot1 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents CrystalineFlask As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents ManaRegenStuff As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Rejubead As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Dagger As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Amptone As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Brofist As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Boots As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MagicResistStuff As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Clotharmor As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Longsword As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents AncientCoin As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents SpellsThief As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents RelicShield As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents SapphireCrystal As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents RubyCrystal As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents HunterMachete As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents DoransRing As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents DoransShield As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents DoransBlade As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents VisionTrinket As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents ScanTrinket As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents RedElixiri As System.Windows.Forms.PictureBox
    Friend WithEvents BlueElixir As System.Windows.Forms.PictureBox
    Friend WithEvents PWardi2 As System.Windows.Forms.PictureBox
    Friend WithEvents WardTrinket As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents PWardi1 As System.Windows.Forms.PictureBox
    Friend WithEvents Wardi2 As System.Windows.Forms.PictureBox
    Friend WithEvents Wardi3 As System.Windows.Forms.PictureBox
    Friend WithEvents Wardi1 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpoti5 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpoti2 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpoti3 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpoti4 As System.Windows.Forms.PictureBox
    Friend WithEvents MPpoti1 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpoti4 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpoti3 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpoti2 As System.Windows.Forms.PictureBox
    Friend WithEvents HPpoti1 As System.Windows.Forms.PictureBox
    Friend WithEvents Crysflask As System.Windows.Forms.PictureBox
    Friend WithEvents rejubBead As System.Windows.Forms.PictureBox
    Friend WithEvents manaregenthing As System.Windows.Forms.PictureBox
    Friend WithEvents botas As System.Windows.Forms.PictureBox
    Friend WithEvents Ampton As System.Windows.Forms.PictureBox
    Friend WithEvents adaga As System.Windows.Forms.PictureBox
    Friend WithEvents brofis As System.Windows.Forms.PictureBox
    Friend WithEvents MagicR As System.Windows.Forms.PictureBox
    Friend WithEvents SpellThief As System.Windows.Forms.PictureBox
    Friend WithEvents LongS As System.Windows.Forms.PictureBox
    Friend WithEvents Relic As System.Windows.Forms.PictureBox
    Friend WithEvents ClothA As System.Windows.Forms.PictureBox
    Friend WithEvents ancient As System.Windows.Forms.PictureBox
    Friend WithEvents SaphC As System.Windows.Forms.PictureBox
    Friend WithEvents RubyC As System.Windows.Forms.PictureBox
    Friend WithEvents hunter As System.Windows.Forms.PictureBox
    Friend WithEvents doranring As System.Windows.Forms.PictureBox
    Friend WithEvents doranshield As System.Windows.Forms.PictureBox
    Friend WithEvents doranblade As System.Windows.Forms.PictureBox
    Friend WithEvents RedTrinket As System.Windows.Forms.PictureBox
    Friend WithEvents ScryingOrb As System.Windows.Forms.PictureBox
    Friend WithEvents Trinketward As System.Windows.Forms.PictureBox
    Friend WithEvents HPpoti5 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroPanel5 As MetroFramework.Controls.MetroPanel
    Friend WithEvents goldremaining As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroPanel2 As MetroFramework.Controls.MetroPanel
    Friend WithEvents redblue As System.Windows.Forms.RadioButton
    Friend WithEvents redblueprotect As System.Windows.Forms.RadioButton
    Friend WithEvents redbananabush As System.Windows.Forms.RadioButton
    Friend WithEvents redredbush As System.Windows.Forms.RadioButton
    Friend WithEvents redred As System.Windows.Forms.RadioButton
    Friend WithEvents redfountain As System.Windows.Forms.RadioButton
    Friend WithEvents redbot As System.Windows.Forms.RadioButton
    Friend WithEvents redtop As System.Windows.Forms.RadioButton
    Friend WithEvents redtribush As System.Windows.Forms.RadioButton
    Friend WithEvents redmid As System.Windows.Forms.RadioButton
    Friend WithEvents riverbaronbush As System.Windows.Forms.RadioButton
    Friend WithEvents riverbotbush As System.Windows.Forms.RadioButton
    Friend WithEvents riverdrakebush As System.Windows.Forms.RadioButton
    Friend WithEvents rivertop As System.Windows.Forms.RadioButton
    Friend WithEvents bluebot As System.Windows.Forms.RadioButton
    Friend WithEvents bluetribush As System.Windows.Forms.RadioButton
    Friend WithEvents blueredbush As System.Windows.Forms.RadioButton
    Friend WithEvents bluered As System.Windows.Forms.RadioButton
    Friend WithEvents bluemid As System.Windows.Forms.RadioButton
    Friend WithEvents bluetop As System.Windows.Forms.RadioButton
    Friend WithEvents bluebananabush As System.Windows.Forms.RadioButton
    Friend WithEvents blueblue As System.Windows.Forms.RadioButton
    Friend WithEvents blueblueprotection As System.Windows.Forms.RadioButton
    Friend WithEvents bluefountain As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
End Class
