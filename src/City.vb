Imports System.ComponentModel

''' <summary>
''' Holds one saved city in memory. FromBytes and ToBytes convert it to and from the fixed
''' 16368-byte record. The Browsable, Category and DisplayName attributes decide what a PropertyGrid
''' shows.
''' </summary>
Public Class City

#Region "City Properties"

    ''' <summary>
    ''' Backing field for Name. The Name setter upper-cases and checks the text, but the
    ''' constructors and FromBytes assign this field directly, so neither the character check nor
    ''' the length limit applies on those paths.
    ''' </summary>
    Private _Name As String
    ''' <summary>
    ''' Mode has no setter, so only the constructors and FromBytes fill this field. ToBytes writes
    ''' it as the word at offset 92, and it also decides whether the scenario marker and scenario ID
    ''' are written.
    ''' </summary>
    Private _Mode As Components.CityMode
    Private _ScenarioID As Components.ScenarioType
    ''' <summary>
    ''' Kept as a number and written as 4 bytes at offset 112. The public MapNumber property only
    ''' exposes it as formatted text.
    ''' </summary>
    Private _MapNumber As UInteger
    Private _Difficulty As Components.DifficultyLevel
    ''' <summary>
    ''' Saved as the word at offset 32. The public constructor and the private one both start at
    ''' 1900.
    ''' </summary>
    Private _CurrentYear As UShort
    Private _CurrentMonth As Components.Month
    ''' <summary>
    ''' Saved as the word at offset 68, which sits between TrainStationsEarned and the windmill byte
    ''' in the record.
    ''' </summary>
    Private _TickCounter As UShort
    ''' <summary>
    ''' Saved as 4 bytes at offset 24. ToBytes, Clone and FromBytes all read or write this field
    ''' directly rather than through the clamping Funds setter.
    ''' </summary>
    Private _Funds As UInteger
    Private _TaxRate As UShort
    Private _CameraTopLeft_X As Short
    Private _CameraTopLeft_Y As Short
    Private _GameSpeed As Components.GameSpeedLevel
    Private _Flag_AutoBulldoze As Boolean
    Private _Flag_AutoBudget As Boolean
    Private _Flag_AutoGoto As Boolean
    Private _Flag_BGM As Boolean
    Private _CurrentCityClass As Components.CityClassType
    Private _HighestCityClass As Components.CityClassType
    Private _CityScore As UShort
    Private _AssessedValMult As UShort
    ''' <summary>
    ''' Cache for Population. FromBytes fills it from the record, but the first read of Population
    ''' replaces it with a count taken from Tiles.
    ''' </summary>
    Private _Population As UInteger
    Private _LoanYearsRemaining As UShort
    Private _PresentSlot1 As Components.PresentType
    Private _PresentSlot2 As Components.PresentType
    Private _PresentSlot3 As Components.PresentType
    Private _PresentSlot4 As Components.PresentType
    ''' <summary>
    ''' Signed, so negative meter values survive a save and reload. The constructors start these
    ''' three at 2000, 1500 and 1500, and nothing outside FromBytes changes them.
    ''' </summary>
    Private _RCIMeter_RValue As Short
    Private _RCIMeter_CValue As Short
    Private _RCIMeter_IValue As Short
    ''' <summary>
    ''' Saved as a signed word at offset 94, so the Leaving state round-trips.
    ''' </summary>
    Private _BowserStatus As Components.BowserStatusType
    ''' <summary>
    ''' Saved as 4 bytes at offset 98. FromBytes loads it without the 32767 limit that the setter
    ''' applies.
    ''' </summary>
    Private _EventCountdown As UInteger
    ''' <summary>
    ''' Packed form of _Tiles: a list of 2-byte entries that ends with the FinalTileInfo terminator.
    ''' ToBytes rebuilds it from _Tiles before writing, so whatever it held before that point is not
    ''' what gets saved.
    ''' </summary>
    Private _TileData As List(Of TileInfo)
    ''' <summary>
    ''' Entries that fill the record after the tile list. Both FromBytes and ToBytes recompute this
    ''' list from the tiles and the camera position.
    ''' </summary>
    Private _PostMapData As List(Of TileInfo)
    Private _AverageCrime As UShort
    Private _AveragePollution As UShort
    ''' <summary>
    ''' The six NextXxxHistEntry words are saved at offsets 0, 2, 4, 12, 14 and 16, interleaved with
    ''' the three RCI meter words at 6 to 11.
    ''' </summary>
    Private _NextResPopHistEntry As UShort
    Private _NextComPopHistEntry As UShort
    Private _NextIndPopHistEntry As UShort
    Private _NextCrimeHistEntry As UShort
    Private _NextPollutionHistEntry As UShort
    Private _NextLandValueHistEntry As UShort
    ''' <summary>
    ''' Always ten events, written 6 bytes each at offsets 116 to 175.
    ''' </summary>
    Private _Last10HistoryEvents(0 To 9) As HistoryEvent
    ''' <summary>
    ''' Each history array holds 120 words (240 bytes). The twelve arrays are saved back to back
    ''' from offset 176 in the order they are declared here.
    ''' </summary>
    Private _ResPopHist10Yr(0 To 119) As UShort
    Private _ComPopHist10Yr(0 To 119) As UShort
    Private _IndPopHist10Yr(0 To 119) As UShort
    Private _PollutionHist10Yr(0 To 119) As UShort
    Private _LandValueHist10Yr(0 To 119) As UShort
    Private _CrimeHist10Yr(0 To 119) As UShort
    Private _ResPopHist120Yr(0 To 119) As UShort
    Private _ComPopHist120Yr(0 To 119) As UShort
    Private _IndPopHist120Yr(0 To 119) As UShort
    Private _PollutionHist120Yr(0 To 119) As UShort
    Private _LandValueHist120Yr(0 To 119) As UShort
    Private _CrimeHist120Yr(0 To 119) As UShort
    ''' <summary>
    ''' Present counts saved as words at offsets 48 to 66. BanksEarned is the exception: it is
    ''' reduced to a bank state word in ToBytes.
    ''' </summary>
    Private _MayorsHousesEarned As UShort
    Private _BanksEarned As UShort
    Private _AParkCasinosEarned As UShort
    Private _ZoosEarned As UShort
    Private _LandfillsEarned As UShort
    Private _PoliceHQsEarned As UShort
    Private _FireHQsEarned As UShort
    Private _LibrariesEarned As UShort
    Private _LargeParksEarned As UShort
    Private _TrainStationsEarned As UShort
    ''' <summary>
    ''' Windmills and Mario statues are single bytes at offsets 70 and 71, the only counts in the
    ''' record that are not words.
    ''' </summary>
    Private _WindmillsEarned As Byte
    Private _MarioStatuesEarned As Byte
    Private _ExposEarned As Byte
    ''' <summary>
    ''' Saved as the word at offset 74, as 1 or 0.
    ''' </summary>
    Private _ViewMenuEarned As Boolean
    Private _FountainsEarned As Byte
    ''' <summary>
    ''' Map of 120 × 100 tiles. TileData is its packed list form, and ToBytes rebuilds TileData from
    ''' this array.
    ''' </summary>
    Private _Tiles(0 To 119, 0 To 99) As Components.TileType

    ''' <summary>
    ''' Reading returns the stored upper-case text. Assigning validates and upper-cases, so "ab-1"
    ''' is stored as "AB-1". An empty string passes both checks and is stored as it is.
    ''' </summary>
    <Browsable(True)> _
    <Category("General")> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Value As String)
            ' Only lengths over 8 are rejected here. A Nothing value throws NullReferenceException
            ' on .Length.
            If Value.Length > 8 Then Throw New ArgumentOutOfRangeException("Name", "Length must be from 1 to 8.")
            ' The stored name is upper-cased, so "ab" is kept as "AB". The allowed set below is
            ' exactly what ToBytes can encode.
            Dim checkname As String = Value.ToUpper()
            ' Each character of the upper-cased text is tested in turn. The first one outside the
            ' allowed set throws, and _Name keeps its old value because the assignment comes only
            ' after the loop. For example, "A_B" fails on "_" (code 95).
            For i As Integer = 0 To checkname.Length - 1
                Dim c As Integer = Asc(checkname(i))
                If c >= 48 AndAlso c <= 57 Then Continue For
                ' Lower-case input has already been upper-cased, so only codes 65 to 90 need to
                ' pass here.
                If c >= 65 AndAlso c <= 90 Then Continue For
                ' Space, period, comma and hyphen (ASCII 32, 46, 44, 45).
                If c = 32 OrElse c = 46 OrElse c = 44 OrElse c = 45 Then Continue For
                Throw New ArgumentOutOfRangeException("Name", "Value must contain upper-case letters, numerals, space, period, comma, or hyphen only.")
            Next i
            ' Reached only when every character passed, so _Name never holds a partly checked
            ' value.
            _Name = checkname
        End Set
    End Property

    ''' <summary>
    ''' No setter exists. Mode changes only through the constructors or FromBytes.
    ''' </summary>
    <Browsable(True)> _
    <Category("General")> _
    Public ReadOnly Property Mode() As Components.CityMode
        Get
            Return _Mode
        End Get
    End Property

    ''' <summary>
    ''' Hidden from the grid. FromBytes sets it to Freeland whenever the scenario marker word at
    ''' offset 84 is zero, whatever offset 96 holds.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property ScenarioID() As Components.ScenarioType
        Get
            Return _ScenarioID
        End Get
    End Property

    ''' <summary>
    ''' Returns text, so the = operator compares map numbers as formatted strings. Map 0 shows as
    ''' "000".
    ''' </summary>
    <Browsable(True)> _
    <DisplayName("Map Number")> _
    <Category("General")> _
    Public ReadOnly Property MapNumber() As String
        Get
            ' At least three digits with leading zeros: 7 gives "007", and 1234 gives "1234".
            Return Format(_MapNumber, "D3")
        End Get
    End Property

    ''' <summary>
    ''' Accepts Easy, Medium and Hard, and rejects any value above 2. Changing the difficulty later
    ''' does not touch Funds; only the public constructor ties starting funds to difficulty. Saved
    ''' as the word at offset 22.
    ''' </summary>
    <Browsable(True)> _
    <Category("General")> _
    Public Property Difficulty() As Components.DifficultyLevel
        Get
            Return _Difficulty
        End Get
        Set(ByVal Value As Components.DifficultyLevel)
            If Value > 2 Then Throw New ArgumentOutOfRangeException("Difficulty", "Value must be Easy (0), Medium (1), or Hard (2).")
            _Difficulty = Value
        End Set
    End Property

    ''' <summary>
    ''' The range check throws for 0 or for any value above 9999. An accepted value therefore passes
    ''' through the clamp unchanged, so 2050 is stored as 2050.
    ''' </summary>
    <Category("General")> _
    <DisplayName("Year")> _
    <Browsable(True)> _
    Public Property CurrentYear() As UShort
        Get
            Return _CurrentYear
        End Get
        Set(ByVal Value As UShort)
            If Value < 1 Or Value > 9999 Then Throw New ArgumentOutOfRangeException("Year", "Value must be from 1 to 9999.")
            _CurrentYear = Math.Max(1, Math.Min(CInt(Value), 9999))
        End Set
    End Property

    ''' <summary>
    ''' The comparisons use the enum's numeric order, so any value from January through December is
    ''' accepted. Saved as the word at offset 34.
    ''' </summary>
    <DisplayName("Month")> _
    <Category("General")> _
    <Browsable(True)> _
    Public Property CurrentMonth() As Components.Month
        Get
            Return _CurrentMonth
        End Get
        Set(ByVal Value As Components.Month)
            If Value < Components.Month.January Or Value > Components.Month.December Then Throw New ArgumentOutOfRangeException("Year", "Value must be from January (1) to December (12).")
            _CurrentMonth = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden and unchecked. Any UShort is stored, and ToBytes writes it at offset 68.
    ''' </summary>
    <Browsable(False)> _
    Public Property TickCounter() As UShort
        Get
            Return _TickCounter
        End Get
        Set(ByVal Value As UShort)
            _TickCounter = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter clamps instead of throwing. CLng makes Math.Min compare in Long, and the result
    ''' narrows back to UInteger. Math.Max with 0 never changes an unsigned value.
    ''' </summary>
    <Browsable(True)> _
    <Category("General")> _
    Public Property Funds() As UInteger
        Get
            Return _Funds
        End Get
        Set(ByVal Value As UInteger)
            ' Out-of-range funds are clamped rather than rejected: 1,500,000 becomes 999,999.
            _Funds = Math.Max(0, Math.Min(CLng(Value), 999999))
        End Set
    End Property

    ''' <summary>
    ''' FromBytes assigns the word at offset 36 to the field directly, so a record holding 30 loads
    ''' as 30 even though this setter would clamp it to 20.
    ''' </summary>
    <DisplayName("Tax Rate")> _
    <Category("General")> _
    <Browsable(True)> _
    Public Property TaxRate() As UShort
        Get
            Return _TaxRate
        End Get
        Set(ByVal Value As UShort)
            ' Clamped to 0 to 20, so 25 becomes 20.
            _TaxRate = Math.Max(0, Math.Min(CInt(Value), 20))
        End Set
    End Property

    ''' <summary>
    ''' Range is -7 to 95. The X and Y camera values are passed to GetPostMapData in both FromBytes
    ''' and ToBytes, so moving the camera changes the post-map entries that get saved. Saved as a
    ''' signed word at offset 86.
    ''' </summary>
    <Browsable(True)> _
    <Category("Settings")> _
    <DisplayName("Camera X Postion")> _
    Public Property CameraTopLeft_X() As Short
        Get
            Return _CameraTopLeft_X
        End Get
        Set(ByVal Value As Short)
            ' The constructors' default camera position (-7, -6) is the lowest allowed corner.
            If Value < -7 Or Value > 95 Then Throw New ArgumentOutOfRangeException("Camera X Position", "Value must be from -7 to 95.")
            _CameraTopLeft_X = Value
        End Set
    End Property

    ''' <summary>
    ''' Range is -6 to 78. Saved as a signed word at offset 88, which FromBytes reads with
    ''' BitConverter so negative positions come back intact.
    ''' </summary>
    <Browsable(True)> _
    <DisplayName("Camera Y Position")> _
    <Category("Settings")> _
    Public Property CameraTopLeft_Y() As Short
        Get
            Return _CameraTopLeft_Y
        End Get
        Set(ByVal Value As Short)
            If Value < -6 Or Value > 78 Then Throw New ArgumentOutOfRangeException("Camera Y Position", "Value must be from -6 to 78.")
            _CameraTopLeft_Y = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts values 0 to 3. Both constructors start at Slow. Saved as the word at offset 28.
    ''' </summary>
    <Browsable(True)> _
    <DisplayName("Game Speed")> _
    <Category("Settings")> _
    Public Property GameSpeed() As Components.GameSpeedLevel
        Get
            Return _GameSpeed
        End Get
        Set(ByVal Value As Components.GameSpeedLevel)
            If Value > 3 Then Throw New ArgumentOutOfRangeException("Game Speed", "Value must be from Pause (0) to Fast (3).")
            _GameSpeed = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as bit value 1 of the flags word at offset 30.
    ''' </summary>
    <Browsable(True)> _
    <DisplayName("Auto-Bulldoze")> _
    <Category("Settings")> _
    Public Property Flag_AutoBulldoze() As Boolean
        Get
            Return _Flag_AutoBulldoze
        End Get
        Set(ByVal Value As Boolean)
            _Flag_AutoBulldoze = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as bit value 2 of the flags word at offset 30. Both constructors start with it off.
    ''' </summary>
    <DisplayName("Auto-Budget")> _
    <Category("Settings")> _
    <Browsable(True)> _
    Public Property Flag_AutoBudget() As Boolean
        Get
            Return _Flag_AutoBudget
        End Get
        Set(ByVal Value As Boolean)
            _Flag_AutoBudget = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as bit value 4 of the flags word at offset 30.
    ''' </summary>
    <DisplayName("Auto-Goto")> _
    <Browsable(True)> _
    <Category("Settings")> _
    Public Property Flag_AutoGoto() As Boolean
        Get
            Return _Flag_AutoGoto
        End Get
        Set(ByVal Value As Boolean)
            _Flag_AutoGoto = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as bit value 8 of the flags word at offset 30.
    ''' </summary>
    <DisplayName("BGM On")> _
    <Browsable(True)> _
    <Category("Settings")> _
    Public Property Flag_BGM() As Boolean
        Get
            Return _Flag_BGM
        End Get
        Set(ByVal Value As Boolean)
            _Flag_BGM = Value
        End Set
    End Property

    ''' <summary>
    ''' Each read recounts the population from Tiles first, so reading this property costs a full
    ''' map count. For example, a population of 50,000 falls past the City bound and returns
    ''' Capital.
    ''' </summary>
    <DisplayName("City Class")> _
    <Browsable(True)> _
    <Category("Administrative")> _
    Public ReadOnly Property CurrentCityClass() As Components.CityClassType
        Get
            ' Derived from Population on every read; the _CurrentCityClass field is not consulted.
            ' Each upper bound is exclusive: 9,999 is a Town and 10,000 a City.
            Select Case Population
                Case Is < 2000
                    Return Components.CityClassType.Village
                Case Is < 10000
                    Return Components.CityClassType.Town
                Case Is < 50000
                    Return Components.CityClassType.City
                Case Is < 100000
                    Return Components.CityClassType.Capital
                Case Is < 500000
                    Return Components.CityClassType.Metropolis
                Case Else
                    Return Components.CityClassType.Megalopolis
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Stored independently of the map, so it can be lower than the class derived from Population.
    ''' Only values 0 to 5 are accepted. Saved as the word at offset 90.
    ''' </summary>
    <Browsable(False)> _
    Public Property HighestCityClass() As Components.CityClassType
        Get
            Return _HighestCityClass
        End Get
        Set(ByVal Value As Components.CityClassType)
            If Value > 5 Then Throw New ArgumentOutOfRangeException("HighestCityClass", "Value must be from Village (0) to Megalopolis (5).")
            _HighestCityClass = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden and unchecked. Saved as the word at offset 40.
    ''' </summary>
    <Browsable(False)> _
    Public Property CityScore() As UShort
        Get
            Return _CityScore
        End Get
        Set(ByVal Value As UShort)
            _CityScore = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden and unchecked. Saved as the word at offset 42.
    ''' </summary>
    <Browsable(False)> _
    Public Property AssessedValMult() As UShort
        Get
            Return _AssessedValMult
        End Get
        Set(ByVal Value As UShort)
            _AssessedValMult = Value
        End Set
    End Property

    <Browsable(True)> _
    <Category("Administrative")> _
    Public ReadOnly Property Population() As UInteger
        Get
            ' Recounts from Tiles on every read and caches the result in _Population. ToBytes,
            ' Clone and = all read this property.
            _Population = Components.GetPopulation(Tiles)
            Return _Population
        End Get
    End Property

    ''' <summary>
    ''' Derived only from LoanYearsRemaining. ToBytes combines this loan state with BanksEarned into
    ''' the bank word at offset 50.
    ''' </summary>
    <DisplayName("Bank Loan Out")> _
    <Browsable(True)> _
    <Category("Administrative")> _
    Public ReadOnly Property BankLoan() As Boolean
        Get
            Return _LoanYearsRemaining > 0
        End Get
    End Property

    ''' <summary>
    ''' Saved as the word at offset 78, and FromBytes reads it back from the same offset.
    ''' </summary>
    <DisplayName("Loan Years Remaining")> _
    <Browsable(True)> _
    <Category("Administrative")> _
    Public Property LoanYearsRemaining() As UShort
        Get
            Return _LoanYearsRemaining
        End Get
        Set(ByVal Value As UShort)
            ' Clamped to 0 to 20 like the tax rate. BankLoan turns False once this reaches 0.
            _LoanYearsRemaining = Math.Max(0, Math.Min(CInt(Value), 20))
        End Set
    End Property

    ''' <summary>
    ''' Accepts values 0 to 15. The four present slots are single bytes at offsets 80 to 83.
    ''' </summary>
    <DisplayName("Present in Slot 1")> _
    <Browsable(True)> _
    <Category("Present Slots")> _
    Public Property PresentSlot1() As Components.PresentType
        Get
            Return _PresentSlot1
        End Get
        Set(ByVal Value As Components.PresentType)
            If Value > 15 Then Throw New ArgumentOutOfRangeException("Present in Slot 1", "Value must be from None (0) to Train Station (15).")
            _PresentSlot1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Same range as slot 1. Saved as the byte at offset 81.
    ''' </summary>
    <DisplayName("Present in Slot 2")> _
    <Browsable(True)> _
    <Category("Present Slots")> _
    Public Property PresentSlot2() As Components.PresentType
        Get
            Return _PresentSlot2
        End Get
        Set(ByVal Value As Components.PresentType)
            If Value > 15 Then Throw New ArgumentOutOfRangeException("Present in Slot 2", "Value must be from None (0) to Train Station (15).")
            _PresentSlot2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Same range as slot 1. Saved as the byte at offset 82.
    ''' </summary>
    <DisplayName("Present in Slot 3")> _
    <Browsable(True)> _
    <Category("Present Slots")> _
    Public Property PresentSlot3() As Components.PresentType
        Get
            Return _PresentSlot3
        End Get
        Set(ByVal Value As Components.PresentType)
            If Value > 15 Then Throw New ArgumentOutOfRangeException("Present in Slot 3", "Value must be from None (0) to Train Station (15).")
            _PresentSlot3 = Value
        End Set
    End Property

    ''' <summary>
    ''' Same range as slot 1. Saved as the byte at offset 83.
    ''' </summary>
    <DisplayName("Present in Slot 4")> _
    <Browsable(True)> _
    <Category("Present Slots")> _
    Public Property PresentSlot4() As Components.PresentType
        Get
            Return _PresentSlot4
        End Get
        Set(ByVal Value As Components.PresentType)
            If Value > 15 Then Throw New ArgumentOutOfRangeException("Present in Slot 4", "Value must be from None (0) to Train Station (15).")
            _PresentSlot4 = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only. The value comes from the constructors (2000) or from the signed word at offset 6
    ''' in FromBytes.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property RCIMeter_RValue() As Short
        Get
            Return _RCIMeter_RValue
        End Get
    End Property

    ''' <summary>
    ''' Read-only. The value comes from the constructors (1500) or from the signed word at offset 8.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property RCIMeter_CValue() As Short
        Get
            Return _RCIMeter_CValue
        End Get
    End Property

    ''' <summary>
    ''' Read-only. The value comes from the constructors (1500) or from the signed word at offset
    ''' 10.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property RCIMeter_IValue() As Short
        Get
            Return _RCIMeter_IValue
        End Get
    End Property

    ''' <summary>
    ''' Saved through GetBytesFromShort as a signed word at offset 94. FromBytes loads it without
    ''' this three-state check.
    ''' </summary>
    <Browsable(False)> _
    Public Property BowserStatus() As Components.BowserStatusType
        Get
            Return _BowserStatus
        End Get
        Set(ByVal Value As Components.BowserStatusType)
            ' Only the three named states are accepted, whatever other values the type can hold.
            If Value <> Components.BowserStatusType.Inactive And Value <> Components.BowserStatusType.Leaving And Value <> Components.BowserStatusType.Rampaging Then Throw New ArgumentOutOfRangeException("BowserStatus", "Value must be Inactive (0), Rampaging (4), or Leaving (-4).")
            _BowserStatus = Value
        End Set
    End Property

    ''' <summary>
    ''' Saved as 4 bytes at offset 98.
    ''' </summary>
    <Browsable(False)> _
    Public Property EventCountdown() As UInteger
        Get
            Return _EventCountdown
        End Get
        Set(ByVal Value As UInteger)
            ' Capped at 32767 although the field is a UInteger saved in 4 bytes.
            If Value > 32767 Then Throw New ArgumentOutOfRangeException("EventCountdown", "Value must be from 0 to 32767.")
            _EventCountdown = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any list, including Nothing. ToBytes overwrites TileData by repacking
    ''' Tiles, so a list assigned here changes what = compares but not what is saved.
    ''' </summary>
    <Browsable(False)> _
    Public Property TileData() As List(Of TileInfo)
        Get
            Return _TileData
        End Get
        Set(ByVal Value As List(Of TileInfo))
            _TileData = Value
        End Set
    End Property

    ''' <summary>
    ''' FromBytes and ToBytes both replace this list with one rebuilt from Tiles and the camera
    ''' position, so assigned contents do not survive either call.
    ''' </summary>
    <Browsable(False)> _
    Public Property PostMapData() As List(Of TileInfo)
        Get
            Return _PostMapData
        End Get
        Set(ByVal Value As List(Of TileInfo))
            _PostMapData = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden and unchecked. Saved as the word at offset 18.
    ''' </summary>
    <Browsable(False)> _
    Public Property AverageCrime() As UShort
        Get
            Return _AverageCrime
        End Get
        Set(ByVal Value As UShort)
            _AverageCrime = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden and unchecked. Saved as the word at offset 20.
    ''' </summary>
    <Browsable(False)> _
    Public Property AveragePollution() As UShort
        Get
            Return _AveragePollution
        End Get
        Set(ByVal Value As UShort)
            _AveragePollution = Value
        End Set
    End Property

    ''' <summary>
    ''' Unchecked index. Saved as the word at offset 0.
    ''' </summary>
    <Browsable(False)> _
    Public Property NextResPopHistEntry() As UShort
        Get
            Return _NextResPopHistEntry
        End Get
        Set(ByVal Value As UShort)
            _NextResPopHistEntry = Value
        End Set
    End Property

    ''' <summary>
    ''' Unchecked index. Saved as the word at offset 2.
    ''' </summary>
    <Browsable(False)> _
    Public Property NextComPopHistEntry() As UShort
        Get
            Return _NextComPopHistEntry
        End Get
        Set(ByVal Value As UShort)
            _NextComPopHistEntry = Value
        End Set
    End Property

    ''' <summary>
    ''' Unchecked index. Saved as the word at offset 4.
    ''' </summary>
    <Browsable(False)> _
    Public Property NextIndPopHistEntry() As UShort
        Get
            Return _NextIndPopHistEntry
        End Get
        Set(ByVal Value As UShort)
            _NextIndPopHistEntry = Value
        End Set
    End Property

    ''' <summary>
    ''' Saved as the word at offset 12. FromBytes loads it without the 250 limit.
    ''' </summary>
    <Browsable(False)> _
    Public Property NextCrimeHistEntry() As UShort
        Get
            Return _NextCrimeHistEntry
        End Get
        Set(ByVal Value As UShort)
            ' Only the crime, pollution and land value indices are limited to 250; the population
            ' indices are unchecked.
            If Value > 250 Then Throw New ArgumentOutOfRangeException("NextCrimeHistEntry", "Value must be from 0 to 250.")
            _NextCrimeHistEntry = Value
        End Set
    End Property

    ''' <summary>
    ''' Limited to 250. Saved as the word at offset 14.
    ''' </summary>
    <Browsable(False)> _
    Public Property NextPollutionHistEntry() As UShort
        Get
            Return _NextPollutionHistEntry
        End Get
        Set(ByVal Value As UShort)
            If Value > 250 Then Throw New ArgumentOutOfRangeException("NextPollutionHistEntry", "Value must be from 0 to 250.")
            _NextPollutionHistEntry = Value
        End Set
    End Property

    ''' <summary>
    ''' Limited to 250. Saved as the word at offset 16.
    ''' </summary>
    <Browsable(False)> _
    Public Property NextLandValueHistEntry() As UShort
        Get
            Return _NextLandValueHistEntry
        End Get
        Set(ByVal Value As UShort)
            If Value > 250 Then Throw New ArgumentOutOfRangeException("NextLandValueHistEntry", "Value must be from 0 to 250.")
            _NextLandValueHistEntry = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the live array, so changing an element changes this city, and every clone
    ''' made from it, directly.
    ''' </summary>
    <Browsable(False)> _
    Public Property Last10HistoryEvents() As HistoryEvent()
        Get
            Return _Last10HistoryEvents
        End Get
        Set(ByVal Value As HistoryEvent())
            ' The array is stored as given, not copied, so later changes the caller makes to it
            ' show in this city. A Nothing value throws NullReferenceException.
            If Value.Length <> 10 Then Throw New ArgumentOutOfRangeException("Last10HistoryEvents", "Length must be 10.")
            _Last10HistoryEvents = Value
        End Set
    End Property

    ''' <summary>
    ''' Only the length is checked, and the array is kept as given. It is saved from offset 176.
    ''' </summary>
    <Browsable(False)> _
    Public Property ResPopHist10Yr() As UShort()
        Get
            Return _ResPopHist10Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("ResPopHist10Yr", "Length must be 120.")
            _ResPopHist10Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Length must be 120. Saved from offset 416.
    ''' </summary>
    <Browsable(False)> _
    Public Property ComPopHist10Yr() As UShort()
        Get
            Return _ComPopHist10Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("ComPopHist10Yr", "Length must be 120.")
            _ComPopHist10Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Length must be 120. Saved from offset 656.
    ''' </summary>
    <Browsable(False)> _
    Public Property IndPopHist10Yr() As UShort()
        Get
            Return _IndPopHist10Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("IndPopHist10Yr", "Length must be 120.")
            _IndPopHist10Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Saved from offset 896. The length is checked before any element, and a single entry above
    ''' 250 throws. For example, an array whose entry 5 is 251 leaves the old array in place.
    ''' </summary>
    <Browsable(False)> _
    Public Property PollutionHist10Yr() As UShort()
        Get
            Return _PollutionHist10Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("PollutionHist10Yr", "Length must be 120.")
            ' Pollution, land value and crime histories accept entries only up to 250; population
            ' histories take any UShort.
            For i As Integer = 0 To 119
                If Value(i) > 250 Then Throw New ArgumentOutOfRangeException("PollutionHist10Yr", "Values must be from 0 to 250.")
            Next i
            _PollutionHist10Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Saved from offset 1136. The constructors fill it with &amp;H80, which is within the 250
    ''' limit.
    ''' </summary>
    <Browsable(False)> _
    Public Property LandValueHist10Yr() As UShort()
        Get
            Return _LandValueHist10Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("LandValueHist10Yr", "Length must be 120.")
            For i As Integer = 0 To 119
                If Value(i) > 250 Then Throw New ArgumentOutOfRangeException("LandValueHist10Yr", "Values must be from 0 to 250.")
            Next i
            _LandValueHist10Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Limited to 250 per entry. Saved from offset 1376.
    ''' </summary>
    <Browsable(False)> _
    Public Property CrimeHist10Yr() As UShort()
        Get
            Return _CrimeHist10Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("CrimeHist10Yr", "Length must be 120.")
            For i As Integer = 0 To 119
                If Value(i) > 250 Then Throw New ArgumentOutOfRangeException("CrimeHist10Yr", "Values must be from 0 to 250.")
            Next i
            _CrimeHist10Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Length must be 120, and entries are unchecked. Saved from offset 1616.
    ''' </summary>
    <Browsable(False)> _
    Public Property ResPopHist120Yr() As UShort()
        Get
            Return _ResPopHist120Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("ResPopHist120Yr", "Length must be 120.")
            _ResPopHist120Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Length must be 120. Saved from offset 1856.
    ''' </summary>
    <Browsable(False)> _
    Public Property ComPopHist120Yr() As UShort()
        Get
            Return _ComPopHist120Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("ComPopHist120Yr", "Length must be 120.")
            _ComPopHist120Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Length must be 120. Saved from offset 2096.
    ''' </summary>
    <Browsable(False)> _
    Public Property IndPopHist120Yr() As UShort()
        Get
            Return _IndPopHist120Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("IndPopHist120Yr", "Length must be 120.")
            _IndPopHist120Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Limited to 250 per entry. Saved from offset 2336.
    ''' </summary>
    <Browsable(False)> _
    Public Property PollutionHist120Yr() As UShort()
        Get
            Return _PollutionHist120Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("PollutionHist120Yr", "Length must be 120.")
            For i As Integer = 0 To 119
                If Value(i) > 250 Then Throw New ArgumentOutOfRangeException("PollutionHist120Yr", "Values must be from 0 to 250.")
            Next i
            _PollutionHist120Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Limited to 250 per entry. Saved from offset 2576.
    ''' </summary>
    <Browsable(False)> _
    Public Property LandValueHist120Yr() As UShort()
        Get
            Return _LandValueHist120Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("LandValueHist120Yr", "Length must be 120.")
            For i As Integer = 0 To 119
                If Value(i) > 250 Then Throw New ArgumentOutOfRangeException("LandValueHist120Yr", "Values must be from 0 to 250.")
            Next i
            _LandValueHist120Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Limited to 250 per entry. Saved from offset 2816, the last history array before the tile
    ''' data at 3056.
    ''' </summary>
    <Browsable(False)> _
    Public Property CrimeHist120Yr() As UShort()
        Get
            Return _CrimeHist120Yr
        End Get
        Set(ByVal Value As UShort())
            If Value.Length <> 120 Then Throw New ArgumentOutOfRangeException("CrimeHist120Yr", "Length must be 120.")
            For i As Integer = 0 To 119
                If Value(i) > 250 Then Throw New ArgumentOutOfRangeException("CrimeHist120Yr", "Values must be from 0 to 250.")
            Next i
            _CrimeHist120Yr = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the grid even though it carries a category and display name, like every other
    ''' earned count. Saved as the word at offset 48.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Mayor's Houses Earned")> _
    <Category("Presents Earned")> _
    Public Property MayorsHousesEarned() As UShort
        Get
            Return _MayorsHousesEarned
        End Get
        Set(ByVal Value As UShort)
            ' Capped at 255 although the field is a UShort saved as a 2-byte word.
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Mayor's Houses Earned", "Values must be from 0 to 255.")
            _MayorsHousesEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' The count itself is never saved. ToBytes writes 1 or 2 only when this equals 1, and 0
    ''' otherwise. FromBytes reads any nonzero value back as 1. So BanksEarned 1 with 5 loan years
    ''' saves as 2 and reloads as 1, while 3 banks saves and reloads as 0.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Banks Earned")> _
    <Category("Presents Earned")> _
    Public Property BanksEarned() As UShort
        Get
            Return _BanksEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Banks Earned", "Values must be from 0 to 255.")
            _BanksEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 52.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Am.Parks + Casinos Earned")> _
    <Category("Presents Earned")> _
    Public Property AParkCasinosEarned() As UShort
        Get
            Return _AParkCasinosEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Am.Parks + Casinos Earned", "Values must be from 0 to 255.")
            _AParkCasinosEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 54.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Zoos Earned")> _
    <Category("Presents Earned")> _
    Public Property ZoosEarned() As UShort
        Get
            Return _ZoosEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Zoos Earned", "Values must be from 0 to 255.")
            _ZoosEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 56.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Landfills Earned")> _
    <Category("Presents Earned")> _
    Public Property LandfillsEarned() As UShort
        Get
            Return _LandfillsEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Landfills Earned", "Values must be from 0 to 255.")
            _LandfillsEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 58.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Police HQs Earned")> _
    <Category("Presents Earned")> _
    Public Property PoliceHQsEarned() As UShort
        Get
            Return _PoliceHQsEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Police HQs Earned", "Values must be from 0 to 255.")
            _PoliceHQsEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 60.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Fire HQs Earned")> _
    <Category("Presents Earned")> _
    Public Property FireHQsEarned() As UShort
        Get
            Return _FireHQsEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Fire HQs Earned", "Values must be from 0 to 255.")
            _FireHQsEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 62.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Libraries Earned")> _
    <Category("Presents Earned")> _
    Public Property LibrariesEarned() As UShort
        Get
            Return _LibrariesEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Libraries Earned", "Values must be from 0 to 255.")
            _LibrariesEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 64.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Large Parks Earned")> _
    <Category("Presents Earned")> _
    Public Property LargeParksEarned() As UShort
        Get
            Return _LargeParksEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Large Parks Earned", "Values must be from 0 to 255.")
            _LargeParksEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Accepts 0 to 255. Written as the word at offset 66.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Train Stations Earned")> _
    <Category("Presents Earned")> _
    Public Property TrainStationsEarned() As UShort
        Get
            Return _TrainStationsEarned
        End Get
        Set(ByVal Value As UShort)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Train Stations Earned", "Values must be from 0 to 255.")
            _TrainStationsEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Written as the single byte at offset 70.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Windmills Earned")> _
    <Category("Presents Earned")> _
    Public Property WindmillsEarned() As Byte
        Get
            Return _WindmillsEarned
        End Get
        Set(ByVal Value As Byte)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Windmills Earned", "Values must be from 0 to 255.")
            _WindmillsEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Written as the single byte at offset 71.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Mario Statues Earned")> _
    <Category("Presents Earned")> _
    Public Property MarioStatuesEarned() As Byte
        Get
            Return _MarioStatuesEarned
        End Get
        Set(ByVal Value As Byte)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Mario Statues Earned", "Values must be from 0 to 255.")
            _MarioStatuesEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Held as a Byte but written as a word at offset 72. FromBytes narrows that word back to a
    ''' Byte with CByte.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Expos Earned")> _
    <Category("Presents Earned")> _
    Public Property ExposEarned() As Byte
        Get
            Return _ExposEarned
        End Get
        Set(ByVal Value As Byte)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Expos Earned", "Values must be from 0 to 255.")
            _ExposEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Written as the word at offset 76 with the count in the high byte, so 255 fountains becomes
    ''' 65280, which still fits in a UShort.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("Fountains Earned")> _
    <Category("Presents Earned")> _
    Public Property FountainsEarned() As Byte
        Get
            Return _FountainsEarned
        End Get
        Set(ByVal Value As Byte)
            If Value > 255 Then Throw New ArgumentOutOfRangeException("Fountains Earned", "Values must be from 0 to 255.")
            _FountainsEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' Written as 1 or 0 at offset 74. On reading, only an exact 1 counts as earned.
    ''' </summary>
    <Browsable(False)> _
    <DisplayName("View Menu Earned")> _
    <Category("Presents Earned")> _
    Public Property ViewMenuEarned() As Boolean
        Get
            Return _ViewMenuEarned
        End Get
        Set(ByVal Value As Boolean)
            _ViewMenuEarned = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the live 120 × 100 array. Writing to its elements changes the map
    ''' immediately for Population, CurrentCityClass and the next ToBytes, without touching
    ''' TileData.
    ''' </summary>
    <Browsable(False)> _
    Public Property Tiles() As Components.TileType(,)
        Get
            Return _Tiles
        End Get
        Set(ByVal Value As Components.TileType(,))
            ' No size check is made; ToBytes packs whatever array is set here.
            _Tiles = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Creates a new city. The name is stored without the setter's checks, and starting funds
    ''' follow the difficulty: Easy 20000, Medium 10000, anything else 5000.
    ''' </summary>
    Sub New(ByVal cName As String, ByVal cMode As Components.CityMode, ByVal scnID As Components.ScenarioType, ByVal mapNum As UInteger, ByVal diff As Components.DifficultyLevel)
        ' Mode, scenario ID and map number have no setters, so this constructor and FromBytes are
        ' the only places they are set.
        _Name = cName
        _Mode = cMode
        _ScenarioID = scnID
        _MapNumber = mapNum
        _Difficulty = diff

        'initialize default state
        _CurrentYear = 1900
        _CurrentMonth = Components.Month.January
        _TickCounter = 0
        ' IIf evaluates to Object, and the chosen literal converts to UInteger on assignment. For
        ' example, Hard is neither Easy nor Medium, so it starts with 5000.
        _Funds = IIf(diff = Components.DifficultyLevel.Easy, 20000, IIf(diff = Components.DifficultyLevel.Medium, 10000, 5000))
        _TaxRate = 7
        _CameraTopLeft_X = -7
        _CameraTopLeft_Y = -6
        _GameSpeed = Components.GameSpeedLevel.Slow
        _Flag_AutoBulldoze = True
        _Flag_AutoBudget = False
        _Flag_AutoGoto = True
        _Flag_BGM = True
        _CurrentCityClass = Components.CityClassType.Village
        _HighestCityClass = Components.CityClassType.Village
        _CityScore = 0
        _AssessedValMult = 0
        _Population = 0
        _LoanYearsRemaining = 0
        _PresentSlot1 = 0
        _PresentSlot2 = 0
        _PresentSlot3 = 0
        _PresentSlot4 = 0
        _RCIMeter_RValue = 2000
        _RCIMeter_CValue = 1500
        _RCIMeter_IValue = 1500
        _BowserStatus = 0
        _EventCountdown = 0
        _AverageCrime = 0
        _AveragePollution = 0
        ' Every new city starts from the same default packed map and post-map list. Tiles is
        ' unpacked from this list at the end of the constructor.
        _TileData = Components.GetNewTileData()
        _PostMapData = Components.GetNewPostMapData()
        _NextResPopHistEntry = 0
        _NextComPopHistEntry = 0
        _NextIndPopHistEntry = 0
        _NextCrimeHistEntry = 0
        _NextPollutionHistEntry = 0
        _NextLandValueHistEntry = 0
        ' One NewMayor event dated January 1900 to match the start date. The nine empty slots keep
        ' the length at the 10 the setter requires.
        _Last10HistoryEvents = {New HistoryEvent(Components.HistoryEventType.NewMayor, 1900, Components.Month.January), HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty}
        For q As Integer = 0 To 119
            ' Every land value history entry starts at &H80; the other histories stay zero.
            _LandValueHist10Yr(q) = &H80US
        Next q
        _MayorsHousesEarned = 0
        _BanksEarned = 0
        _AParkCasinosEarned = 0
        _ZoosEarned = 0
        _LandfillsEarned = 0
        _PoliceHQsEarned = 0
        _FireHQsEarned = 0
        _LibrariesEarned = 0
        _LargeParksEarned = 0
        _TrainStationsEarned = 0
        _WindmillsEarned = 0
        _MarioStatuesEarned = 0
        _ExposEarned = 0
        _ViewMenuEarned = False
        _FountainsEarned = 0

        ' Tiles is unpacked from the default tile list so the two forms agree from the start.
        _Tiles = Components.UnpackTileData(_TileData)
    End Sub

    ''' <summary>
    ''' Initializes a new city instance.
    ''' </summary>
    Private Sub New()
        ' Used by Empty, FromBytes and Clone. FromBytes and Clone overwrite every field afterward.
        ' The defaults match the public constructor called with City mode, Freeland, map 0 and
        ' Easy, except that the name is empty.
        _Name = ""
        _Mode = Components.CityMode.City
        _ScenarioID = Components.ScenarioType.Freeland
        _MapNumber = 0
        _Difficulty = Components.DifficultyLevel.Easy

        'initialize default state
        _CurrentYear = 1900
        _CurrentMonth = Components.Month.January
        _TickCounter = 0
        _Funds = 20000
        _TaxRate = 7
        _CameraTopLeft_X = -7
        _CameraTopLeft_Y = -6
        _GameSpeed = Components.GameSpeedLevel.Slow
        _Flag_AutoBulldoze = True
        _Flag_AutoBudget = False
        _Flag_AutoGoto = True
        _Flag_BGM = True
        _CurrentCityClass = Components.CityClassType.Village
        _HighestCityClass = Components.CityClassType.Village
        _CityScore = 0
        _AssessedValMult = 0
        _Population = 0
        _LoanYearsRemaining = 0
        _PresentSlot1 = 0
        _PresentSlot2 = 0
        _PresentSlot3 = 0
        _PresentSlot4 = 0
        _RCIMeter_RValue = 2000
        _RCIMeter_CValue = 1500
        _RCIMeter_IValue = 1500
        _BowserStatus = 0
        _EventCountdown = 0
        _AverageCrime = 0
        _AveragePollution = 0
        _TileData = Components.GetNewTileData()
        _PostMapData = Components.GetNewPostMapData()
        _NextResPopHistEntry = 0
        _NextComPopHistEntry = 0
        _NextIndPopHistEntry = 0
        _NextCrimeHistEntry = 0
        _NextPollutionHistEntry = 0
        _NextLandValueHistEntry = 0
        _Last10HistoryEvents = {New HistoryEvent(Components.HistoryEventType.NewMayor, 1900, Components.Month.January), HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty, HistoryEvent.Empty}
        For q As Integer = 0 To 119
            _LandValueHist10Yr(q) = &H80US
        Next q
        _MayorsHousesEarned = 0
        _BanksEarned = 0
        _AParkCasinosEarned = 0
        _ZoosEarned = 0
        _LandfillsEarned = 0
        _PoliceHQsEarned = 0
        _FireHQsEarned = 0
        _LibrariesEarned = 0
        _LargeParksEarned = 0
        _TrainStationsEarned = 0
        _WindmillsEarned = 0
        _MarioStatuesEarned = 0
        _ExposEarned = 0
        _ViewMenuEarned = False
        _FountainsEarned = 0

        ' Unpacking here gives an empty city a real tile array, so Population and ToBytes work on
        ' it without a load.
        _Tiles = Components.UnpackTileData(_TileData)
    End Sub

    ''' <summary>
    ''' Loads a built-in scenario from a gzip resource that must decompress to a 16368-byte record.
    ''' Any type not listed, Freeland included, falls through to s8.
    ''' </summary>
    Public Shared Function FromScenario(ByVal scn As Components.ScenarioType) As City
        ' Each case decompresses an embedded resource and hands the bytes to FromBytes. A resource
        ' that was saved from an empty slot would therefore come back as the default city, like
        ' any other all-&HFF record.
        Select Case scn
            Case Components.ScenarioType.SanFrancisco
                Return FromBytes(Components.DecompressGZip(My.Resources.s1))
            Case Components.ScenarioType.Bern
                Return FromBytes(Components.DecompressGZip(My.Resources.s2))
            Case Components.ScenarioType.Tokyo
                Return FromBytes(Components.DecompressGZip(My.Resources.s3))
            Case Components.ScenarioType.Detroit
                Return FromBytes(Components.DecompressGZip(My.Resources.s4))
            Case Components.ScenarioType.Boston
                Return FromBytes(Components.DecompressGZip(My.Resources.s5))
            Case Components.ScenarioType.Rio
                Return FromBytes(Components.DecompressGZip(My.Resources.s6))
            Case Components.ScenarioType.LasVegas
                Return FromBytes(Components.DecompressGZip(My.Resources.s7))
            Case Else
                Return FromBytes(Components.DecompressGZip(My.Resources.s8))
        End Select
    End Function

    ''' <summary>
    ''' Header fields are read into locals first, then the history events and arrays, then the tile
    ''' list up to its terminator and the remaining post-map entries. Only then is the City built. A
    ''' throw partway through therefore leaves no half-filled object. Values go straight into the
    ''' fields, bypassing every setter's range check, so out-of-range values in the record load as
    ''' they are.
    ''' </summary>
    Public Shared Function FromBytes(ByVal bytes() As Byte) As City
        ' Only a record of exactly 16368 bytes is accepted. A Nothing array throws
        ' NullReferenceException here.
        If bytes.Length <> 16368US Then Throw New ArgumentOutOfRangeException("bytes", "Length must be 16368.")

        'check to see if bytes are empty
        Dim IsEmpty As Boolean = True
        ' A record made entirely of &HFF bytes counts as an unused slot and loads as a default
        ' city. A single differing byte is enough for it to be parsed instead. The scan has no
        ' early exit.
        For i As Integer = 0 To 16368US - 1
            If bytes(i) <> 255 Then IsEmpty = False
        Next i

        'quit if bytes are empty
        If IsEmpty Then Return SCURK.City.Empty()

        'make the city object
        Dim result As City

        'initialize arrays
        Dim arrTemp(0 To 5) As Byte
        ' Seeds the loop variable with an ordinary entry so the Do Until test has something to
        ' compare before the first read.
        Dim oldTileInfo As New TileInfo(Components.TileType.EmptyLand, 1)
        ' Tile data begins at offset 3056, right after the fixed header. The header is 116 bytes
        ' of fields, then ten 6-byte history events (116 to 175), then twelve 240-byte history
        ' arrays (176 + 12 × 240 = 3056).
        Dim x As Integer = 3056
        ' Holds the 8 encoded name bytes copied from offsets 103 to 110.
        Dim nameBytes(0 To 7) As Byte
        Dim arrSavedMessages(0 To 9) As HistoryEvent

        'initialize history arrays
        Dim ResPopHist10Yr(0 To 119) As UShort
        Dim ComPopHist10Yr(0 To 119) As UShort
        Dim IndPopHist10Yr(0 To 119) As UShort
        Dim PollutionHist10Yr(0 To 119) As UShort
        Dim LandValueHist10Yr(0 To 119) As UShort
        Dim CrimeHist10Yr(0 To 119) As UShort
        Dim ResPopHist120Yr(0 To 119) As UShort
        Dim ComPopHist120Yr(0 To 119) As UShort
        Dim IndPopHist120Yr(0 To 119) As UShort
        Dim PollutionHist120Yr(0 To 119) As UShort
        Dim LandValueHist120Yr(0 To 119) As UShort
        Dim CrimeHist120Yr(0 To 119) As UShort

        'initialize 2-byte data
        Dim sword0 As UShort = bytes(1) * 256US + bytes(0)
        Dim sword1 As UShort = bytes(3) * 256US + bytes(2)
        Dim sword2 As UShort = bytes(5) * 256US + bytes(4)
        ' BitConverter follows machine byte order, which is little-endian on Windows, so these
        ' signed reads agree with the manual byte math above. Reading them as signed keeps
        ' negative meter values.
        Dim rRCIMeter_RValue As Short = BitConverter.ToInt16(New Byte() {bytes(6), bytes(7)}, 0)
        Dim rRCIMeter_CValue As Short = BitConverter.ToInt16(New Byte() {bytes(8), bytes(9)}, 0)
        Dim rRCIMeter_IValue As Short = BitConverter.ToInt16(New Byte() {bytes(10), bytes(11)}, 0)
        Dim sword6 As UShort = bytes(13) * 256US + bytes(12)
        Dim sword7 As UShort = bytes(15) * 256US + bytes(14)
        Dim sword8 As UShort = bytes(17) * 256US + bytes(16)
        Dim AverageCrim As UShort = bytes(19) * 256US + bytes(18)
        Dim avgPollution As UShort = bytes(21) * 256US + bytes(20)
        ' Converted without a range check, so a stored 7 loads as difficulty 7 even though the
        ' setter would reject it.
        Dim enuDifficulty As Components.DifficultyLevel = bytes(23) * 256US + bytes(22)
        ' Four bytes are read low byte first, with ULong arithmetic so the top-byte product cannot
        ' overflow. For example, 20 4E 00 00 gives 78 × 256 + 32 = 20000. The value is not clamped
        ' to 999,999 here.
        Dim nFunds As UInteger = bytes(27) * 16777216UL + bytes(26) * 65536UL + bytes(25) * 256UL + bytes(24)
        Dim enuGameSpeedLevel As Components.GameSpeedLevel = bytes(29) * 256US + bytes(28)
        ' Flags word at offset 30. For example, a value of 6 sets Auto-Budget and Auto-Goto, and
        ' leaves Auto-Bulldoze and BGM off.
        Dim word1e As UShort = bytes(31) * 256US + bytes(30)
        ' Any nonzero masked bit reads as True.
        Dim rFlag_AutoBulldoze As Boolean = word1e And &H1US
        Dim rFlag_AutoBudget As Boolean = word1e And &H2US
        Dim rFlag_AutoGoto As Boolean = word1e And &H4US
        Dim rFlag_BGM As Boolean = word1e And &H8US
        Dim CurrentYear As UShort = bytes(33) * 256US + bytes(32)
        ' Loaded without the January-to-December check that the setter applies.
        Dim CurrentMonth As Components.Month = bytes(35) * 256US + bytes(34)
        Dim sword16 As UShort = bytes(37) * 256US + bytes(36)
        ' Stored in the field, but CurrentCityClass and ToBytes recompute the class from the tiles
        ' instead.
        Dim enuCurrentCityClass As Components.CityClassType = bytes(39) * 256US + bytes(38)
        Dim CityScore As UShort = bytes(41) * 256US + bytes(40)
        Dim assessedValue As UShort = bytes(43) * 256US + bytes(42)
        ' Only seeds the cache. Any read of Population replaces it with a count taken from the
        ' loaded tiles.
        Dim nPopulation As UInteger = bytes(47) * 16777216UL + bytes(46) * 65536UL + bytes(45) * 256UL + bytes(44)
        Dim sword1d As UShort = bytes(49) * 256US + bytes(48)
        ' ToBytes stores a bank state of 0, 1 or 2 in this word, so any nonzero value reads back
        ' as BanksEarned = 1. The loan part is carried separately by LoanYearsRemaining.
        Dim sword1e As UShort = IIf(bytes(51) * 256US + bytes(50) > 0, 1US, 0US)
        ' This takes the smaller of bytes 52 and 53 rather than combining them into a 16-bit word.
        Dim sword1f As UShort = Math.Min(bytes(52), bytes(53))
        Dim sword20 As UShort = bytes(55) * 256US + bytes(54)
        Dim sword21 As UShort = Math.Min(bytes(56), bytes(57))
        Dim sword22 As UShort = bytes(59) * 256US + bytes(58)
        Dim sword23 As UShort = bytes(61) * 256US + bytes(60)
        Dim sword24 As UShort = bytes(63) * 256US + bytes(62)
        Dim sword25 As UShort = bytes(65) * 256US + bytes(64)
        Dim sword26 As UShort = bytes(67) * 256US + bytes(66)
        Dim sword27 As UShort = bytes(69) * 256US + bytes(68)
        Dim bWindmillsEarned As Byte = bytes(70)
        Dim bMarioStatuesEarned As Byte = bytes(71)
        ' CByte throws OverflowException when the stored word exceeds 255.
        Dim bExposEarned As Byte = CByte(bytes(73) * 256US + bytes(72))
        ' Only a stored value of exactly 1 reads as True, which is the value ToBytes writes for an
        ' earned view menu.
        Dim bViewMenuEarned As Boolean = bytes(75) * 256US + bytes(74) = 1
        ' ToBytes writes this count as FountainsEarned × 256, which puts it in byte 77 with byte
        ' 76 zero, so the smaller of the two byte orders recovers it. Example: 3 fountains stored
        ' as 00 03 read as 768 one way and 3 the other, giving 3. If both orders exceed 255, the
        ' narrowing to Byte throws OverflowException.
        Dim bFountainsEarned As Byte = Math.Min(bytes(77) * 256US + bytes(76), bytes(76) * 256US + bytes(77))
        ' This word at offset 78 is what becomes LoanYearsRemaining. ToBytes writes
        ' LoanYearsRemaining at the same offset.
        Dim nLoanYearsRemaining As UShort = bytes(79) * 256US + bytes(78)
        ' Each slot is one byte, so no slot value above 255 can come from a record.
        Dim enuPresentSlot1 As Components.PresentType = bytes(80)
        Dim enuPresentSlot2 As Components.PresentType = bytes(81)
        Dim enuPresentSlot3 As Components.PresentType = bytes(82)
        Dim enuPresentSlot4 As Components.PresentType = bytes(83)
        ' The word at offset 84 acts as a scenario marker (ToBytes writes 2 in Scenario mode,
        ' otherwise 0). Only when it is nonzero is the word at offset 96 used as the scenario ID.
        Dim enuScenarioID As Components.ScenarioType = IIf(bytes(85) * 256US + bytes(84) = 0, Components.ScenarioType.Freeland, bytes(97) * 256US + bytes(96))
        ' Signed read. For example, bytes F9 FF give -7, the lowest X the setter allows.
        Dim rCameraTopLeft_X As Short = BitConverter.ToInt16(New Byte() {bytes(86), bytes(87)}, 0)
        Dim rCameraTopLeft_Y As Short = BitConverter.ToInt16(New Byte() {bytes(88), bytes(89)}, 0)
        ' Loaded without the 0-to-5 check.
        Dim enuHighestCityClass As Components.CityClassType = bytes(91) * 256US + bytes(90)
        Dim enuMode As Components.CityMode = bytes(93) * 256US + bytes(92)
        ' Read as signed so Leaving (-4) survives the round trip through ToBytes, which writes it
        ' with GetBytesFromShort.
        Dim bBowserStatus As Components.BowserStatusType = BitConverter.ToInt16(New Byte() {bytes(94), bytes(95)}, 0)
        ' Read low byte first like Funds. It can exceed the setter's 32767 limit.
        Dim nEventCountdown As UInteger = bytes(101) * 16777216UL + bytes(100) * 65536UL + bytes(99) * 256UL + bytes(98)
        ' Byte 102 is the name length, and the 8 name bytes follow at 103 to 110. Byte 111 is
        ' skipped, and the map number sits at 112 to 115.
        Dim nNameLength As UShort = bytes(102)
        Array.Copy(bytes, 103, nameBytes, 0, 8)
        Dim cityName As String = Components.GetNameFromBytes(nameBytes, nNameLength)
        ' Four bytes at offsets 112 to 115, low byte first.
        Dim nMapNum As UInteger = bytes(115) * 16777216UL + bytes(114) * 65536UL + bytes(113) * 256UL + bytes(112)

        'set up history arrays
        For i As Integer = 0 To 9
            ' Event i occupies 6 bytes starting at 116 + 6i, so event 9 ends at offset 175.
            Array.Copy(bytes, i * 6 + 116, arrTemp, 0, 6)
            ' The same 6-byte buffer is refilled for every event before each conversion.
            arrSavedMessages(i) = HistoryEvent.FromBytes(arrTemp)
        Next i
        ' For example, ResPopHist10Yr entry 3 comes from bytes 182 and 183, that is 176 + 3 × 2
        ' and the next byte.
        For i As Integer = 0 To 119
            ' Each history array is 120 words, or 240 bytes, so the start offsets step by 240:
            ' 176, 416, 656 and so on up to 2816. This order must match the write loops in
            ' ToBytes.
            ResPopHist10Yr(i) = bytes(i * 2UL + 176US + 1) * 256US + bytes(i * 2UL + 176US)
            ComPopHist10Yr(i) = bytes(i * 2UL + 416US + 1) * 256US + bytes(i * 2UL + 416US)
            IndPopHist10Yr(i) = bytes(i * 2UL + 656US + 1) * 256US + bytes(i * 2UL + 656US)
            PollutionHist10Yr(i) = bytes(i * 2UL + 896US + 1) * 256US + bytes(i * 2UL + 896US)
            LandValueHist10Yr(i) = bytes(i * 2UL + 1136US + 1) * 256US + bytes(i * 2UL + 1136US)
            CrimeHist10Yr(i) = bytes(i * 2UL + 1376US + 1) * 256US + bytes(i * 2UL + 1376US)
            ResPopHist120Yr(i) = bytes(i * 2UL + 1616US + 1) * 256US + bytes(i * 2UL + 1616US)
            ComPopHist120Yr(i) = bytes(i * 2UL + 1856US + 1) * 256US + bytes(i * 2UL + 1856US)
            IndPopHist120Yr(i) = bytes(i * 2UL + 2096US + 1) * 256US + bytes(i * 2UL + 2096US)
            PollutionHist120Yr(i) = bytes(i * 2UL + 2336US + 1) * 256US + bytes(i * 2UL + 2336US)
            LandValueHist120Yr(i) = bytes(i * 2UL + 2576US + 1) * 256US + bytes(i * 2UL + 2576US)
            CrimeHist120Yr(i) = bytes(i * 2UL + 2816US + 1) * 256US + bytes(i * 2UL + 2816US)
        Next i

        'get tile data
        Dim lstTileData As New List(Of TileInfo)
        ' Entries are read 2 bytes at a time until FinalTileInfo is read or the buffer ends. The
        ' record length is even and x starts even, so x + 1 always stays in range.
        Do Until oldTileInfo = TileInfo.FinalTileInfo() OrElse x >= bytes.Length
            ' Each entry is 2 bytes. x advances past it whether or not it is the terminator, so
            ' the post-map read starts right after the terminator.
            oldTileInfo = TileInfo.FromBytes(New Byte() {bytes(x), bytes(x + 1)})
            lstTileData.Add(oldTileInfo.Clone)
            x += 2
        Loop
        ' The loop appends the entry it stops on, so the list ends with the terminator, as the
        ' lists from PackTileData and GetNewTileData do. TileData.Count sets the post-map length
        ' computed below.

        'get post data
        Dim lstPostMapData As New List(Of TileInfo)
        ' Every remaining byte pair up to offset 16367 becomes a post-map entry.
        Do Until x >= bytes.Length
            lstPostMapData.Add(TileInfo.FromBytes(New Byte() {bytes(x), bytes(x + 1)}))
            x += 2
        Loop

        'populate city object
        result = New City
        With result
            ._Name = cityName
            ._Mode = enuMode
            ._ScenarioID = enuScenarioID
            ._MapNumber = nMapNum
            ._Difficulty = enuDifficulty
            ._CurrentYear = CurrentYear
            ._CurrentMonth = CurrentMonth
            ' TickCounter comes from the word at offset 68 and TaxRate from the word at offset 36.
            ._TickCounter = sword27
            ._Funds = nFunds
            ._TaxRate = sword16
            ._CameraTopLeft_X = rCameraTopLeft_X
            ._CameraTopLeft_Y = rCameraTopLeft_Y
            ._GameSpeed = enuGameSpeedLevel
            ._Flag_AutoBulldoze = rFlag_AutoBulldoze
            ._Flag_AutoBudget = rFlag_AutoBudget
            ._Flag_AutoGoto = rFlag_AutoGoto
            ._Flag_BGM = rFlag_BGM
            ._CurrentCityClass = enuCurrentCityClass
            ._HighestCityClass = enuHighestCityClass
            ._CityScore = CityScore
            ._AssessedValMult = assessedValue
            ' Replaced by a recount from Tiles on the first read of Population.
            ._Population = nPopulation
            ._LoanYearsRemaining = nLoanYearsRemaining
            ._PresentSlot1 = enuPresentSlot1
            ._PresentSlot2 = enuPresentSlot2
            ._PresentSlot3 = enuPresentSlot3
            ._PresentSlot4 = enuPresentSlot4
            ._RCIMeter_RValue = rRCIMeter_RValue
            ._RCIMeter_CValue = rRCIMeter_CValue
            ._RCIMeter_IValue = rRCIMeter_IValue
            ._BowserStatus = bBowserStatus
            ._EventCountdown = nEventCountdown

            'set tile data
            ._TileData = lstTileData
            ' Temporary. Once Tiles is unpacked, PostMapData is replaced by a list rebuilt from
            ' the tiles and camera. That list holds 6656 minus the tile entry count: for example,
            ' 1000 tile entries give 5656 post-map entries, and 2 × 6656 = 13312 bytes.
            ._PostMapData = lstPostMapData

            ._AverageCrime = AverageCrim
            ._AveragePollution = avgPollution
            ._NextResPopHistEntry = sword0
            ._NextComPopHistEntry = sword1
            ._NextIndPopHistEntry = sword2
            ._NextCrimeHistEntry = sword6
            ._NextPollutionHistEntry = sword7
            ._NextLandValueHistEntry = sword8

            'history arrays
            ._Last10HistoryEvents = arrSavedMessages
            ' The freshly read arrays pass to the new city as they are, so it is their only owner.
            ._ResPopHist10Yr = ResPopHist10Yr
            ._ComPopHist10Yr = ComPopHist10Yr
            ._IndPopHist10Yr = IndPopHist10Yr
            ._PollutionHist10Yr = PollutionHist10Yr
            ._LandValueHist10Yr = LandValueHist10Yr
            ._CrimeHist10Yr = CrimeHist10Yr
            ._ResPopHist120Yr = ResPopHist120Yr
            ._ComPopHist120Yr = ComPopHist120Yr
            ._IndPopHist120Yr = IndPopHist120Yr
            ._PollutionHist120Yr = PollutionHist120Yr
            ._LandValueHist120Yr = LandValueHist120Yr
            ._CrimeHist120Yr = CrimeHist120Yr

            'presents earned
            ._MayorsHousesEarned = sword1d
            ._BanksEarned = sword1e
            ._AParkCasinosEarned = sword1f
            ._ZoosEarned = sword20
            ._LandfillsEarned = sword21
            ._PoliceHQsEarned = sword22
            ._FireHQsEarned = sword23
            ._LibrariesEarned = sword24
            ._LargeParksEarned = sword25
            ._TrainStationsEarned = sword26
            ._WindmillsEarned = bWindmillsEarned
            ._MarioStatuesEarned = bMarioStatuesEarned
            ._ExposEarned = bExposEarned
            ._ViewMenuEarned = bViewMenuEarned
            ._FountainsEarned = bFountainsEarned

            'unpack tile data
            ._Tiles = CType(Components.UnpackTileData(lstTileData).Clone, Components.TileType(,))

            'set post map data
            result.PostMapData = Components.GetPostMapData(result.Tiles, result.CameraTopLeft_X, result.CameraTopLeft_Y, (3328 * 4 - (result.TileData.Count * 2)) \ 2)
        End With

        'return the city object
        Return result
    End Function

    ''' <summary>
    ''' Default city, which is also what FromBytes returns for an all-&amp;HFF record.
    ''' </summary>
    Public Shared Function Empty() As City
        ' Returns the private constructor's defaults: Easy difficulty, 20000 funds and an empty
        ' name.
        Return New City
    End Function

    ''' <summary>
    ''' Creates a duplicate of this city.
    ''' </summary>
    Public Function Clone() As City
        ' Only Tiles is copied. The TileData and PostMapData lists, the history arrays and
        ' Last10HistoryEvents are the same instances in both cities, so changing one of them in
        ' place changes the other too.
        Dim result As New City
        With result
            ' Reads through the getters, so the clone gets the values the getters report,
            ' including the recomputed population.
            ._Name = Name
            ._Mode = Mode
            ._ScenarioID = ScenarioID
            ._MapNumber = _MapNumber
            ._Difficulty = Difficulty
            ._CurrentYear = CurrentYear
            ._CurrentMonth = CurrentMonth
            ._TickCounter = TickCounter
            ._Funds = _Funds
            ._TaxRate = TaxRate
            ._CameraTopLeft_X = CameraTopLeft_X
            ._CameraTopLeft_Y = CameraTopLeft_Y
            ._GameSpeed = GameSpeed
            ._Flag_AutoBulldoze = Flag_AutoBulldoze
            ._Flag_AutoBudget = Flag_AutoBudget
            ._Flag_AutoGoto = Flag_AutoGoto
            ._Flag_BGM = Flag_BGM
            ' Copies the derived class, so the clone's field holds the class computed from the
            ' current map rather than the original's stored field.
            ._CurrentCityClass = CurrentCityClass
            ._HighestCityClass = HighestCityClass
            ._CityScore = CityScore
            ._AssessedValMult = AssessedValMult
            ' Population is recomputed from Tiles, and CurrentCityClass above follows from it.
            ._Population = Population
            ._LoanYearsRemaining = LoanYearsRemaining
            ._PresentSlot1 = PresentSlot1
            ._PresentSlot2 = PresentSlot2
            ._PresentSlot3 = PresentSlot3
            ._PresentSlot4 = PresentSlot4
            ._RCIMeter_RValue = RCIMeter_RValue
            ._RCIMeter_CValue = RCIMeter_CValue
            ._RCIMeter_IValue = RCIMeter_IValue
            ._BowserStatus = BowserStatus
            ._EventCountdown = EventCountdown
            ' Shares the original's packed list. Only a later ToBytes on either city swaps in a
            ' new list for that city alone.
            ._TileData = TileData
            ._PostMapData = PostMapData
            ._AverageCrime = AverageCrime
            ._AveragePollution = AveragePollution
            ._NextResPopHistEntry = NextResPopHistEntry
            ._NextComPopHistEntry = NextComPopHistEntry
            ._NextIndPopHistEntry = NextIndPopHistEntry
            ._NextCrimeHistEntry = NextCrimeHistEntry
            ._NextPollutionHistEntry = NextPollutionHistEntry
            ._NextLandValueHistEntry = NextLandValueHistEntry
            ._Last10HistoryEvents = Last10HistoryEvents
            ._ResPopHist10Yr = ResPopHist10Yr
            ._ComPopHist10Yr = ComPopHist10Yr
            ._IndPopHist10Yr = IndPopHist10Yr
            ._PollutionHist10Yr = PollutionHist10Yr
            ._LandValueHist10Yr = LandValueHist10Yr
            ._CrimeHist10Yr = CrimeHist10Yr
            ._ResPopHist120Yr = ResPopHist120Yr
            ._ComPopHist120Yr = ComPopHist120Yr
            ._IndPopHist120Yr = IndPopHist120Yr
            ._PollutionHist120Yr = PollutionHist120Yr
            ._LandValueHist120Yr = LandValueHist120Yr
            ._CrimeHist120Yr = CrimeHist120Yr
            ._MayorsHousesEarned = MayorsHousesEarned
            ._BanksEarned = BanksEarned
            ._AParkCasinosEarned = AParkCasinosEarned
            ._ZoosEarned = ZoosEarned
            ._LandfillsEarned = LandfillsEarned
            ._PoliceHQsEarned = PoliceHQsEarned
            ._FireHQsEarned = FireHQsEarned
            ._LibrariesEarned = LibrariesEarned
            ._LargeParksEarned = LargeParksEarned
            ._TrainStationsEarned = TrainStationsEarned
            ._WindmillsEarned = WindmillsEarned
            ._MarioStatuesEarned = MarioStatuesEarned
            ._ExposEarned = ExposEarned
            ._ViewMenuEarned = ViewMenuEarned
            ._FountainsEarned = FountainsEarned
            ' Array.Clone makes a new 120 × 100 array holding the same tile values, so map edits
            ' made on either city afterward stay separate.
            ._Tiles = CType(Tiles.Clone, Components.TileType(,))
        End With
        ' The clone compares equal to the original under =, because every compared field was
        ' copied or shared.
        Return result
    End Function

    ''' <summary>
    ''' Converts this city to a byte array.
    ''' </summary>
    Public Function ToBytes() As Byte()
        ' Builds the 16368-byte record that FromBytes parses, field by field in offset order.
        Dim data As New List(Of Byte)

        ' Bank state for offset 50: 0 when BanksEarned is not exactly 1, otherwise 1 with no loan
        ' or 2 with one. For example, BanksEarned 1 with 3 loan years gives 2, and BanksEarned 2
        ' gives 0.
        Dim bank As UShort
        ' Built bit by bit into the flags word written at offset 30.
        Dim n As UShort

        'get pending bank loan
        bank = IIf(BanksEarned <> 1, 0US, IIf(LoanYearsRemaining = 0, 1US, 2US))

        'get autobutton state
        n = 0
        ' Bits 1, 2, 4 and 8 mirror the masks FromBytes applies to the word at offset 30. Example:
        ' Auto-Bulldoze plus BGM gives 9.
        n += IIf(Flag_AutoBulldoze, 1US, 0US)
        n += IIf(Flag_AutoBudget, 2US, 0US)
        n += IIf(Flag_AutoGoto, 4US, 0US)
        n += IIf(Flag_BGM, 8US, 0US)

        'get tile data
        TileData = Components.PackTileData(Tiles)
        ' Same sizing as in FromBytes, so tile entries plus post-map entries fill the 13312-byte
        ' tail and the record comes out at the 16368 bytes FromBytes requires.
        PostMapData = Components.GetPostMapData(Tiles, CameraTopLeft_X, CameraTopLeft_Y, (3328 * 4 - (TileData.Count * 2)) \ 2)

        'the push
        data.AddRange(Components.GetBytesFromUShort(NextResPopHistEntry))
        data.AddRange(Components.GetBytesFromUShort(NextComPopHistEntry))
        data.AddRange(Components.GetBytesFromUShort(NextIndPopHistEntry))
        ' The three meters are written signed at offsets 6, 8 and 10, matching the BitConverter
        ' reads.
        data.AddRange(Components.GetBytesFromShort(RCIMeter_RValue))
        data.AddRange(Components.GetBytesFromShort(RCIMeter_CValue))
        data.AddRange(Components.GetBytesFromShort(RCIMeter_IValue))
        data.AddRange(Components.GetBytesFromUShort(NextCrimeHistEntry))
        data.AddRange(Components.GetBytesFromUShort(NextPollutionHistEntry))
        data.AddRange(Components.GetBytesFromUShort(NextLandValueHistEntry))
        data.AddRange(Components.GetBytesFromUShort(AverageCrime))
        data.AddRange(Components.GetBytesFromUShort(AveragePollution))
        ' The enum value is written as a word.
        data.AddRange(Components.GetBytesFromUShort(Difficulty))
        ' Four bytes at offset 24, taken from the field rather than the getter.
        data.AddRange(Components.GetBytesFromUInt(_Funds))
        data.AddRange(Components.GetBytesFromUShort(GameSpeed))
        data.AddRange(Components.GetBytesFromUShort(n))
        data.AddRange(Components.GetBytesFromUShort(CurrentYear))
        data.AddRange(Components.GetBytesFromUShort(CurrentMonth))
        ' Written from the field at offset 36.
        data.AddRange(Components.GetBytesFromUShort(_TaxRate))
        ' Writes the class derived from Population, not the stored _CurrentCityClass field.
        data.AddRange(Components.GetBytesFromUShort(CurrentCityClass))
        data.AddRange(Components.GetBytesFromUShort(CityScore))
        data.AddRange(Components.GetBytesFromUShort(AssessedValMult))
        ' Population is recomputed from Tiles here, so the saved figure follows the current map
        ' rather than the value read from the file.
        data.AddRange(Components.GetBytesFromUInt(Population))
        data.AddRange(Components.GetBytesFromUShort(MayorsHousesEarned))
        ' The bank state, not the BanksEarned count, goes at offset 50.
        data.AddRange(Components.GetBytesFromUShort(bank))
        data.AddRange(Components.GetBytesFromUShort(AParkCasinosEarned))
        data.AddRange(Components.GetBytesFromUShort(ZoosEarned))
        data.AddRange(Components.GetBytesFromUShort(LandfillsEarned))
        data.AddRange(Components.GetBytesFromUShort(PoliceHQsEarned))
        data.AddRange(Components.GetBytesFromUShort(FireHQsEarned))
        data.AddRange(Components.GetBytesFromUShort(LibrariesEarned))
        data.AddRange(Components.GetBytesFromUShort(LargeParksEarned))
        data.AddRange(Components.GetBytesFromUShort(TrainStationsEarned))
        ' TickCounter belongs at offset 68, between the train station count and the windmill byte,
        ' which is where FromBytes reads it.
        data.AddRange(Components.GetBytesFromUShort(TickCounter))
        ' Single bytes at offsets 70 and 71. Writing them as words would shift every later offset
        ' by two.
        data.Add(WindmillsEarned)
        data.Add(MarioStatuesEarned)
        data.AddRange(Components.GetBytesFromUShort(ExposEarned))
        ' Writes 1 or 0. IIf returns Object, which converts to UShort for the call.
        data.AddRange(Components.GetBytesFromUShort(IIf(ViewMenuEarned, 1, 0)))
        ' The count goes in the high byte; the matching read is at offset 76 in FromBytes.
        data.AddRange(Components.GetBytesFromUShort(FountainsEarned * 256US))
        ' Offset 78. FromBytes reads LoanYearsRemaining from this word.
        data.AddRange(Components.GetBytesFromUShort(LoanYearsRemaining))
        ' Each slot goes in as one byte at offsets 80 to 83. The setters keep the slots between 0
        ' and 15.
        data.Add(PresentSlot1)
        data.Add(PresentSlot2)
        data.Add(PresentSlot3)
        data.Add(PresentSlot4)
        ' Marker at offset 84 that FromBytes tests for nonzero before it reads the scenario ID
        ' written at offset 96.
        data.AddRange(Components.GetBytesFromUShort(IIf(Mode = Components.CityMode.Scenario, 2US, 0US)))
        ' Camera X and Y are written signed at offsets 86 and 88.
        data.AddRange(Components.GetBytesFromShort(CameraTopLeft_X))
        data.AddRange(Components.GetBytesFromShort(CameraTopLeft_Y))
        data.AddRange(Components.GetBytesFromUShort(HighestCityClass))
        data.AddRange(Components.GetBytesFromUShort(Mode))
        ' Written signed at offset 94, so Leaving (-4) is stored as its two's-complement word.
        data.AddRange(Components.GetBytesFromShort(BowserStatus))
        ' Outside Scenario mode, Freeland is written at offset 96. FromBytes ignores this word
        ' when the marker is zero anyway.
        data.AddRange(Components.GetBytesFromUShort(IIf(Mode = Components.CityMode.Scenario, ScenarioID, Components.ScenarioType.Freeland)))
        ' Four bytes at offset 98.
        data.AddRange(Components.GetBytesFromUInt(EventCountdown))
        ' The name length goes in one byte at offset 102, before the character codes.
        data.Add(Name.Length)
        ' Always exactly eight bytes whatever the name length, so the pad byte and the map number
        ' keep their offsets. For example, "AB" writes 10, 11 and then six zeros.
        For i As Integer = 0 To 7
            If i < Name.Length Then
                ' Characters are written as game codes: '0' to '9' become 0 to 9, 'A' to 'Z'
                ' become 10 to 35, comma 36, period 37, hyphen 38, and anything else (the setter
                ' lets only space through) 39. Example: "A-1" writes 10, 38, 1 and then five zero
                ' bytes.
                Select Case Asc(Name(i))
                    Case 44 : data.Add(36)
                    Case 45 : data.Add(38)
                    Case 46 : data.Add(37)
                    Case 48 To 57 : data.Add(Asc(Name(i)) - 48)
                    Case 65 To 90 : data.Add(Asc(Name(i)) - 55)
                    Case Else : data.Add(39)
                End Select
            Else
                data.Add(0)
            End If
        Next i
        ' Pad byte at offset 111, so the map number lands at 112 where FromBytes reads it.
        data.Add(0)
        ' Four bytes at offsets 112 to 115, so the history events start at 116.
        data.AddRange(Components.GetBytesFromUInt(_MapNumber))
        ' FromBytes reads each event back as the 6 bytes at 116 + 6i.
        For i As Integer = 0 To 9
            data.AddRange(Last10HistoryEvents(i).ToBytes)
        Next i

        'add history to city array
        For i As Integer = 0 To 119
            ' The loops below write the twelve arrays in the same order as the FromBytes offsets,
            ' and this first one starts at 176.
            data.AddRange(Components.GetBytesFromUShort(ResPopHist10Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 416.
            data.AddRange(Components.GetBytesFromUShort(ComPopHist10Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 656.
            data.AddRange(Components.GetBytesFromUShort(IndPopHist10Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 896.
            data.AddRange(Components.GetBytesFromUShort(PollutionHist10Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 1136.
            data.AddRange(Components.GetBytesFromUShort(LandValueHist10Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 1376.
            data.AddRange(Components.GetBytesFromUShort(CrimeHist10Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 1616.
            data.AddRange(Components.GetBytesFromUShort(ResPopHist120Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 1856.
            data.AddRange(Components.GetBytesFromUShort(ComPopHist120Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 2096.
            data.AddRange(Components.GetBytesFromUShort(IndPopHist120Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 2336.
            data.AddRange(Components.GetBytesFromUShort(PollutionHist120Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 2576.
            data.AddRange(Components.GetBytesFromUShort(LandValueHist120Yr(i)))
        Next i
        For i As Integer = 0 To 119
            ' Starts at offset 2816. The last word ends at offset 3055.
            data.AddRange(Components.GetBytesFromUShort(CrimeHist120Yr(i)))
        Next i

        'add real city data
        TileData = New List(Of TileInfo)
        ' The map is packed from Tiles again, so the saved entries come from the current tile
        ' array.
        TileData.AddRange(Components.PackTileData(Tiles))
        ' Tile entries are written from offset 3056, 2 bytes each, and end with the terminator
        ' that FromBytes stops on.
        For i As Integer = 0 To TileData.Count - 1
            data.AddRange(TileData(i).ToBytes())
        Next i
        ' Sized from the fresh TileData count so tile and post-map bytes together fill the tail up
        ' to 16368.
        PostMapData = Components.GetPostMapData(Tiles, CameraTopLeft_X, CameraTopLeft_Y, (3328 * 4 - (TileData.Count * 2)) \ 2)
        For i As Integer = 0 To PostMapData.Count - 1
            data.AddRange(PostMapData(i).ToBytes())
        Next i

        'return the city
        Return data.ToArray()
    End Function

    ''' <summary>
    ''' Compares every saved field. Tiles is compared only through TileData, PostMapData and the
    ''' population computed from it. A Nothing operand throws NullReferenceException rather than
    ''' returning False.
    ''' </summary>
    Public Shared Operator =(ByVal obj1 As City, ByVal obj2 As City) As Boolean
        ' Fields are checked in a fixed order, and the first mismatch returns at once, so later
        ' and more costly checks such as Population are skipped.
        If obj1.Name <> obj2.Name Then Return False
        If obj1.Mode <> obj2.Mode Then Return False
        If obj1.ScenarioID <> obj2.ScenarioID Then Return False
        ' MapNumber compares the formatted strings, and equal numbers always give equal strings.
        If obj1.MapNumber <> obj2.MapNumber Then Return False
        If obj1.Difficulty <> obj2.Difficulty Then Return False
        If obj1.CurrentYear <> obj2.CurrentYear Then Return False
        If obj1.CurrentMonth <> obj2.CurrentMonth Then Return False
        If obj1.TickCounter <> obj2.TickCounter Then Return False
        If obj1.Funds <> obj2.Funds Then Return False
        If obj1.TaxRate <> obj2.TaxRate Then Return False
        If obj1.CameraTopLeft_X <> obj2.CameraTopLeft_X Then Return False
        If obj1.CameraTopLeft_Y <> obj2.CameraTopLeft_Y Then Return False
        If obj1.GameSpeed <> obj2.GameSpeed Then Return False
        If obj1.Flag_AutoBulldoze <> obj2.Flag_AutoBulldoze Then Return False
        If obj1.Flag_AutoBudget <> obj2.Flag_AutoBudget Then Return False
        If obj1.Flag_AutoGoto <> obj2.Flag_AutoGoto Then Return False
        If obj1.Flag_BGM <> obj2.Flag_BGM Then Return False
        ' Both sides derive their class from Population, which means a full recount of each map.
        If obj1.CurrentCityClass <> obj2.CurrentCityClass Then Return False
        If obj1.HighestCityClass <> obj2.HighestCityClass Then Return False
        If obj1.CityScore <> obj2.CityScore Then Return False
        If obj1.AssessedValMult <> obj2.AssessedValMult Then Return False
        ' Recounts both maps. Two cities whose tiles differ but whose TileData lists still match
        ' compare equal here if their populations agree, because TileData changes only on ToBytes
        ' or an explicit set.
        If obj1.Population <> obj2.Population Then Return False
        If obj1.LoanYearsRemaining <> obj2.LoanYearsRemaining Then Return False
        If obj1.PresentSlot1 <> obj2.PresentSlot1 Then Return False
        If obj1.PresentSlot2 <> obj2.PresentSlot2 Then Return False
        If obj1.PresentSlot3 <> obj2.PresentSlot3 Then Return False
        If obj1.PresentSlot4 <> obj2.PresentSlot4 Then Return False
        If obj1.RCIMeter_RValue <> obj2.RCIMeter_RValue Then Return False
        If obj1.RCIMeter_CValue <> obj2.RCIMeter_CValue Then Return False
        If obj1.RCIMeter_IValue <> obj2.RCIMeter_IValue Then Return False
        If obj1.BowserStatus <> obj2.BowserStatus Then Return False
        If obj1.EventCountdown <> obj2.EventCountdown Then Return False
        ' The counts are compared first, so the loop below never indexes past the shorter list.
        If obj1.TileData.Count <> obj2.TileData.Count Then Return False
        For i As Integer = 0 To obj1.TileData.Count - 1
            If obj1.TileData(i) <> obj2.TileData(i) Then Return False
        Next i
        ' Same length guard for the post-map lists.
        If obj1.PostMapData.Count <> obj2.PostMapData.Count Then Return False
        For i As Integer = 0 To obj1.PostMapData.Count - 1
            If obj1.PostMapData(i) <> obj2.PostMapData(i) Then Return False
        Next i
        If obj1.AverageCrime <> obj2.AverageCrime Then Return False
        If obj1.AveragePollution <> obj2.AveragePollution Then Return False
        If obj1.NextResPopHistEntry <> obj2.NextResPopHistEntry Then Return False
        If obj1.NextComPopHistEntry <> obj2.NextComPopHistEntry Then Return False
        If obj1.NextIndPopHistEntry <> obj2.NextIndPopHistEntry Then Return False
        If obj1.NextCrimeHistEntry <> obj2.NextCrimeHistEntry Then Return False
        If obj1.NextPollutionHistEntry <> obj2.NextPollutionHistEntry Then Return False
        If obj1.NextLandValueHistEntry <> obj2.NextLandValueHistEntry Then Return False
        ' Uses the HistoryEvent inequality operator on each of the ten slots.
        For i As Integer = 0 To 9
            If obj1.Last10HistoryEvents(i) <> obj2.Last10HistoryEvents(i) Then Return False
        Next i
        ' One pass over index 0 to 119 covers all twelve history arrays, so each array must hold
        ' 120 entries.
        For i As Integer = 0 To 119
            If obj1.ResPopHist10Yr(i) <> obj2.ResPopHist10Yr(i) Then Return False
            If obj1.ComPopHist10Yr(i) <> obj2.ComPopHist10Yr(i) Then Return False
            If obj1.IndPopHist10Yr(i) <> obj2.IndPopHist10Yr(i) Then Return False
            If obj1.PollutionHist10Yr(i) <> obj2.PollutionHist10Yr(i) Then Return False
            If obj1.LandValueHist10Yr(i) <> obj2.LandValueHist10Yr(i) Then Return False
            If obj1.CrimeHist10Yr(i) <> obj2.CrimeHist10Yr(i) Then Return False
            If obj1.ResPopHist120Yr(i) <> obj2.ResPopHist120Yr(i) Then Return False
            If obj1.ComPopHist120Yr(i) <> obj2.ComPopHist120Yr(i) Then Return False
            If obj1.IndPopHist120Yr(i) <> obj2.IndPopHist120Yr(i) Then Return False
            If obj1.PollutionHist120Yr(i) <> obj2.PollutionHist120Yr(i) Then Return False
            If obj1.LandValueHist120Yr(i) <> obj2.LandValueHist120Yr(i) Then Return False
            If obj1.CrimeHist120Yr(i) <> obj2.CrimeHist120Yr(i) Then Return False
        Next i
        If obj1.MayorsHousesEarned <> obj2.MayorsHousesEarned Then Return False
        If obj1.BanksEarned <> obj2.BanksEarned Then Return False
        If obj1.AParkCasinosEarned <> obj2.AParkCasinosEarned Then Return False
        If obj1.ZoosEarned <> obj2.ZoosEarned Then Return False
        If obj1.LandfillsEarned <> obj2.LandfillsEarned Then Return False
        If obj1.PoliceHQsEarned <> obj2.PoliceHQsEarned Then Return False
        If obj1.FireHQsEarned <> obj2.FireHQsEarned Then Return False
        If obj1.LibrariesEarned <> obj2.LibrariesEarned Then Return False
        If obj1.LargeParksEarned <> obj2.LargeParksEarned Then Return False
        If obj1.TrainStationsEarned <> obj2.TrainStationsEarned Then Return False
        If obj1.WindmillsEarned <> obj2.WindmillsEarned Then Return False
        If obj1.MarioStatuesEarned <> obj2.MarioStatuesEarned Then Return False
        If obj1.ExposEarned <> obj2.ExposEarned Then Return False
        If obj1.ViewMenuEarned <> obj2.ViewMenuEarned Then Return False
        If obj1.FountainsEarned <> obj2.FountainsEarned Then Return False
        ' Reached only when every compared field matched.
        Return True
    End Operator

    ''' <summary>
    ''' Equality and inequality always give opposite answers for the same pair.
    ''' </summary>
    Public Shared Operator <>(ByVal obj1 As City, ByVal obj2 As City) As Boolean
        ' Defined as the negation of =, so it also throws on a Nothing operand.
        Return Not (obj1 = obj2)
    End Operator
End Class
