' Converts a 32768-byte save image into editable settings and back. SaveData.FromBytes checks the
' length and the three signature bytes, then unpacks the presence flags, scenario-completion bits
' and debug bits from the 16-byte header, and passes each city block to City.FromBytes. ToBytes
' rebuilds the header from the current properties and adds checksums of both city blocks and of
' the header itself. It then writes the header, city 1, city 2 and a second copy of the header.
' TileInfo packs a base tile and a quantity from 1 to 16 into one little-endian 16-bit word. The
' Browsable, Category and DisplayName attributes decide which properties a PropertyGrid shows and
' under what labels.
#Region "Imports"

Imports System.ComponentModel

#End Region
#Region "SaveData"

Public Class SaveData
#Region "Others"

    ''' <summary>
    ''' Header bytes at indexes 3 and 4 are never interpreted. FromBytes stores them as read and
    ''' ToBytes writes them back in the same place, so they survive a round trip unchanged. A new
    ''' empty instance uses &amp;HFF for both.
    ''' </summary>
    Private Byte3 As Byte, Byte4 As Byte

    ''' <remarks>Byte 6-7</remarks>
    Private _SaveFile1Present As Boolean, _SaveFile2Present As Boolean

    ''' <remarks>Byte 8-9</remarks>
    Private _Flag_Scn1SanFranComplete As Boolean, _Flag_Scn2BernComplete As Boolean, _Flag_Scn3TokyoComplete As Boolean, _Flag_Scn4DetroitComplete As Boolean, _Flag_Scn5BostonComplete As Boolean, _Flag_Scn6RioComplete As Boolean, _Flag_Scn7LasVegasComplete As Boolean, _Flag_Scn8FreelandComplete As Boolean

    ''' <remarks>Byte 10</remarks>
    Private _Flag_DebugNoDisasters As Boolean, _Flag_DebugNeedlessMoney As Boolean, _Flag_DebugValveMax As Boolean, _Flag_DebugWaterReclaim As Boolean, _Flag_DebugMemorySet As Boolean

