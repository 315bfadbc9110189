' Holds the state for a form-backed class whose fields are only declared and given defaults here.
' The state covers a public Finished flag, text defaults for position, spell, team and map,
' version strings with a web client, and a gold budget. Each item has a cost field starting at 0
' and an ID string starting at "nil", paired by name. The constructor only calls
' InitializeComponent.
Partial Public Class SummonersRift

    ''' <summary>
    ''' Public and starts False, so readers see not-finished until something sets it.
    ''' </summary>
    Public Finished As Boolean = False

    ''' <summary>
    ''' These hold expression text such as "myHero.x" rather than numbers, and the y default reads
    ''' the z member.
    ''' </summary>
    Dim positionx As String = "myHero.x"
    Dim positiony As String = "myHero.z"
    Dim SpellStart As String = "None"
    Dim team As String = "Blue"
    Dim MapIndex As Integer = 1
    ''' <summary>
    ''' The version is kept as text, so any comparison with LatestVersion is a string comparison,
    ''' not a numeric one.
    ''' </summary>
    Dim APPversion As String = "1.02"
    Dim web As New Net.WebClient
    ''' <summary>
    ''' Starts equal to APPversion, so the two match until LatestVersion is replaced, for example
    ''' with text fetched through web.
    ''' </summary>
    Dim LatestVersion As String = APPversion

    'goldpotcostcode
    Dim delay As Decimal = 0
    Dim TotalPotCost As Integer = 0
    Dim TotalWardCost As Integer = 0
    Dim TotalItemCost As Integer = 0
    Dim GoldRemainingNumb As Integer = 0
    ''' <summary>
    ''' Starting budget of 475; every cost counter begins at 0, so nothing counts against it at
    ''' start.
    ''' </summary>
    Dim GoldTotal As Integer = 475

    'ItemCost
    Dim HPpot1Cost As Integer = 0
    Dim HPpot2Cost As Integer = 0
    Dim HPpot3Cost As Integer = 0
    Dim HPpot4Cost As Integer = 0
    Dim HPpot5Cost As Integer = 0
    Dim MPpot1Cost As Integer = 0
    Dim MPpot2Cost As Integer = 0
    Dim MPpot3Cost As Integer = 0
    Dim MPpot4Cost As Integer = 0
    Dim MPpot5Cost As Integer = 0
    Dim NWard1Cost As Integer = 0
    Dim NWard2Cost As Integer = 0
    Dim NWard3Cost As Integer = 0
    Dim PWard1Cost As Integer = 0
    Dim PWard2Cost As Integer = 0
    Dim MPelixirCost As Integer = 0
    Dim HPelixirCost As Integer = 0
    Dim WardTrinketCost As Integer = 0
    Dim ScanTrinketCost As Integer = 0
    Dim VisionTrinketCost As Integer = 0
    Dim DoransBladeCost As Integer = 0
    Dim DoransShieldCost As Integer = 0
    Dim DoransRingCost As Integer = 0
    Dim HunterMacheteCost As Integer = 0
    Dim RubyCrystalCost As Integer = 0
    Dim SapphireCrystalCost As Integer = 0
    Dim SpellsThiefCost As Integer = 0
    Dim RelicShieldCost As Integer = 0
    Dim AncientCoinCost As Integer = 0
    Dim LongSwordCost As Integer = 0
    Dim ClothArmorCost As Integer = 0
    Dim MagicResistStuffCost As Integer = 0
    Dim BootsCost As Integer = 0
    Dim BrofistCost As Integer = 0
    Dim AmptoneCost As Integer = 0
    Dim DaggerCost As Integer = 0
    Dim RejubeadCost As Integer = 0
    Dim ManaRegenStuffCost As Integer = 0
    Dim CrystalineFlaskCost As Integer = 0


    'itemIDs
    Dim HPpot1ID As String = "nil"
    Dim HPpot2ID As String = "nil"
    Dim HPpot3ID As String = "nil"
    Dim HPpot4ID As String = "nil"
    Dim HPpot5ID As String = "nil"
    Dim MPpot1ID As String = "nil"
    Dim MPpot2ID As String = "nil"
    Dim MPpot3ID As String = "nil"
    Dim MPpot4ID As String = "nil"
    Dim MPpot5ID As String = "nil"
    Dim NWard1ID As String = "nil"
    Dim NWard2ID As String = "nil"
    Dim NWard3ID As String = "nil"
    Dim PWard1ID As String = "nil"
    Dim PWard2ID As String = "nil"
    Dim MPelixirID As String = "nil"
    Dim HPelixirID As String = "nil"
    Dim WardTrinketID As String = "nil"
    Dim ScanTrinketID As String = "nil"
    Dim VisionTrinketID As String = "nil"
    Dim DoransBladeID As String = "nil"
    Dim DoransShieldID As String = "nil"
    Dim DoransRingID As String = "nil"
    Dim HunterMacheteID As String = "nil"
    Dim RubyCrystalID As String = "nil"
    Dim SapphireCrystalID As String = "nil"
    Dim SpellsThiefID As String = "nil"
    Dim RelicShieldID As String = "nil"
    Dim AncientCoinID As String = "nil"
    Dim LongSwordID As String = "nil"
    Dim ClothArmorID As String = "nil"
    Dim MagicResistStuffID As String = "nil"
    Dim BootsID As String = "nil"
    Dim BrofistID As String = "nil"
    Dim AmptoneID As String = "nil"
    Dim DaggerID As String = "nil"
    Dim RejubeadID As String = "nil"
    Dim ManaRegenStuffID As String = "nil"
    Dim CrystalineFlaskID As String = "nil"


    ''' <summary>
    ''' Both points start at (0,0), and X and Y start at 0.
    ''' </summary>
    Private newpointz As Point = New Point()
    Private NewPoint As Point = New Point()
    Private X As Integer
    Private Y As Integer

    ''' <summary>
    ''' Field initializers above run before this body, so the defaults are in place when
    ''' InitializeComponent executes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
