' Helpers for a 120 by 100 tile grid, indexed as (x, y) with a row-major cell index of y * 120 +
' x. PackTileData turns the grid into run-length TileInfo entries of at most 16 tiles each, and
' stores a complete 3x3 building as one entry: its top-left tile value plus 32768. UnpackTileData
' reverses this, queueing the cells a building covers so later runs skip them. GetPostMapData
' instead copies single tiles from a start cell chosen near a camera position. The rest covers
' population totals, a 16-bit byte-sum checksum, Deflate compression, little-endian byte
' conversion, a coded-name decoder and a draw-order table loaded lazily from a resource.
Imports System.IO
Imports System.IO.Compression

Partial Public Class Components
    ''' <summary>
    ''' Sized for the 12000 grid cells; InitAll replaces the whole array, so this size only holds
    ''' until the table is first read.
    ''' </summary>
    Private Shared _IsoDrawOrder(11999) As Point
    Private Shared InitDone As Boolean = False
    ''' <summary>
    ''' The first Get runs InitAll, so the table comes from the resource only when it is first used.
    ''' </summary>
    Private Shared ReadOnly Property IsoDrawOrder() As Point()
        Get
            If Not InitDone Then
                InitAll()
            End If
            Return _IsoDrawOrder
        End Get
    End Property
    ''' <summary>
    ''' Reads the resource as byte pairs, first byte X and second Y, so each coordinate is 0 to 255
    ''' and the resource is expected to have an even length.
    ''' </summary>
    Private Shared Sub InitAll()
        Dim temp As Byte() = My.Resources.ord
        Dim ordlist As New List(Of Point)
        For i As Integer = 0 To temp.Length - 1 Step 2
            ordlist.Add(New Point(CInt(temp(i)), CInt(temp(i + 1))))
        Next i
        _IsoDrawOrder = DirectCast(ordlist.ToArray.Clone, Point())
        ' Set only after the array is assigned, so a later read never gets the pre-load array.
        InitDone = True
    End Sub
    ''' <summary>
    ''' Writes a raw Deflate stream with no GZip header. leaveOpen is True so the MemoryStream
    ''' survives Close, and Close must come before ToArray because it flushes the compressor's last
    ''' block.
    ''' </summary>
    Friend Shared Function CompressGZip(ByVal bytes As Byte()) As Byte()
        Dim temp As Object = New MemoryStream()
        Dim dStream As Object = New DeflateStream(temp, CompressionMode.Compress, True)
        dStream.Write(bytes, 0, bytes.Length)
        dStream.Close()
        Return temp.ToArray
    End Function
    ''' <summary>
    ''' Inflates a raw Deflate stream in 4096-byte chunks until Read returns 0, which marks the end
    ''' of the stream.
    ''' </summary>
    Friend Shared Function DecompressGZip(ByVal bytes As Byte()) As Byte()
        Dim temp As Object = New MemoryStream()
        Dim dStream As Object = New DeflateStream(New MemoryStream(bytes), CompressionMode.Decompress, True)

        Dim buffer As Object = New Byte(&H1000 - 1) {}
        While True
            Dim num As Object = dStream.Read(buffer, 0, buffer.Length)
            If num > 0 Then
                temp.Write(buffer, 0, num)
                Continue While
            End If
            Exit While
        End While

        dStream.Close()
        Return temp.ToArray
    End Function

    ''' <summary>
    ''' Little-endian, low byte first: 0x1234 gives {0x34, 0x12}.
    ''' </summary>
    Friend Shared Function GetBytesFromUShort(ByVal u As UInt16) As Byte()
        Dim temp As Byte
        Dim temp2 As Byte
        temp = CByte(u Mod 256)
        temp2 = CByte(u \ 256)
        Dim rtrn As Byte() = New Byte() {temp, temp2}
        Return rtrn
    End Function
    ''' <summary>
    ''' BitConverter follows the machine's byte order, which is little-endian on the usual
    ''' platforms, matching GetBytesFromUShort.
    ''' </summary>
    Friend Shared Function GetBytesFromShort(ByVal s As Int16) As Byte()
        Return BitConverter.GetBytes(s)
    End Function
    ''' <summary>
    ''' Splits by repeated division from the top byte down, then reverses the order: 0x01020304
    ''' gives {4, 3, 2, 1}.
    ''' </summary>
    Friend Shared Function GetBytesFromUInt(ByVal u As UInt32) As Byte()
        'returned in little-endian notation
        Dim temp3 As Byte
        Dim temp2 As Byte
        Dim temp As Byte
        Dim temp0 As Byte
        Dim [rem] As UInt32 = u
        temp0 = CByte([rem] \ 16777216)
        ' The 16777216L literal makes the product a Long; Byte times Integer would be an Integer
        ' and overflow once the top byte reaches 128.
        [rem] = CUInt([rem] - temp0 * 16777216L)
        temp = CByte([rem] \ 65536)
        [rem] = CUInt([rem] - temp * 65536)
        temp2 = CByte([rem] \ 256)
        [rem] = CUInt([rem] - temp2 * 256)
        temp3 = CByte([rem])
        Dim rtrn As Byte() = New Byte() {temp3, temp2, temp, temp0}
        Return rtrn
    End Function
    ''' <summary>
    ''' Decodes the first length bytes. Codes 0 to 9 become digits, 10 to 35 become A to Z (10 + 55
    ''' = 65), and 36 to 39 become comma, period, hyphen and space. Other codes are dropped.
    ''' Example: {17, 1, 39} gives "H1 ".
    ''' </summary>
    Friend Shared Function GetNameFromBytes(ByVal bytes As Byte(), ByVal length As Integer) As String
        Dim tempstr As String = ""
        For i As Integer = 0 To length - 1
            Select Case bytes(i)
                Case 0 To 9
                    tempstr &= CInt(bytes(i))
                Case 10 To 35
                    tempstr &= Chr(bytes(i) + 55)
                Case 36
                    tempstr &= ","
                Case 37
                    tempstr &= "."
                Case 38
                    tempstr &= "-"
                Case 39
                    tempstr &= " "
            End Select
        Next i
        Return tempstr
    End Function

    ''' <summary>
    ''' Builds 750 runs of 16 empty tiles, which covers all 12000 cells, followed by the terminator
    ''' entry, for 751 entries.
    ''' </summary>
    Friend Shared Function GetNewTileData() As List(Of TileInfo)
        Dim temp As New List(Of TileInfo)
        For i As Integer = 0 To 12000 \ 16 - 1
            temp.Add(New TileInfo(TileType.EmptyLand, 16))
        Next i
        temp.Add(TileInfo.FinalTileInfo)

        Return temp
    End Function
    Friend Shared Function GetNewPostMapData() As List(Of TileInfo)
        Dim temp As New List(Of TileInfo)
        ' This builds 5905 single empty tiles with no terminator entry: with the 751 entries of
        ' GetNewTileData they fill the 13312-byte tail, as GetPostMapData's limit in ToBytes does.
        For i As Integer = 0 To 5904
            temp.Add(New TileInfo(TileType.EmptyLand, 1))
        Next i
        Return temp
    End Function
    ''' <summary>
    ''' Returns exactly limit entries, each holding one tile, read in row-major order from a start
    ''' cell near the camera. If the grid ends first, the list is padded with FinalTileInfo entries.
    ''' tileGrid is only read here.
    ''' </summary>
    Public Shared Function GetPostMapData(ByRef tileGrid As TileType(,), ByVal cameraTLx As Int16, ByVal cameraTLy As Int16, ByVal limit As Integer) As List(Of TileInfo)
        Dim tempdata As New List(Of TileInfo)
        ' Clamps the camera's top-left to x 0 to 88 and y 0 to 72.
        Dim cTempX As Integer = Math.Min(Math.Max(CInt(cameraTLx), 0), 119 - 31)
        Dim cTempY As Integer = Math.Min(Math.Max(CInt(cameraTLy), 0), 99 - 27)
        Dim Current As Integer = 0
        ' The left side equals 11999 minus the start index, so the loop moves the start diagonally
        ' up-left until enough cells lie ahead, or until it reaches (0, 0). Example: limit 5905
        ' and camera (88, 72) gives 3271 at first and 121 more per step. After 22 steps the start
        ' is (66, 50): index 6066, with 5933 cells ahead.
        While (99 - cTempY) * 120 + (119 - cTempX) < limit
            ' Once one axis reaches 0, only the other keeps moving, so each step adds 120 or 1
            ' instead of 121.
            If cTempY > 0 Then cTempY -= 1
            If cTempX > 0 Then cTempX -= 1
            If cTempX = 0 And cTempY = 0 Then Exit While
        End While
        Current = cTempY * 120 + cTempX
        Do While tempdata.Count < limit
            tempdata.Add(New TileInfo(tileGrid(Current Mod 120, Current \ 120), 1))
            Current += 1
            If Current >= 12000 Then Exit Do
        Loop
        Do While tempdata.Count < limit
            tempdata.Add(TileInfo.FinalTileInfo)
        Loop
        Return tempdata
    End Function

    ''' <summary>
    ''' Only the center tile of each building type returns a nonzero value, so a full 3x3 building
    ''' is counted once, not nine times. Values 137 to 148 are matched by their raw number and count
    ''' 20 each.
    ''' </summary>
    Friend Shared Function GetTilePopulation(ByVal typ As TileType) As UInt32
        Select Case typ
            Case CType(137, TileType) To CType(148, TileType)
                Return 20UI
            Case TileType.Commercial_Stage1Low_Center, TileType.Commercial_Stage1Mid_Center, TileType.Commercial_Stage1Upper_Center, TileType.Commercial_Stage1High_Center, _
                 TileType.Industrial_Stage1Low_Center, TileType.Industrial_Stage1High_Center
                Return 160UI
            Case TileType.Residential_Stage1Low_Center, TileType.Residential_Stage1Mid_Center, TileType.Residential_Stage1Upper_Center, TileType.Residential_Stage1High_Center, _
                 TileType.Commercial_Stage2Low_Center, TileType.Commercial_Stage2Mid_Center, TileType.Commercial_Stage2Upper_Center, TileType.Commercial_Stage2High_Center, _
                 TileType.Industrial_Stage2Low_Center, TileType.Industrial_Stage2High_Center
                Return 320UI
            Case TileType.Residential_Stage2Low_Center, TileType.Residential_Stage2Mid_Center, TileType.Residential_Stage2Upper_Center, TileType.Residential_Stage2High_Center, _
                 TileType.Commercial_Stage3Low_Center, TileType.Commercial_Stage3Mid_Center, TileType.Commercial_Stage3Upper_Center, TileType.Commercial_Stage3High_Center, _
                 TileType.Industrial_Stage3Low_Center, TileType.Industrial_Stage3High_Center
                Return 480UI
            Case TileType.Residential_Stage3Low_Center, TileType.Residential_Stage3Mid_Center, TileType.Residential_Stage3Upper_Center, TileType.Residential_Stage3High_Center, _
                 TileType.Commercial_Stage4Low_Center, TileType.Commercial_Stage4Mid_Center, TileType.Commercial_Stage4Upper_Center, TileType.Commercial_Stage4High_Center, _
                 TileType.Industrial_Stage4Low_Center, TileType.Industrial_Stage4High_Center
                Return 640UI
            Case TileType.Residential_Stage4Low_Center, TileType.Residential_Stage4Mid_Center, TileType.Residential_Stage4Upper_Center, TileType.Residential_Stage4High_Center, _
                 TileType.Commercial_Stage5Low_Center, TileType.Commercial_Stage5Mid_Center, TileType.Commercial_Stage5Upper_Center, TileType.Commercial_Stage5High_Center
                Return 800UI
            Case TileType.Residential_TopEW_WestHalf_Center, TileType.Residential_TopEW_EastHalf_Center, TileType.Residential_TopNS_NorthHalf_Center, TileType.Residential_TopNS_SouthHalf_Center, _
                 TileType.Commercial_TopEW_WestHalf_Center, TileType.Commercial_TopEW_EastHalf_Center, TileType.Commercial_TopNS_NorthHalf_Center, TileType.Commercial_TopNS_SouthHalf_Center
                Return 960UI
            Case Else
                Return 0UI
        End Select
    End Function
    ''' <summary>
    ''' Sums every cell. The largest per-tile value is 960, and 960 * 12000 = 11,520,000, which fits
    ''' easily in UInt32.
    ''' </summary>
    Friend Shared Function GetPopulation(ByRef tileGrid As TileType(,)) As UInt32
        Dim total As UInt32 = 0
        For j As Integer = 0 To 99
            For i As Integer = 0 To 119
                total += GetTilePopulation(tileGrid(i, j))
            Next i
        Next j
        Return total
    End Function
    ''' <summary>
    ''' Adds up every byte in a Long and keeps the low 16 bits: {255, 255, 2} sums to 512.
    ''' </summary>
    Friend Shared Function GetChecksum(ByRef bytes As Byte()) As UInt16
        Dim sum As Long = 0
        For i As Integer = 0 To bytes.Length - 1
            sum += bytes(i)
        Next i
        Return CUShort(sum Mod 65536)
    End Function
    ''' <summary>
    ''' A buffer made entirely of 255 bytes is valid only when value is 65535, whatever its byte sum
    ''' is. An empty array also counts as all 255, so it too needs 65535.
    ''' </summary>
    Friend Shared Function ValidateChecksum(ByVal value As UInt16, ByRef bytes As Byte()) As Boolean
        Dim allBlank As Boolean = True
        Dim sum As Long
        For i As Integer = 0 To bytes.Length - 1
            If bytes(i) <> 255 Then allBlank = False
        Next i
        If allBlank Then Return value = 65535
        sum = 0
        For j As Integer = 0 To bytes.Length - 1
            sum += bytes(j)
        Next j
        Return CUShort(sum Mod 65536) = value
    End Function

#Region "tileData packing and unpacking"
    ''' <summary>
    ''' Each entry fills Quantity consecutive cells from current. Values from 32896 up to 33717 are
    ''' packed buildings: subtracting 32768 gives the top-left type, and the nine cells get that
    ''' type plus 0 to 8 in row order. Values of 33718 and above still take up a cell but leave it
    ''' at the default value. Decoding stops after 12000 cells or at the end of the list.
    ''' </summary>
    Friend Shared Function UnpackTileData(ByRef tileData As List(Of TileInfo)) As TileType(,)
        Dim tempgrid(119, 99) As TileType
        Dim current As Integer = 0
        Dim counter As Integer = 0
        Dim queue As New List(Of Integer)
        While current < 12000 And counter < tileData.Count
            For runs As Integer = 1 To tileData(counter).Quantity Step 1
                ' Skips cells already filled by a packed building. A building at index 0 queues 1,
                ' 2, 120, 121, 122, 240, 241 and 242, so the next tile lands at index 3.
                While queue.Contains(current)
                    current += 1
                End While
                If CType(tileData(counter).BaseTile, UInt16) < 33718US Then
                    If CType(tileData(counter).BaseTile, UInt16) >= 32896US Then
                        tempgrid(current Mod 120 + 0, current \ 120 + 0) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 0US, TileType)
                        tempgrid(current Mod 120 + 1, current \ 120 + 0) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 1US, TileType)
                        tempgrid(current Mod 120 + 2, current \ 120 + 0) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 2US, TileType)
                        tempgrid(current Mod 120 + 0, current \ 120 + 1) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 3US, TileType)
                        tempgrid(current Mod 120 + 1, current \ 120 + 1) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 4US, TileType)
                        tempgrid(current Mod 120 + 2, current \ 120 + 1) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 5US, TileType)
                        tempgrid(current Mod 120 + 0, current \ 120 + 2) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 6US, TileType)
                        tempgrid(current Mod 120 + 1, current \ 120 + 2) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 7US, TileType)
                        tempgrid(current Mod 120 + 2, current \ 120 + 2) = DirectCast(CUShort(CUShort(tileData(counter).BaseTile) - 32768) + 8US, TileType)
                        'queue all of these up:
                        queue.Add(current + 1)
                        queue.Add(current + 2)
                        queue.Add(current + 120)
                        queue.Add(current + 121)
                        queue.Add(current + 122)
                        queue.Add(current + 240)
                        queue.Add(current + 241)
                        queue.Add(current + 242)
                    Else
                        tempgrid(current Mod 120, current \ 120) = tileData(counter).BaseTile
                    End If
                End If
                current += 1
            Next runs
            counter += 1
        End While
        Return DirectCast(tempgrid.Clone, TileType(,))
    End Function
    ''' <summary>
    ''' Walks the grid row-major and merges equal neighbouring values into runs of up to 16.
    ''' Example: 40 equal tiles emit 16 when count reaches 17 (restarting at 1), then 16 again, and
    ''' the remaining 8 are written when the value changes or after the loop. A terminator entry
    ''' always ends the list.
    ''' </summary>
    Friend Shared Function PackTileData(ByRef tileGrid As TileType(,)) As List(Of TileInfo)
        Dim btile As TileType
        Dim prevTile As TileType = tileGrid(0, 0)
        Dim count As Integer = 0
        Dim tempData As New List(Of TileInfo)
        ' Points covered by a packed building get no entry of their own; UnpackTileData fills them
        ' from the corner entry.
        Dim toSkip As New List(Of Point)
        For j As Integer = 0 To 99
            For i As Integer = 0 To 119
                If toSkip.Contains(New Point(i, j)) Then Continue For
                ' Only a corner with room for the whole 3x3 block is checked, as IsFullBldg requires.
                If IsBuildingTLCorner(tileGrid(i, j)) AndAlso i <= 117 AndAlso j <= 97 Then
                    'added on 20091111:
                    If IsFullBldg(tileGrid, j * 120 + i) Then
                        ' Adding 32768 marks the corner as standing for the whole block;
                        ' UnpackTileData subtracts it again. The eight other cells are recorded so
                        ' the loop skips them.
                        btile = DirectCast(CUShort(CUShort(tileGrid(i, j)) + 32768US), TileType)
                        toSkip.Add(New Point(i + 1, j + 0)) : toSkip.Add(New Point(i + 2, j + 0))
                        toSkip.Add(New Point(i + 0, j + 1)) : toSkip.Add(New Point(i + 1, j + 1)) : toSkip.Add(New Point(i + 2, j + 1))
                        toSkip.Add(New Point(i + 0, j + 2)) : toSkip.Add(New Point(i + 1, j + 2)) : toSkip.Add(New Point(i + 2, j + 2))
                    Else
                        btile = tileGrid(i, j)
                    End If
                Else
                    btile = tileGrid(i, j)
                End If
                If btile = prevTile Then
                    count += 1
                    ' A 17th equal tile closes a full run of 16, and that tile starts the next run
                    ' with count 1.
                    If count = 17 Then
                        tempData.Add(New TileInfo(btile, 16))
                        count = 1
                    End If
                    Continue For
                Else
                    ' count is 0 only when a packed corner at (0,0) differs from the raw tile in prevTile;
                    ' no run is written then.
                    If count > 0 Then tempData.Add(New TileInfo(prevTile, count))
                    prevTile = btile
                    count = 1
                End If
            Next i
        Next j
        ' Writes the run still open when the loop ends. Math.Max keeps its quantity at least 1.
        tempData.Add(New TileInfo(btile, Math.Max(1, count)))
        tempData.Add(TileInfo.FinalTileInfo)
        Return tempData
    End Function
    ''' <summary>
    ''' pos is a row-major index. The block is full when the eight cells to the right and below hold
    ''' the corner value plus 1 to 8 in row order. The caller must make sure x ≤ 117 and y ≤ 97, or
    ''' the neighbour reads go out of bounds.
    ''' </summary>
    Friend Shared Function IsFullBldg(ByRef tileGrid As TileType(,), ByVal pos As Integer) As Boolean
        Dim tempx As Integer = pos Mod 120
        Dim tempy As Integer = pos \ 120
        Dim temptyp As TileType = tileGrid(tempx, tempy)
        If IsBuildingTLCorner(temptyp) = False Then Return False
        Dim rtrn As Boolean = True
        If CUShort(tileGrid(tempx + 1, tempy + 0)) <> CUShort(temptyp) + 1US Then rtrn = False
        If CUShort(tileGrid(tempx + 2, tempy + 0)) <> CUShort(temptyp) + 2US Then rtrn = False
        If CUShort(tileGrid(tempx + 0, tempy + 1)) <> CUShort(temptyp) + 3US Then rtrn = False
        If CUShort(tileGrid(tempx + 1, tempy + 1)) <> CUShort(temptyp) + 4US Then rtrn = False
        If CUShort(tileGrid(tempx + 2, tempy + 1)) <> CUShort(temptyp) + 5US Then rtrn = False
        If CUShort(tileGrid(tempx + 0, tempy + 2)) <> CUShort(temptyp) + 6US Then rtrn = False
        If CUShort(tileGrid(tempx + 1, tempy + 2)) <> CUShort(temptyp) + 7US Then rtrn = False
        If CUShort(tileGrid(tempx + 2, tempy + 2)) <> CUShort(temptyp) + 8US Then rtrn = False
        Return rtrn
    End Function
    ''' <summary>
    ''' The listed Case branches have empty bodies, so a match falls through End Select to Return
    ''' True; only Case Else returns False.
    ''' </summary>
    Friend Shared Function IsBuildingTLCorner(ByVal typ As TileType) As Boolean
        Select Case typ
            Case TileType.Residential_Undeveloped_TopLeft, TileType.Commercial_Undeveloped_TopLeft, TileType.Industrial_Undeveloped_TopLeft
            Case TileType.Residential_Stage1Low_TopLeft, TileType.Residential_Stage1Mid_TopLeft, TileType.Residential_Stage1Upper_TopLeft, TileType.Residential_Stage1High_TopLeft
            Case TileType.Residential_Stage2Low_TopLeft, TileType.Residential_Stage2Mid_TopLeft, TileType.Residential_Stage2Upper_TopLeft, TileType.Residential_Stage2High_TopLeft
            Case TileType.Residential_Stage3Low_TopLeft, TileType.Residential_Stage3Mid_TopLeft, TileType.Residential_Stage3Upper_TopLeft, TileType.Residential_Stage3High_TopLeft
            Case TileType.Residential_Stage4Low_TopLeft, TileType.Residential_Stage4Mid_TopLeft, TileType.Residential_Stage4Upper_TopLeft, TileType.Residential_Stage4High_TopLeft
            Case TileType.Commercial_Stage1Low_TopLeft, TileType.Commercial_Stage1Mid_TopLeft, TileType.Commercial_Stage1Upper_TopLeft, TileType.Commercial_Stage1High_TopLeft
            Case TileType.Commercial_Stage2Low_TopLeft, TileType.Commercial_Stage2Mid_TopLeft, TileType.Commercial_Stage2Upper_TopLeft, TileType.Commercial_Stage2High_TopLeft
            Case TileType.Commercial_Stage3Low_TopLeft, TileType.Commercial_Stage3Mid_TopLeft, TileType.Commercial_Stage3Upper_TopLeft, TileType.Commercial_Stage3High_TopLeft
            Case TileType.Commercial_Stage4Low_TopLeft, TileType.Commercial_Stage4Mid_TopLeft, TileType.Commercial_Stage4Upper_TopLeft, TileType.Commercial_Stage4High_TopLeft
            Case TileType.Commercial_Stage5Low_TopLeft, TileType.Commercial_Stage5Mid_TopLeft, TileType.Commercial_Stage5Upper_TopLeft, TileType.Commercial_Stage5High_TopLeft
            Case TileType.Industrial_Stage1Low_TopLeft, TileType.Industrial_Stage1High_TopLeft
            Case TileType.Industrial_Stage2Low_TopLeft, TileType.Industrial_Stage2High_TopLeft
            Case TileType.Industrial_Stage3Low_TopLeft, TileType.Industrial_Stage3High_TopLeft
            Case TileType.Industrial_Stage4Low_TopLeft, TileType.Industrial_Stage4High_TopLeft
            Case TileType.PoliceStation_TopLeft, TileType.FireDepartment_TopLeft
            Case TileType.MayorsHouse_Stage1_TopLeft, TileType.MayorsHouse_Stage2_TopLeft, TileType.MayorsHouse_Stage3_TopLeft, TileType.MayorsHouse_Stage4_TopLeft
            Case TileType.Bank_TopLeft, TileType.AmusementPark_TopLeft, TileType.Zoo_TopLeft, TileType.Casino_TopLeft, TileType.PoliceHQ_TopLeft, TileType.FireHQ_TopLeft
            Case TileType.Fountain_TopLeft, TileType.MarioStatue_TopLeft, TileType.Expo_TopLeft, TileType.Windmill_TopLeft, TileType.Library_TopLeft, TileType.LargePark_TopLeft, TileType.TrainStation_TopLeft
            Case TileType.Residential_TopEW_WestHalf_TopLeft, TileType.Residential_TopEW_EastHalf_TopLeft, TileType.Residential_TopNS_NorthHalf_TopLeft, TileType.Residential_TopNS_SouthHalf_TopLeft
            Case TileType.Commercial_TopEW_WestHalf_TopLeft, TileType.Commercial_TopEW_EastHalf_TopLeft, TileType.Commercial_TopNS_NorthHalf_TopLeft, TileType.Commercial_TopNS_SouthHalf_TopLeft
            Case Else : Return False
        End Select
        Return True
    End Function
#End Region
End Class