#End Region
#Region "Properties"

    ''' <summary>
    ''' Read-only here, so the presence flags change only through Deactivate, Reactivate and Delete,
    ''' or by loading bytes.
    ''' </summary>
    <DisplayName("Save Slot #1 Present")> _
    <Category("Save Data")> _
    <Browsable(True)> _
    Public ReadOnly Property SaveFile1Present() As Boolean
        Get
            Return _SaveFile1Present
        End Get
    End Property

    <DisplayName("Save Slot #2 Present")> _
    <Category("Save Data")> _
    <Browsable(True)> _
    Public ReadOnly Property SaveFile2Present() As Boolean
        Get
            Return _SaveFile2Present
        End Get
    End Property

    ''' <summary>
    ''' The eight completion flags map to bits 0 to 7 of the scenario word in this order, with San
    ''' Francisco as bit 0 (&amp;H1) and Freeland as bit 7 (&amp;H80).
    ''' </summary>
    <DisplayName("San Francisco Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn1SanFranComplete() As Boolean
        Get
            Return _Flag_Scn1SanFranComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn1SanFranComplete = value
        End Set
    End Property
    <DisplayName("Bern Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn2BernComplete() As Boolean
        Get
            Return _Flag_Scn2BernComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn2BernComplete = value
        End Set
    End Property
    <DisplayName("Tokyo Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn3TokyoComplete() As Boolean
        Get
            Return _Flag_Scn3TokyoComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn3TokyoComplete = value
        End Set
    End Property
    <DisplayName("Detroit Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn4DetroitComplete() As Boolean
        Get
            Return _Flag_Scn4DetroitComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn4DetroitComplete = value
        End Set
    End Property
    <DisplayName("Boston Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn5BostonComplete() As Boolean
        Get
            Return _Flag_Scn5BostonComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn5BostonComplete = value
        End Set
    End Property
    <DisplayName("Rio Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn6RioComplete() As Boolean
        Get
            Return _Flag_Scn6RioComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn6RioComplete = value
        End Set
    End Property
    <DisplayName("Las Vegas Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn7LasVegasComplete() As Boolean
        Get
            Return _Flag_Scn7LasVegasComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn7LasVegasComplete = value
        End Set
    End Property
    <DisplayName("Freeland Completed")> _
    <Category("Scenario Completion")> _
    <Browsable(True)> _
    Public Property Flag_Scn8FreelandComplete() As Boolean
        Get
            Return _Flag_Scn8FreelandComplete
        End Get
        Set(ByVal value As Boolean)
            _Flag_Scn8FreelandComplete = value
        End Set
    End Property

    ''' <summary>
    ''' The debug flags are bits of header index 9: No Disasters &amp;H1, Needless Money &amp;H2,
    ''' Valve Max &amp;H4 and Water Reclaim &amp;H8. Memory Set uses the two bits of &amp;H90
    ''' together.
    ''' </summary>
    <DisplayName("No Disasters")> _
    <Category("Special (Debug) Settings")> _
    <Browsable(True)> _
    Public Property Flag_DebugNoDisasters() As Boolean
        Get
            Return _Flag_DebugNoDisasters
        End Get
        Set(ByVal value As Boolean)
            _Flag_DebugNoDisasters = value
        End Set
    End Property
    <DisplayName("Needless Money")> _
    <Category("Special (Debug) Settings")> _
    <Browsable(True)> _
    Public Property Flag_DebugNeedlessMoney() As Boolean
        Get
            Return _Flag_DebugNeedlessMoney
        End Get
        Set(ByVal value As Boolean)
            _Flag_DebugNeedlessMoney = value
        End Set
    End Property
    <DisplayName("Valve Max")> _
    <Category("Special (Debug) Settings")> _
    <Browsable(True)> _
    Public Property Flag_DebugValveMax() As Boolean
        Get
            Return _Flag_DebugValveMax
        End Get
        Set(ByVal value As Boolean)
            _Flag_DebugValveMax = value
        End Set
    End Property
    <DisplayName("Water Reclaim")> _
    <Category("Special (Debug) Settings")> _
    <Browsable(True)> _
    Public Property Flag_DebugWaterReclaim() As Boolean
        Get
            Return _Flag_DebugWaterReclaim
        End Get
        Set(ByVal value As Boolean)
            _Flag_DebugWaterReclaim = value
        End Set
    End Property
    <DisplayName("Memory Set")> _
    <Category("Special (Debug) Settings")> _
    <Browsable(True)> _
    Public Property Flag_DebugMemorySet() As Boolean
        Get
            Return _Flag_DebugMemorySet
        End Get
        Set(ByVal value As Boolean)
            _Flag_DebugMemorySet = value
        End Set
    End Property

    ''' <summary>
    ''' Each city is parsed from, and written back as, one slot's block of the image; the city
    ''' properties are hidden from the grid.
    ''' </summary>
    Private _Slot1City As City
    Private _Slot2City As City

    <Browsable(False)> _
    Public Property Slot1City() As City
        Get
            Return _Slot1City
        End Get
        Set(ByVal value As City)
            _Slot1City = value
        End Set
    End Property
    <Browsable(False)> _
    Public Property Slot2City() As City
        Get
            Return _Slot2City
        End Get
        Set(ByVal value As City)
            _Slot2City = value
        End Set
    End Property

#End Region
#Region "Functions"

    ''' <summary>
    ''' Takes values already decoded by FromBytes. scnDone needs at least eight entries and dbg at
    ''' least five, in bit order, and each byte array is parsed by City.FromBytes.
    ''' </summary>
    Private Sub New(ByVal b3 As Byte, ByVal b4 As Byte, ByVal s1pres As Boolean, ByVal s2pres As Boolean, ByVal scnDone As Boolean(), ByVal dbg As Boolean(), ByVal s1city As Byte(), ByVal s2city As Byte())
        Byte3 = b3
        Byte4 = b4

        _SaveFile1Present = s1pres
        _SaveFile2Present = s2pres

        _Flag_Scn1SanFranComplete = scnDone(0)
        _Flag_Scn2BernComplete = scnDone(1)
        _Flag_Scn3TokyoComplete = scnDone(2)
        _Flag_Scn4DetroitComplete = scnDone(3)
        _Flag_Scn5BostonComplete = scnDone(4)
        _Flag_Scn6RioComplete = scnDone(5)
        _Flag_Scn7LasVegasComplete = scnDone(6)
        _Flag_Scn8FreelandComplete = scnDone(7)

        _Flag_DebugNoDisasters = dbg(0)
        _Flag_DebugNeedlessMoney = dbg(1)
        _Flag_DebugValveMax = dbg(2)
        _Flag_DebugWaterReclaim = dbg(3)
        _Flag_DebugMemorySet = dbg(4)

        _Slot1City = City.FromBytes(s1city)
        _Slot2City = City.FromBytes(s2city)
    End Sub
    ''' <summary>
    ''' Builds a blank save with both slots absent, no scenario or debug flags, both cities set to
    ''' City.Empty and the two pass-through bytes set to &amp;HFF.
    ''' </summary>
    Public Sub New()
        Byte3 = &HFF
        Byte4 = &HFF

        _SaveFile1Present = False
        _SaveFile2Present = False

        _Flag_Scn1SanFranComplete = False
        _Flag_Scn2BernComplete = False
        _Flag_Scn3TokyoComplete = False
        _Flag_Scn4DetroitComplete = False
        _Flag_Scn5BostonComplete = False
        _Flag_Scn6RioComplete = False
        _Flag_Scn7LasVegasComplete = False
        _Flag_Scn8FreelandComplete = False

        _Flag_DebugNoDisasters = False
        _Flag_DebugNeedlessMoney = False
        _Flag_DebugValveMax = False
        _Flag_DebugWaterReclaim = False
        _Flag_DebugMemorySet = False

        _Slot1City = City.Empty
        _Slot2City = City.Empty
    End Sub
    Public Shared Function FromBytes(ByVal bytes() As Byte) As SaveData
        ' The image must be exactly 32768 bytes long and start with the fixed three-byte
        ' signature; otherwise ArgumentOutOfRangeException is thrown before anything is parsed.
        If bytes.Length <> 32768 Then Throw New ArgumentOutOfRangeException("bytes", "Length must be 32768.")
        If Not bytes(0) = &H53 Or Not bytes(1) = &H49 Or Not bytes(2) = &H4D Then Throw New ArgumentOutOfRangeException("bytes", "Invalid save data format.")

        ' The header is the first 16 bytes. Only indexes 5 to 9 are read from it, and the stored
        ' checksums at indexes 10 to 15 are not checked on load.
        Dim arySpcData(15) As Byte
        Array.Copy(bytes, 0, arySpcData, 0, 16)

        Dim aryActiveScn(13) As Byte
        Array.Copy(bytes, 0, aryActiveScn, 0, 14)

        Dim aryDone As Boolean() = New Boolean(7) {}
        Dim dbg As Boolean() = New Boolean(4) {}

        Dim badFlags As Byte
        ' A slot counts as present only when its byte is exactly 1; any other value, such as 2 or
        ' &HFF, reads as absent.
        Dim s1pres As Boolean = arySpcData(5) = &H1
        Dim s2pres As Boolean = arySpcData(6) = &H1

        ' Indexes 7 and 8 form a little-endian word, clamped to 255 so it fits the eight flags.
        ' For example, byte 7 = &H05 and byte 8 = &H00 give 5, which sets bits 0 and 2, so San
        ' Francisco and Tokyo read as done. Any nonzero byte 8 clamps the word to 255 and marks
        ' all eight as done.
        Dim everScn As Byte = CByte(Math.Min(CInt(arySpcData(8)) * 256 + CInt(arySpcData(7)), 255))
        ' Math.Pow returns a Double, which is converted to an integer for the bitwise And. Bit i
        ' set means entry i of aryDone is true.
        For i As Integer = 0 To 7
            aryDone(i) = Not (Math.Pow(2, i) And everScn) = 0
        Next

        badFlags = arySpcData(9)
        dbg(0) = Not (badFlags And &H1) = 0
        dbg(1) = Not (badFlags And &H2) = 0
        dbg(2) = Not (badFlags And &H4) = 0
        dbg(3) = Not (badFlags And &H8) = 0
        ' Memory Set is true only when both &H10 and &H80 are set, and false when only one of them
        ' is. This matches the &H90 that ToBytes writes.
        dbg(4) = Not (badFlags And &H10) = 0 And Not (badFlags And &H80) = 0

        ' Slot 1 city data starts right after the header at offset 16, and slot 2 starts at offset
        ' 16384; each block is 16368 bytes. The last 16 bytes of the image, where ToBytes places
        ' the header copy, are not read.
        Dim aryCty1 As Byte() = New Byte(16367) {}
        Array.Copy(bytes, 16, aryCty1, 0, 16368)
        Dim aryCty2 As Byte() = New Byte(16367) {}
        Array.Copy(bytes, 16384, aryCty2, 0, 16368)

        Return New SaveData(bytes(3), bytes(4), s1pres, s2pres, aryDone, dbg, aryCty1, aryCty2)
    End Function
    ''' <summary>
    ''' Produces the image in the layout FromBytes reads: a 16-byte header, the slot 1 city, the
    ''' slot 2 city, then the same header again. If each City.ToBytes yields 16368 bytes, the result
    ''' is 32768 bytes long.
    ''' </summary>
    Public Function ToBytes() As Byte()
        Dim sum As UInt16, all As Byte = &H0
        Dim bytesCty1 As UInt16, bytesCty2 As UInt16

        Dim newSaveSpecific As New List(Of Byte)

        Dim ufinalbytes As New List(Of Byte), finalbytes As New List(Of Byte)

        ' Stays at or below 255 because each flag adds a distinct bit below &H100, so the high
        ' byte written later is always 0.
        Dim allScn As UInt16 = 0 '0 to 255
        allScn += IIf(_Flag_Scn1SanFranComplete, &H1, &H0)
        allScn += IIf(_Flag_Scn2BernComplete, &H2, &H0)
        allScn += IIf(_Flag_Scn3TokyoComplete, &H4, &H0)
        allScn += IIf(_Flag_Scn4DetroitComplete, &H8, &H0)
        allScn += IIf(_Flag_Scn5BostonComplete, &H10, &H0)
        allScn += IIf(_Flag_Scn6RioComplete, &H20, &H0)
        allScn += IIf(_Flag_Scn7LasVegasComplete, &H40, &H0)
        allScn += IIf(_Flag_Scn8FreelandComplete, &H80, &H0)

        ' The debug byte can reach at most &HAF (1 + 2 + 4 + 8 + &H90), so these Byte additions
        ' cannot overflow.
        all += IIf(Flag_DebugNoDisasters, &H1, &H0)
        all += IIf(Flag_DebugNeedlessMoney, &H2, &H0)
        all += IIf(Flag_DebugValveMax, &H4, &H0)
        all += IIf(Flag_DebugWaterReclaim, &H8, &H0)
        all += IIf(Flag_DebugMemorySet, &H90, &H0)

        ' Each city's checksum is computed from its serialized bytes and stored low byte first at
        ' header indexes 10-11 and 12-13.
        bytesCty1 = Components.GetChecksum(Me.Slot1City.ToBytes)
        bytesCty2 = Components.GetChecksum(Me.Slot2City.ToBytes)

        ' Header order is signature at 0-2, pass-through bytes at 3-4, presence at 5-6, scenario
        ' word at 7-8, debug byte at 9, city checksums at 10-13 and header checksum at 14-15.
        newSaveSpecific.AddRange(New Byte() {&H53, &H49, &H4D})
        newSaveSpecific.Add(Byte3)
        newSaveSpecific.Add(Byte4)

        newSaveSpecific.Add(CByte(IIf(Me.SaveFile1Present, &H1, &H0)))
        newSaveSpecific.Add(CByte(IIf(Me.SaveFile2Present, &H1, &H0)))

        newSaveSpecific.Add(allScn Mod 256)
        newSaveSpecific.Add(allScn \ 256)

        newSaveSpecific.Add(all)

        newSaveSpecific.Add(bytesCty1 Mod 256)
        newSaveSpecific.Add(bytesCty1 \ 256)
        newSaveSpecific.Add(bytesCty2 Mod 256)
        newSaveSpecific.Add(bytesCty2 \ 256)

        ' The header checksum covers only the first 14 bytes. It must therefore be computed after
        ' the city checksums are added and before its own two bytes are appended.
        sum = Components.GetChecksum(newSaveSpecific.ToArray)

        newSaveSpecific.Add(sum Mod 256)
        newSaveSpecific.Add(sum \ 256)

        ' ufinalbytes keeps a second copy of the finished header, which is appended after both
        ' cities to fill the trailing 16 bytes.
        ufinalbytes.AddRange(newSaveSpecific)
        finalbytes.AddRange(newSaveSpecific)

        finalbytes.AddRange(Slot1City.ToBytes)
        finalbytes.AddRange(Slot2City.ToBytes)

        finalbytes.AddRange(ufinalbytes)
        Return finalbytes.ToArray
    End Function

    ''' <summary>
    ''' Clears only the presence flag for slot 1 or 2 and keeps the city, so Reactivate can restore
    ''' the slot; any other slot number is ignored.
    ''' </summary>
    Public Sub Deactivate(ByVal slotNum As Integer)
        If slotNum = 1 Then
            _SaveFile1Present = False
        ElseIf slotNum = 2 Then
            _SaveFile2Present = False
        End If
    End Sub
    Public Sub Reactivate(ByVal slotNum As Integer)
        If slotNum = 1 Then
            _SaveFile1Present = True
        ElseIf slotNum = 2 Then
            _SaveFile2Present = True
        End If
    End Sub
    ''' <summary>
    ''' Unlike Deactivate, this also replaces the city with City.Empty, so the slot's data is absent
    ''' from the next ToBytes output.
    ''' </summary>
    Public Sub Delete(ByVal slotNum As Integer)
        If slotNum = 1 Then
            _SaveFile1Present = False
            _Slot1City = City.Empty
        ElseIf slotNum = 2 Then
            _SaveFile2Present = False
            _Slot2City = City.Empty
        End If
    End Sub

#End Region

End Class

#End Region
#Region "TileInfo"

''' <summary>
''' In the 16-bit word, bits 10 to 13 hold Quantity minus 1, and all other bits, including 14 and
''' 15, belong to BaseTile.
''' </summary>
Public Class TileInfo
    Private _BaseTile As Components.TileType
    Private _Quantity As Byte

    <Category("General")> _
    <Browsable(True)> _
    Public Property BaseTile() As Components.TileType
        Get
            Return _BaseTile
        End Get
        Set(ByVal value As Components.TileType)
            _BaseTile = value
        End Set
    End Property
    <Category("General")> _
    <Browsable(True)> _
    Public Property Quantity() As Byte
        Get
            Return _Quantity
        End Get
        Set(ByVal value As Byte)
            ' Rejects 0 and anything above 16 because only four bits store Quantity minus 1. The
            ' Friend constructor does not perform this check.
            If value < 1 Or value > 16 Then Throw New ArgumentOutOfRangeException("Quantity", "Value must be from 1 to 16.")
            _Quantity = value
        End Set
    End Property
    Friend Sub New(ByVal base As Components.TileType, ByVal qty As Byte)
        _BaseTile = base
        _Quantity = qty
    End Sub
    Public Shared Function FromBytes(ByVal bytes() As Byte) As TileInfo
        ' For example, bytes {&H05, &HC4} give num = &HC405. num Mod 16384 is &H0405, and \ 1024
        ' gives 1, so qty is 2 and base is &HC405 - 1024 = &HC005.
        Dim num As UInt16 = CInt(bytes(1)) * 256 + CInt(bytes(0))
        Dim qty As [Byte] = CByte((num Mod 16384) \ 1024 + 1)
        ' Subtracting the quantity bits leaves bits 10 to 13 of base at zero, so ToBytes can add
        ' them back and reproduce the original word.
        Dim base As UInt16 = CUShort(num - ((qty - 1) * 1024))

        Return New TileInfo(base, qty)
    End Function
    ''' <summary>
    ''' Base &amp;HFFFF - 15360 = &amp;HC3FF with quantity 16 serializes to 15360 + &amp;HC3FF =
    ''' &amp;HFFFF, which is the bytes &amp;HFF &amp;HFF.
    ''' </summary>
    Public Shared Function FinalTileInfo() As TileInfo
        Return New TileInfo(&HFFFF - 15 * 1024, 16)
    End Function

    ''' <summary>
    ''' Returns a new instance with the same base and quantity, so changes to the copy do not affect
    ''' the original.
    ''' </summary>
    Public Function Clone() As TileInfo
        Return New TileInfo(BaseTile, Quantity)
    End Function
    Public Function ToBytes() As Byte()
        ' Reverses FromBytes by putting Quantity minus 1 back into bits 10 to 13, then writes the
        ' word low byte first.
        Dim toByte As UInt16 = CUShort(((Quantity - 1) * 1024) + CUShort(BaseTile))
        Dim bytes As Byte() = New [Byte](1) {}

        bytes(0) = CByte(toByte Mod 256)
        bytes(1) = CByte(toByte \ 256)

        Return bytes
    End Function

    ''' <summary>
    ''' Compares the base tile and quantity values, not references, and &lt;&gt; returns exactly the
    ''' opposite result.
    ''' </summary>
    Public Shared Operator =(ByVal obj1 As TileInfo, ByVal obj2 As TileInfo) As Boolean
        Return obj1.BaseTile = obj2.BaseTile And obj1.Quantity = obj2.Quantity
    End Operator

    Public Shared Operator <>(ByVal obj1 As TileInfo, ByVal obj2 As TileInfo) As Boolean
        Return Not obj1.BaseTile = obj2.BaseTile Or Not obj1.Quantity = obj2.Quantity
    End Operator

End Class

#End Region
