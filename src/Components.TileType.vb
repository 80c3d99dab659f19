Partial Public Class Components

    ''' <summary>
    ''' This is every map tile number, each with a System.ComponentModel.Description label for
    ''' display. The values are set explicitly, so the numbers define each tile, not the order of
    ''' these lines. Single tiles use 0 to 957. The &amp;H8000 bit is reserved for whole-building
    ''' members, so no single tile number may reach 32768 or it would collide with that flag.
    ''' Numbers such as 63, 79, 95, 111 and 862 to 867 have no member. Casting one still gives a
    ''' TileType, but Enum.IsDefined returns False for it and ToString returns the bare number.
    ''' </summary>
    Public Enum TileType As UInt16
        ''' <summary>
        ''' Zero is the default of any TileType field or array element, so a newly allocated map
        ''' reads as empty land until it is filled.
        ''' </summary>
        <System.ComponentModel.Description("Empty Land")> EmptyLand = 0
        ''' <summary>
        ''' Water_NoCoast_A at 1 is the first water value, right after EmptyLand at 0. The water
        ''' members run from 1 to 19 with no gap, so a test for any water tile is 1 to 19 inclusive,
        ''' and a test for open water alone is 1 to 3.
        ''' </summary>
        <System.ComponentModel.Description("Water A (No coast)")> Water_NoCoast_A = 1
        ''' <summary>
        ''' The open-water variants are lettered A, B and C, but the coast rings after them are
        ''' lettered only A and B. A letter alone therefore does not tell which coast set goes with
        ''' a given open-water tile.
        ''' </summary>
        <System.ComponentModel.Description("Water B (No coast)")> Water_NoCoast_B = 2
        ''' <summary>
        ''' Water_NoCoast_C at 3 has no coast ring of its own, because 4 to 11 are set A and 12 to
        ''' 19 are set B. No offset rule gives a C coast tile.
        ''' </summary>
        <System.ComponentModel.Description("Water C (No coast)")> Water_NoCoast_C = 3
        ''' <summary>
        ''' Each coast set is a 3x3 ring in row order with the center left out: NW, N, NE, W, E, SW,
        ''' S, SE. The no-coast tiles 1 to 3 fill the center role. Set B repeats the order 8 higher,
        ''' so Water_CoastS_B = 10 + 8 = 18.
        ''' </summary>
        <System.ComponentModel.Description("Water A (NW coast)")> Water_CoastNW_A = 4
        ''' <summary>
        ''' N coast is ring position 1 in each set, so it is 4 + 1 = 5 in set A and 12 + 1 = 13 in
        ''' set B. The pure compass sides N, W, E and S take ring positions 1, 3, 4 and 6.
        ''' </summary>
        <System.ComponentModel.Description("Water A (N coast)")> Water_CoastN_A = 5
        ''' <summary>
        ''' NE closes the top row of the ring at position 2. The three top-row pieces NW, N and NE
        ''' are 4, 5 and 6 in set A, consecutive like the top row of a 3x3 block.
        ''' </summary>
        <System.ComponentModel.Description("Water A (NE coast)")> Water_CoastNE_A = 6
        ''' <summary>
        ''' W and E sit at ring positions 3 and 4 because the center is left out. In the forest sets
        ''' the center takes offset 4 and E moves to 5, so matching directions have different
        ''' offsets from E onward: Water_CoastE_A is 4 + 4 = 8 but Forest_EdgeE_A is 20 + 5 = 25.
        ''' </summary>
        <System.ComponentModel.Description("Water A (W coast)")> Water_CoastW_A = 7
        ''' <summary>
        ''' Water_CoastE_A at 8 is ring position 4. The bottom row SW, S, SE follows at positions 5
        ''' to 7, which is 9 to 11 in set A and 17 to 19 in set B.
        ''' </summary>
        <System.ComponentModel.Description("Water A (E coast)")> Water_CoastE_A = 8
        <System.ComponentModel.Description("Water A (SW coast)")> Water_CoastSW_A = 9
        <System.ComponentModel.Description("Water A (S coast)")> Water_CoastS_A = 10
        ''' <summary>
        ''' Water_CoastSE_A at 11 is ring position 7, the last one. A position computed above 7
        ''' belongs to the next set, not to this ring.
        ''' </summary>
        <System.ComponentModel.Description("Water A (SE coast)")> Water_CoastSE_A = 11
        ''' <summary>
        ''' Set B starts at 12 = 4 + 8, directly after set A's SE coast at 11. The two rings form
        ''' one run from 4 to 19 with no spacer between them.
        ''' </summary>
        <System.ComponentModel.Description("Water B (NW coast)")> Water_CoastNW_B = 12
        <System.ComponentModel.Description("Water B (N coast)")> Water_CoastN_B = 13
        ''' <summary>
        ''' Water_CoastNE_B at 14 = 6 + 8. Moving any coast piece between set A and set B is + 8 or
        ''' - 8, and the direction is kept.
        ''' </summary>
        <System.ComponentModel.Description("Water B (NE coast)")> Water_CoastNE_B = 14
        ''' <summary>
        ''' To decode any coast tile, subtract 4 and split by 8. For 15, 15 - 4 = 11, 11 \ 8 = 1
        ''' gives set B, and 11 Mod 8 = 3 gives the W coast, which is this member.
        ''' </summary>
        <System.ComponentModel.Description("Water B (W coast)")> Water_CoastW_B = 15
        <System.ComponentModel.Description("Water B (E coast)")> Water_CoastE_B = 16
        <System.ComponentModel.Description("Water B (SW coast)")> Water_CoastSW_B = 17
        <System.ComponentModel.Description("Water B (S coast)")> Water_CoastS_B = 18
        ''' <summary>
        ''' Water_CoastSE_B at 19 is the last water member, and the first forest tile follows at 20.
        ''' A coast-only test is therefore 4 to 19 inclusive.
        ''' </summary>
        <System.ComponentModel.Description("Water B (SE coast)")> Water_CoastSE_B = 19
        ''' <summary>
        ''' Unlike water, each forest set covers the full 3x3 in row order including the center,
        ''' which is the NoEdge tile at offset 4. So each set has nine tiles, and set B is set A +
        ''' 9, for example Forest_EdgeE_B = 25 + 9 = 34.
        ''' </summary>
        <System.ComponentModel.Description("Forest A (NW edge)")> Forest_EdgeNW_A = 20
        ''' <summary>
        ''' Forest offsets run NW, N, NE, W, center, E, SW, S, SE, so offset \ 3 gives the row (0 to
        ''' 2) and offset Mod 3 gives the column (0 to 2). The N edge at offset 1 is row 0, column
        ''' 1, and the center at offset 4 is row 1, column 1.
        ''' </summary>
        <System.ComponentModel.Description("Forest A (N edge)")> Forest_EdgeN_A = 21
        <System.ComponentModel.Description("Forest A (NE edge)")> Forest_EdgeNE_A = 22
        ''' <summary>
        ''' Forest_EdgeW_A at 23 has offset 3, which is row 1 and column 0. The W and E edges are
        ''' offsets 3 and 5, on either side of the center at 4.
        ''' </summary>
        <System.ComponentModel.Description("Forest A (W edge)")> Forest_EdgeW_A = 23
        ''' <summary>
        ''' Forest_NoEdge_A at 24 is 20 + 4, the same offset as the center of every 3x3 building
        ''' block. The forest sets follow the same row order as the 3x3 buildings.
        ''' </summary>
        <System.ComponentModel.Description("Forest A (No edge)")> Forest_NoEdge_A = 24
        ''' <summary>
        ''' Forest_EdgeE_A at 25 has offset 5: row 5 \ 3 = 1 and column 5 Mod 3 = 2, the east side
        ''' of the middle row.
        ''' </summary>
        <System.ComponentModel.Description("Forest A (E edge)")> Forest_EdgeE_A = 25
        <System.ComponentModel.Description("Forest A (SW edge)")> Forest_EdgeSW_A = 26
        <System.ComponentModel.Description("Forest A (S edge)")> Forest_EdgeS_A = 27
        ''' <summary>
        ''' Forest_EdgeSE_A at 28 is offset 8, row 2 and column 2, the last tile of set A. Set B
        ''' follows at 29 without a gap, so every forest tile lies in 20 to 37.
        ''' </summary>
        <System.ComponentModel.Description("Forest A (SE edge)")> Forest_EdgeSE_A = 28
        <System.ComponentModel.Description("Forest B (NW edge)")> Forest_EdgeNW_B = 29
        <System.ComponentModel.Description("Forest B (N edge)")> Forest_EdgeN_B = 30
        ''' <summary>
        ''' Decoding Forest_EdgeNE_B at 31: 31 - 20 = 11, 11 \ 9 = 1 gives set B, and 11 Mod 9 = 2
        ''' gives the NE corner, row 0 and column 2.
        ''' </summary>
        <System.ComponentModel.Description("Forest B (NE edge)")> Forest_EdgeNE_B = 31
        <System.ComponentModel.Description("Forest B (W edge)")> Forest_EdgeW_B = 32
        ''' <summary>
        ''' Forest_NoEdge_B at 33 is 24 + 9. The two no-edge tiles are the only forest pieces whose
        ''' (tile - 20) Mod 9 is 4.
        ''' </summary>
        <System.ComponentModel.Description("Forest B (No edge)")> Forest_NoEdge_B = 33
        ''' <summary>
        ''' To decode any forest tile, subtract 20 and split by 9. For 34, 34 - 20 = 14, 14 \ 9 = 1
        ''' gives set B, and 14 Mod 9 = 5 gives the E edge, which is this member.
        ''' </summary>
        <System.ComponentModel.Description("Forest B (E edge)")> Forest_EdgeE_B = 34
        <System.ComponentModel.Description("Forest B (SW edge)")> Forest_EdgeSW_B = 35
        <System.ComponentModel.Description("Forest B (S edge)")> Forest_EdgeS_B = 36
        ''' <summary>
        ''' Forest_EdgeSE_B at 37 = 20 + 17 ends the forest members: two sets of nine end at offset
        ''' 17, and 38 starts the small park tiles.
        ''' </summary>
        <System.ComponentModel.Description("Forest B (SE edge)")> Forest_EdgeSE_B = 37
        ''' <summary>
        ''' The small park tiles are single tiles with no multi-tile building or whole-building
        ''' member.
        ''' </summary>
        <System.ComponentModel.Description("Small Park (No tree)")> SmallPark_NoTree = 38
        ''' <summary>
        ''' The park tiles are the adjacent numbers 38 and 39, so a park test is 38 to 39 inclusive.
        ''' Because 38 is even, the tree variant differs from the treeless one only in the lowest
        ''' bit: 38 Or 1 = 39.
        ''' </summary>
        <System.ComponentModel.Description("Small Park (With tree)")> SmallPark_Tree = 39
        ''' <summary>
        ''' The rubble tiles are eight single variants, A to H, numbered 40 to 47.
        ''' </summary>
        <System.ComponentModel.Description("Rubble A")> Rubble_A = 40
        ''' <summary>
        ''' The rubble variant index is tile - 40, from 0 for A to 7 for H. Rubble_B at 41 is index
        ''' 1, and variant k is 40 + k for k from 0 to 7.
        ''' </summary>
        <System.ComponentModel.Description("Rubble B")> Rubble_B = 41
        ''' <summary>
        ''' Rubble_C at 42 is index 2, so rubble letters and indexes line up as A = 0 through H = 7.
        ''' </summary>
        <System.ComponentModel.Description("Rubble C")> Rubble_C = 42
        <System.ComponentModel.Description("Rubble D")> Rubble_D = 43
        <System.ComponentModel.Description("Rubble E")> Rubble_E = 44
        ''' <summary>
        ''' Rubble_F at 45 is 40 + 5. A variant index of 8 or more would land on the road block at
        ''' 48, not on more rubble.
        ''' </summary>
        <System.ComponentModel.Description("Rubble F")> Rubble_F = 45
        <System.ComponentModel.Description("Rubble G")> Rubble_G = 46
        ''' <summary>
        ''' Rubble_H at 47 ends the rubble run. All eight share 40 \ 8 = 47 \ 8 = 5, so the rubble
        ''' group fills exactly one block of eight that starts on a multiple of 8.
        ''' </summary>
        <System.ComponentModel.Description("Rubble H")> Rubble_H = 47
        ''' <summary>
        ''' The road tiles come in three blocks of 16, one per traffic level, starting at 48 (none),
        ''' 64 (low) and 80 (high). Within a block the offsets are as follows. 0-1 are water
        ''' crossings EW and NS. 2-3 are straight lines EW and NS. 4-7 are corners SW, NW, NE, SE.
        ''' 8-11 are tees S, W, N, E. 12 is the cross. 13-14 are power line crossings. 15 has no
        ''' member. So the same road piece one traffic level up is 16 higher: Road_TeeW is 57, 73 at
        ''' low traffic and 89 at high.
        ''' </summary>
        <System.ComponentModel.Description("Road/Water (EW line)")> Road_LineEW_Water = 48
        ''' <summary>
        ''' The water crossings take offsets 0 and 1 of each road block. Road_LineNS_Water at 49 has
        ''' copies at 65 for low traffic and 81 for high, each 16 higher.
        ''' </summary>
        <System.ComponentModel.Description("Road/Water (NS line)")> Road_LineNS_Water = 49
        ''' <summary>
        ''' Straight lines take offsets 2 and 3. In every pair of EW and NS pieces of the same kind
        ''' the EW piece comes first and the NS piece is one higher: 48 and 49, 50 and 51, 61 and
        ''' 62.
        ''' </summary>
        <System.ComponentModel.Description("Road (EW line) (No traffic)")> Road_LineEW = 50
        ''' <summary>
        ''' Road_LineNS at 51 is offset 3. Its low and high traffic copies are 51 + 16 = 67 and 51 +
        ''' 32 = 83.
        ''' </summary>
        <System.ComponentModel.Description("Road (NS line) (No traffic)")> Road_LineNS = 51
        ''' <summary>
        ''' Corners take offsets 4 to 7 in the order SW, NW, NE, SE, which goes clockwise starting
        ''' at SW. The first corner of each block is its start + 4: 52, 68 and 84.
        ''' </summary>
        <System.ComponentModel.Description("Road (SW corner) (No traffic)")> Road_CornerSW = 52
        ''' <summary>
        ''' Road_CornerNW at 53 is offset 5. As in every block, NW is one after SW and one before
        ''' NE.
        ''' </summary>
        <System.ComponentModel.Description("Road (NW corner) (No traffic)")> Road_CornerNW = 53
        ''' <summary>
        ''' Road_CornerNE at 54 is offset 6. At low traffic it is 54 + 16 = 70 and at high traffic
        ''' 54 + 32 = 86.
        ''' </summary>
        <System.ComponentModel.Description("Road (NE corner) (No traffic)")> Road_CornerNE = 54
        <System.ComponentModel.Description("Road (SE corner) (No traffic)")> Road_CornerSE = 55
        ''' <summary>
        ''' Tees take offsets 8 to 11 in the order S, W, N, E, again clockwise. Road_TeeS at 56 is
        ''' 48 + 8, and the tee at offset k is 48 + k at no traffic.
        ''' </summary>
        <System.ComponentModel.Description("Road (S tee) (No traffic)")> Road_TeeS = 56
        <System.ComponentModel.Description("Road (W tee) (No traffic)")> Road_TeeW = 57
        ''' <summary>
        ''' Road_TeeN at 58 is offset 10, two after TeeS at offset 8. Opposite tees are always 2
        ''' apart (W 9 and E 11), and so are opposite corners (SW 4 and NE 6, NW 5 and SE 7).
        ''' </summary>
        <System.ComponentModel.Description("Road (N tee) (No traffic)")> Road_TeeN = 58
        <System.ComponentModel.Description("Road (E tee) (No traffic)")> Road_TeeE = 59
        ''' <summary>
        ''' The cross is offset 12 in each road block, at 60, 76 and 92. Decoding 76 gives (76 - 48)
        ''' \ 16 = 1, low traffic, and (76 - 48) Mod 16 = 12, the cross.
        ''' </summary>
        <System.ComponentModel.Description("Road (Cross) (No traffic)")> Road_4WayCross = 60
        ''' <summary>
        ''' Offsets 13 and 14 hold the road-and-power crossings. The power line block has no road
        ''' crossing of its own, so a tile where a road meets a power line is always a road member
        ''' and always carries a traffic level.
        ''' </summary>
        <System.ComponentModel.Description("Road/PowerLine (EW line) (No traffic)")> Road_LineEW_PowerLine = 61
        ''' <summary>
        ''' Offset 15 of each road block, at 63, 79 and 95, has no member. A loop from a block start
        ''' to start + 15 therefore meets one undefined value per block.
        ''' </summary>
        <System.ComponentModel.Description("Road/PowerLine (NS line) (No traffic)")> Road_LineNS_PowerLine = 62
        ''' <summary>
        ''' The low-traffic block starts at 64 = 48 + 16, so a road tile's traffic level is (tile -
        ''' 48) \ 16: 0 for none, 1 for low, 2 for high.
        ''' </summary>
        <System.ComponentModel.Description("Road/Water (EW line) (Low traffic)")> Road_LineEW_Water_LowTraffic = 64
        <System.ComponentModel.Description("Road/Water (NS line) (Low traffic)")> Road_LineNS_Water_LowTraffic = 65
        ''' <summary>
        ''' Road_LineEW_LowTraffic at 66 is 50 + 16. Dropping one traffic level is - 16, which stays
        ''' on a road tile only when starting from the low or high block.
        ''' </summary>
        <System.ComponentModel.Description("Road (EW line) (Low traffic)")> Road_LineEW_LowTraffic = 66
        <System.ComponentModel.Description("Road (NS line) (Low traffic)")> Road_LineNS_LowTraffic = 67
        ''' <summary>
        ''' Road_CornerSW_LowTraffic at 68: (68 - 48) Mod 16 = 4, the same corner offset as
        ''' Road_CornerSW at 52.
        ''' </summary>
        <System.ComponentModel.Description("Road (SW corner) (Low traffic)")> Road_CornerSW_LowTraffic = 68
        <System.ComponentModel.Description("Road (NW corner) (Low traffic)")> Road_CornerNW_LowTraffic = 69
        ''' <summary>
        ''' Road_CornerNE_LowTraffic at 70 = 48 + 16 + 6, which is block 1 and offset 6.
        ''' </summary>
        <System.ComponentModel.Description("Road (NE corner) (Low traffic)")> Road_CornerNE_LowTraffic = 70
        <System.ComponentModel.Description("Road (SE corner) (Low traffic)")> Road_CornerSE_LowTraffic = 71
        ''' <summary>
        ''' Road_TeeS_LowTraffic at 72 = 56 + 16. The piece offset (72 - 48) Mod 16 = 8 does not
        ''' change with the traffic level.
        ''' </summary>
        <System.ComponentModel.Description("Road (S tee) (Low traffic)")> Road_TeeS_LowTraffic = 72
        <System.ComponentModel.Description("Road (W tee) (Low traffic)")> Road_TeeW_LowTraffic = 73
        <System.ComponentModel.Description("Road (N tee) (Low traffic)")> Road_TeeN_LowTraffic = 74
        ''' <summary>
        ''' Road_TeeE_LowTraffic at 75 has offset 11, the last tee of its block. The cross follows
        ''' at 76.
        ''' </summary>
        <System.ComponentModel.Description("Road (E tee) (Low traffic)")> Road_TeeE_LowTraffic = 75
        <System.ComponentModel.Description("Road (Cross) (Low traffic)")> Road_4WayCross_LowTraffic = 76
        ''' <summary>
        ''' Road_LineEW_PowerLine_LowTraffic at 77 = 61 + 16. The power line crossings get traffic
        ''' copies like every other road piece.
        ''' </summary>
        <System.ComponentModel.Description("Road/PowerLine (EW line) (Low traffic)")> Road_LineEW_PowerLine_LowTraffic = 77
        <System.ComponentModel.Description("Road/PowerLine (NS line) (Low traffic)")> Road_LineNS_PowerLine_LowTraffic = 78
        ''' <summary>
        ''' The high-traffic block starts at 80 = 48 + 2 * 16, and its water crossings keep offsets
        ''' 0 and 1.
        ''' </summary>
        <System.ComponentModel.Description("Road/Water (EW line) (High traffic)")> Road_LineEW_Water_HighTraffic = 80
        <System.ComponentModel.Description("Road/Water (NS line) (High traffic)")> Road_LineNS_Water_HighTraffic = 81
        ''' <summary>
        ''' Road_LineEW_HighTraffic at 82 = 50 + 32. Removing all traffic from any road tile is 48 +
        ''' (tile - 48) Mod 16, here 48 + (34 Mod 16) = 48 + 2 = 50.
        ''' </summary>
        <System.ComponentModel.Description("Road (EW line) (High traffic)")> Road_LineEW_HighTraffic = 82
        <System.ComponentModel.Description("Road (NS line) (High traffic)")> Road_LineNS_HighTraffic = 83
        <System.ComponentModel.Description("Road (SW corner) (High traffic)")> Road_CornerSW_HighTraffic = 84
        ''' <summary>
        ''' Road_CornerNW_HighTraffic at 85 = 53 + 32. Its no-traffic piece is 48 + (85 - 48) Mod 16
        ''' = 48 + 5 = 53.
        ''' </summary>
        <System.ComponentModel.Description("Road (NW corner) (High traffic)")> Road_CornerNW_HighTraffic = 85
        <System.ComponentModel.Description("Road (NE corner) (High traffic)")> Road_CornerNE_HighTraffic = 86
        <System.ComponentModel.Description("Road (SE corner) (High traffic)")> Road_CornerSE_HighTraffic = 87
        <System.ComponentModel.Description("Road (S tee) (High traffic)")> Road_TeeS_HighTraffic = 88
        ''' <summary>
        ''' Adding 16 to a high-traffic tile does not fail but lands in the power line block:
        ''' Road_TeeW_HighTraffic 89 + 16 = 105, which is PowerLine_TeeW. Raising the traffic level
        ''' must stop at the high block.
        ''' </summary>
        <System.ComponentModel.Description("Road (W tee) (High traffic)")> Road_TeeW_HighTraffic = 89
        <System.ComponentModel.Description("Road (N tee) (High traffic)")> Road_TeeN_HighTraffic = 90
        <System.ComponentModel.Description("Road (E tee) (High traffic)")> Road_TeeE_HighTraffic = 91
        ''' <summary>
        ''' Road_4WayCross_HighTraffic at 92 decodes back with (92 - 48) \ 16 = 2, high traffic, and
        ''' (92 - 48) Mod 16 = 12, the cross.
        ''' </summary>
        <System.ComponentModel.Description("Road (Cross) (High traffic)")> Road_4WayCross_HighTraffic = 92
        <System.ComponentModel.Description("Road/PowerLine (EW line) (High traffic)")> Road_LineEW_PowerLine_HighTraffic = 93
        ''' <summary>
        ''' 94 is the last road member and 95 has no member. A road range test of 48 to 94 also
        ''' takes in the undefined 63 and 79.
        ''' </summary>
        <System.ComponentModel.Description("Road/PowerLine (NS line) (High traffic)")> Road_LineNS_PowerLine_HighTraffic = 94
        ''' <summary>
        ''' The power line tiles use the same 16-slot offsets starting at 96, with 109-110 as the
        ''' rail crossings. Power line offset 2 is 98 and road offset 2 is 50, so corresponding
        ''' pieces differ by 48 from the no-traffic road block.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine/Water (EW line)")> PowerLine_LineEW_Water = 96
        ''' <summary>
        ''' PowerLine_LineNS_Water at 97 is offset 1 of its block, the same offset as
        ''' Road_LineNS_Water at 49.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine/Water (NS line)")> PowerLine_LineNS_Water = 97
        ''' <summary>
        ''' To turn a road piece into the power line piece of the same shape, take (tile - 48) Mod
        ''' 16 and add 96. Road_TeeW_LowTraffic 73 gives 25 Mod 16 = 9, and 96 + 9 = 105,
        ''' PowerLine_TeeW. This holds only for offsets 0 to 12.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (EW line)")> PowerLine_LineEW = 98
        ''' <summary>
        ''' PowerLine_LineNS at 99 = 51 + 48, offset 3, matching the NS road line.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (NS line)")> PowerLine_LineNS = 99
        ''' <summary>
        ''' PowerLine_CornerSW at 100 is offset 4, like the road corners, and the four power line
        ''' corners run from 100 to 103.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (SW corner)")> PowerLine_CornerSW = 100
        <System.ComponentModel.Description("PowerLine (NW corner)")> PowerLine_CornerNW = 101
        ''' <summary>
        ''' PowerLine_CornerNE at 102 is offset 6, two after SW at 100, the same spacing as the road
        ''' corners 52 and 54.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (NE corner)")> PowerLine_CornerNE = 102
        <System.ComponentModel.Description("PowerLine (SE corner)")> PowerLine_CornerSE = 103
        ''' <summary>
        ''' The power line tees at 104 to 107 keep the S, W, N, E order, so offset 9 is the W tee in
        ''' both blocks: 57 and 105.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (S tee)")> PowerLine_TeeS = 104
        <System.ComponentModel.Description("PowerLine (W tee)")> PowerLine_TeeW = 105
        ''' <summary>
        ''' PowerLine_TeeN at 106 = 58 + 48, the N tee at offset 10 in both blocks.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (N tee)")> PowerLine_TeeN = 106
        <System.ComponentModel.Description("PowerLine (E tee)")> PowerLine_TeeE = 107
        ''' <summary>
        ''' PowerLine_4WayCross at 108 is offset 12, matching Road_4WayCross at 60 = 108 - 48.
        ''' </summary>
        <System.ComponentModel.Description("PowerLine (Cross)")> PowerLine_4WayCross = 108
        ''' <summary>
        ''' At offsets 13 and 14 the road block holds power line crossings, but this block holds
        ''' rail crossings. So 61 + 48 = 109 gives Rail_LineEW_PowerLine, a different crossing, and
        ''' the shape-keeping rule stops at offset 12.
        ''' </summary>
        <System.ComponentModel.Description("Rail/PowerLine (EW line)")> Rail_LineEW_PowerLine = 109
        ''' <summary>
        ''' A tile where rail meets a power line is always a member of this block, since the rail
        ''' block has no power line crossing. Offset 15 here, 111, has no member.
        ''' </summary>
        <System.ComponentModel.Description("Rail/PowerLine (NS line)")> Rail_LineNS_PowerLine = 110
        ''' <summary>
        ''' The rail tiles use the same offsets again, starting at 112, with 125-126 as the road
        ''' crossings. A rail piece is 16 above the matching power line piece, for example
        ''' Rail_CornerNE 118 against PowerLine_CornerNE 102.
        ''' </summary>
        <System.ComponentModel.Description("Rail/Water (EW line)")> Rail_LineEW_Water = 112
        ''' <summary>
        ''' Rail_LineNS_Water at 113 = 97 + 16 = 49 + 64. The water crossings keep offsets 0 and 1
        ''' in all five 16-slot blocks from 48 to 127.
        ''' </summary>
        <System.ComponentModel.Description("Rail/Water (NS line)")> Rail_LineNS_Water = 113
        ''' <summary>
        ''' Any tile from 48 to 127 splits into block (tile - 48) \ 16 and offset (tile - 48) Mod
        ''' 16. Blocks 0 to 2 are the road traffic levels, 3 is power line and 4 is rail. For 114,
        ''' 66 \ 16 = 4 and 66 Mod 16 = 2, the EW rail line.
        ''' </summary>
        <System.ComponentModel.Description("Rail (EW line)")> Rail_LineEW = 114
        <System.ComponentModel.Description("Rail (NS line)")> Rail_LineNS = 115
        ''' <summary>
        ''' The rail corners at 116 to 119 keep the SW, NW, NE, SE order, so the corner at offset k
        ''' is 112 + k for k from 4 to 7.
        ''' </summary>
        <System.ComponentModel.Description("Rail (SW corner)")> Rail_CornerSW = 116
        <System.ComponentModel.Description("Rail (NW corner)")> Rail_CornerNW = 117
        ''' <summary>
        ''' Rail_CornerNE at 118 = 102 + 16 = 54 + 64. The same corner sits at offset 6 in every one
        ''' of the five blocks.
        ''' </summary>
        <System.ComponentModel.Description("Rail (NE corner)")> Rail_CornerNE = 118
        <System.ComponentModel.Description("Rail (SE corner)")> Rail_CornerSE = 119
        ''' <summary>
        ''' Rail_TeeS at 120 is offset 8, like Road_TeeS at 56 and PowerLine_TeeS at 104.
        ''' </summary>
        <System.ComponentModel.Description("Rail (S tee)")> Rail_TeeS = 120
        <System.ComponentModel.Description("Rail (W tee)")> Rail_TeeW = 121
        ''' <summary>
        ''' Rail_TeeN at 122 = 112 + 10, two after the S tee, keeping opposite tees 2 apart.
        ''' </summary>
        <System.ComponentModel.Description("Rail (N tee)")> Rail_TeeN = 122
        <System.ComponentModel.Description("Rail (E tee)")> Rail_TeeE = 123
        ''' <summary>
        ''' Rail_4WayCross at 124 = 112 + 12, the cross offset shared by all five blocks.
        ''' </summary>
        <System.ComponentModel.Description("Rail (Cross)")> Rail_4WayCross = 124
        ''' <summary>
        ''' Rail_LineEW_Road and Rail_LineNS_Road have no traffic variants. The road-and-power
        ''' crossings, by contrast, have one copy per traffic level, at 61, 77 and 93 for EW.
        ''' </summary>
        <System.ComponentModel.Description("Rail/Road (EW line)")> Rail_LineEW_Road = 125
        ''' <summary>
        ''' Each pair of line kinds meets in exactly one block: road with power at offsets 13 and 14
        ''' of the road blocks, power with rail at 109 and 110, and rail with road at 125 and 126.
        ''' </summary>
        <System.ComponentModel.Description("Rail/Road (NS line)")> Rail_LineNS_Road = 126
        ''' <summary>
        ''' Fire takes offset 15 of the rail block, the slot that has no member in the road and
        ''' power line blocks. Code that treats 112 to 127 as rail would count Fire as rail, so the
        ''' rail range ends at 126.
        ''' </summary>
        <System.ComponentModel.Description("Fire")> Fire = 127
        ''' <summary>
        ''' Each 3x3 building takes nine consecutive numbers in row order, starting with TopLeft.
        ''' The "(Tile col,row)" in a label is 1-based, column first. Its number is TopLeft +
        ''' (row-1)*3 + (col-1). For example, R Undeveloped (Tile 2,3) = 128 + 2*3 + 1 = 135. Only
        ''' the TopLeft label has the long name and no tile position. The other eight use a short
        ''' prefix.
        ''' </summary>
        <System.ComponentModel.Description("Residential Undeveloped")> Residential_Undeveloped_TopLeft = 128
        ''' <summary>
        ''' A 3x3 tile decodes by running the rule backwards: offset = tile - TopLeft, column =
        ''' offset Mod 3 + 1, row = offset \ 3 + 1. For 129, offset 1 gives Tile 2,1.
        ''' </summary>
        <System.ComponentModel.Description("R Undeveloped (Tile 2,1)")> Residential_Undeveloped_TopCenter = 129
        ''' <summary>
        ''' Tile 3,1 at 130 is offset 2: 2 Mod 3 + 1 = 3 and 2 \ 3 + 1 = 1.
        ''' </summary>
        <System.ComponentModel.Description("R Undeveloped (Tile 3,1)")> Residential_Undeveloped_TopRight = 130
        <System.ComponentModel.Description("R Undeveloped (Tile 1,2)")> Residential_Undeveloped_CenterLeft = 131
        ''' <summary>
        ''' The center of any 3x3 block is TopLeft + 4, here 128 + 4 = 132. The four corners are
        ''' TopLeft + 0, 2, 6 and 8.
        ''' </summary>
        <System.ComponentModel.Description("R Undeveloped (Tile 2,2)")> Residential_Undeveloped_Center = 132
        <System.ComponentModel.Description("R Undeveloped (Tile 3,2)")> Residential_Undeveloped_CenterRight = 133
        ''' <summary>
        ''' Tile 1,3 at 134 is offset 6, the first tile of the bottom row. The three rows of a 3x3
        ''' block start at offsets 0, 3 and 6.
        ''' </summary>
        <System.ComponentModel.Description("R Undeveloped (Tile 1,3)")> Residential_Undeveloped_BottomLeft = 134
        <System.ComponentModel.Description("R Undeveloped (Tile 2,3)")> Residential_Undeveloped_BottomCenter = 135
        ''' <summary>
        ''' 136 = 128 + 8 ends the undeveloped block, and the Stage 0 houses follow at 137 with no
        ''' gap.
        ''' </summary>
        <System.ComponentModel.Description("R Undeveloped (Tile 3,3)")> Residential_Undeveloped_BottomRight = 136
        ''' <summary>
        ''' These twelve houses are single tiles, four density classes times variants A, B and C.
        ''' They carry no tile position and have no whole-building member.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 Low House A")> Residential_Stage0LowHouse_A = 137
        ''' <summary>
        ''' A Stage 0 house number is 137 + class * 3 + variant, with class 0 Low, 1 Mid, 2 Upper, 3
        ''' High and variant 0 A, 1 B, 2 C. Upper B is 137 + 6 + 1 = 144.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 Low House B")> Residential_Stage0LowHouse_B = 138
        <System.ComponentModel.Description("Residential Stage 0 Low House C")> Residential_Stage0LowHouse_C = 139
        ''' <summary>
        ''' Mid houses start at 140 = 137 + 3. The Stage 0 classes are 3 apart, not 36 as in the
        ''' staged blocks.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 Mid House A")> Residential_Stage0MidHouse_A = 140
        <System.ComponentModel.Description("Residential Stage 0 Mid House B")> Residential_Stage0MidHouse_B = 141
        ''' <summary>
        ''' Residential_Stage0MidHouse_C at 142 = 137 + 1 * 3 + 2.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 Mid House C")> Residential_Stage0MidHouse_C = 142
        <System.ComponentModel.Description("Residential Stage 0 Upper House A")> Residential_Stage0UpperHouse_A = 143
        ''' <summary>
        ''' Upper B at 144 = 137 + 2 * 3 + 1, the worked case of the Stage 0 rule.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 Upper House B")> Residential_Stage0UpperHouse_B = 144
        <System.ComponentModel.Description("Residential Stage 0 Upper House C")> Residential_Stage0UpperHouse_C = 145
        ''' <summary>
        ''' The High houses are 146 to 148, that is 137 + 9 to 137 + 11.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 High House A")> Residential_Stage0HighHouse_A = 146
        ''' <summary>
        ''' Decoding a Stage 0 house: (147 - 137) \ 3 = 3 gives High, and (147 - 137) Mod 3 = 1
        ''' gives variant B, which is this member.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 High House B")> Residential_Stage0HighHouse_B = 147
        ''' <summary>
        ''' 148 is the last Stage 0 house. The staged residential blocks start at 149.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 0 High House C")> Residential_Stage0HighHouse_C = 148
        ''' <summary>
        ''' Each residential density class holds four stages of nine tiles. Stage N of a class
        ''' starts at class start + (N-1)*9, and the classes are 36 apart: Low 149, Mid 185, Upper
        ''' 221, High 257. For example, R3 Mid = 185 + 2*9 = 203. Low starts at 149, not 137,
        ''' because the twelve Stage 0 houses sit between it and the undeveloped block.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 1 Low")> Residential_Stage1Low_TopLeft = 149
        ''' <summary>
        ''' For staged residential tiles 149 to 292, rel = tile - 149 gives class rel \ 36 (0 Low to
        ''' 3 High), stage (rel Mod 36) \ 9 + 1 and 3x3 offset rel Mod 9. For 150, rel 1 gives Low,
        ''' Stage 1, offset 1, Tile 2,1.
        ''' </summary>
        <System.ComponentModel.Description("R1 Low (Tile 2,1)")> Residential_Stage1Low_TopCenter = 150
        <System.ComponentModel.Description("R1 Low (Tile 3,1)")> Residential_Stage1Low_TopRight = 151
        ''' <summary>
        ''' R1 Low (Tile 1,2) at 152 = 149 + 3 is offset 3, the first tile of the middle row.
        ''' </summary>
        <System.ComponentModel.Description("R1 Low (Tile 1,2)")> Residential_Stage1Low_CenterLeft = 152
        <System.ComponentModel.Description("R1 Low (Tile 2,2)")> Residential_Stage1Low_Center = 153
        <System.ComponentModel.Description("R1 Low (Tile 3,2)")> Residential_Stage1Low_CenterRight = 154
        <System.ComponentModel.Description("R1 Low (Tile 1,3)")> Residential_Stage1Low_BottomLeft = 155
        <System.ComponentModel.Description("R1 Low (Tile 2,3)")> Residential_Stage1Low_BottomCenter = 156
        <System.ComponentModel.Description("R1 Low (Tile 3,3)")> Residential_Stage1Low_BottomRight = 157
        ''' <summary>
        ''' Stage 2 Low starts at 158 = 149 + 9. Moving a building one stage up within its class is
        ''' + 9 on any of its tiles, valid from Stage 1 to Stage 3.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 2 Low")> Residential_Stage2Low_TopLeft = 158
        <System.ComponentModel.Description("R2 Low (Tile 2,1)")> Residential_Stage2Low_TopCenter = 159
        <System.ComponentModel.Description("R2 Low (Tile 3,1)")> Residential_Stage2Low_TopRight = 160
        <System.ComponentModel.Description("R2 Low (Tile 1,2)")> Residential_Stage2Low_CenterLeft = 161
        <System.ComponentModel.Description("R2 Low (Tile 2,2)")> Residential_Stage2Low_Center = 162
        <System.ComponentModel.Description("R2 Low (Tile 3,2)")> Residential_Stage2Low_CenterRight = 163
        <System.ComponentModel.Description("R2 Low (Tile 1,3)")> Residential_Stage2Low_BottomLeft = 164
        <System.ComponentModel.Description("R2 Low (Tile 2,3)")> Residential_Stage2Low_BottomCenter = 165
        <System.ComponentModel.Description("R2 Low (Tile 3,3)")> Residential_Stage2Low_BottomRight = 166
        ''' <summary>
        ''' R3 Low starts at 167 = 149 + 2 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 3 Low")> Residential_Stage3Low_TopLeft = 167
        <System.ComponentModel.Description("R3 Low (Tile 2,1)")> Residential_Stage3Low_TopCenter = 168
        <System.ComponentModel.Description("R3 Low (Tile 3,1)")> Residential_Stage3Low_TopRight = 169
        ''' <summary>
        ''' Decoding 170: rel 21, 21 \ 36 = 0 gives Low, 21 \ 9 + 1 = 3 gives Stage 3, and 21 Mod 9
        ''' = 3 gives Tile 1,2.
        ''' </summary>
        <System.ComponentModel.Description("R3 Low (Tile 1,2)")> Residential_Stage3Low_CenterLeft = 170
        <System.ComponentModel.Description("R3 Low (Tile 2,2)")> Residential_Stage3Low_Center = 171
        <System.ComponentModel.Description("R3 Low (Tile 3,2)")> Residential_Stage3Low_CenterRight = 172
        <System.ComponentModel.Description("R3 Low (Tile 1,3)")> Residential_Stage3Low_BottomLeft = 173
        <System.ComponentModel.Description("R3 Low (Tile 2,3)")> Residential_Stage3Low_BottomCenter = 174
        <System.ComponentModel.Description("R3 Low (Tile 3,3)")> Residential_Stage3Low_BottomRight = 175
        ''' <summary>
        ''' Stage 4 Low at 176 is the last stage of its class. Adding 9 gives 185, Stage 1 Mid, not
        ''' a Stage 5, since residential has four stages.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 4 Low")> Residential_Stage4Low_TopLeft = 176
        <System.ComponentModel.Description("R4 Low (Tile 2,1)")> Residential_Stage4Low_TopCenter = 177
        <System.ComponentModel.Description("R4 Low (Tile 3,1)")> Residential_Stage4Low_TopRight = 178
        <System.ComponentModel.Description("R4 Low (Tile 1,2)")> Residential_Stage4Low_CenterLeft = 179
        ''' <summary>
        ''' The R4 Low center is 176 + 4 = 180. The center rule holds for each stage block on its
        ''' own.
        ''' </summary>
        <System.ComponentModel.Description("R4 Low (Tile 2,2)")> Residential_Stage4Low_Center = 180
        <System.ComponentModel.Description("R4 Low (Tile 3,2)")> Residential_Stage4Low_CenterRight = 181
        <System.ComponentModel.Description("R4 Low (Tile 1,3)")> Residential_Stage4Low_BottomLeft = 182
        <System.ComponentModel.Description("R4 Low (Tile 2,3)")> Residential_Stage4Low_BottomCenter = 183
        <System.ComponentModel.Description("R4 Low (Tile 3,3)")> Residential_Stage4Low_BottomRight = 184
        ''' <summary>
        ''' Mid starts at 185 = 149 + 36, and the same stage one class up is + 36: R2 Low 158 + 36 =
        ''' 194, R2 Mid.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 1 Mid")> Residential_Stage1Mid_TopLeft = 185
        <System.ComponentModel.Description("R1 Mid (Tile 2,1)")> Residential_Stage1Mid_TopCenter = 186
        <System.ComponentModel.Description("R1 Mid (Tile 3,1)")> Residential_Stage1Mid_TopRight = 187
        <System.ComponentModel.Description("R1 Mid (Tile 1,2)")> Residential_Stage1Mid_CenterLeft = 188
        <System.ComponentModel.Description("R1 Mid (Tile 2,2)")> Residential_Stage1Mid_Center = 189
        ''' <summary>
        ''' R1 Mid (Tile 3,2) at 190: offset 190 - 185 = 5, column 5 Mod 3 + 1 = 3, row 5 \ 3 + 1 =
        ''' 2.
        ''' </summary>
        <System.ComponentModel.Description("R1 Mid (Tile 3,2)")> Residential_Stage1Mid_CenterRight = 190
        <System.ComponentModel.Description("R1 Mid (Tile 1,3)")> Residential_Stage1Mid_BottomLeft = 191
        <System.ComponentModel.Description("R1 Mid (Tile 2,3)")> Residential_Stage1Mid_BottomCenter = 192
        <System.ComponentModel.Description("R1 Mid (Tile 3,3)")> Residential_Stage1Mid_BottomRight = 193
        ''' <summary>
        ''' Decoding R2 Mid at 194: rel 45, 45 \ 36 = 1 gives Mid, 45 Mod 36 = 9, and 9 \ 9 + 1 = 2
        ''' gives Stage 2, at offset 0.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 2 Mid")> Residential_Stage2Mid_TopLeft = 194
        <System.ComponentModel.Description("R2 Mid (Tile 2,1)")> Residential_Stage2Mid_TopCenter = 195
        <System.ComponentModel.Description("R2 Mid (Tile 3,1)")> Residential_Stage2Mid_TopRight = 196
        <System.ComponentModel.Description("R2 Mid (Tile 1,2)")> Residential_Stage2Mid_CenterLeft = 197
        <System.ComponentModel.Description("R2 Mid (Tile 2,2)")> Residential_Stage2Mid_Center = 198
        <System.ComponentModel.Description("R2 Mid (Tile 3,2)")> Residential_Stage2Mid_CenterRight = 199
        ''' <summary>
        ''' Decoding 200: rel 51, 51 \ 36 = 1 gives Mid, 15 \ 9 + 1 = 2 gives Stage 2, and 15 Mod 9
        ''' = 6 gives Tile 1,3.
        ''' </summary>
        <System.ComponentModel.Description("R2 Mid (Tile 1,3)")> Residential_Stage2Mid_BottomLeft = 200
        <System.ComponentModel.Description("R2 Mid (Tile 2,3)")> Residential_Stage2Mid_BottomCenter = 201
        <System.ComponentModel.Description("R2 Mid (Tile 3,3)")> Residential_Stage2Mid_BottomRight = 202
        <System.ComponentModel.Description("Residential Stage 3 Mid")> Residential_Stage3Mid_TopLeft = 203
        <System.ComponentModel.Description("R3 Mid (Tile 2,1)")> Residential_Stage3Mid_TopCenter = 204
        <System.ComponentModel.Description("R3 Mid (Tile 3,1)")> Residential_Stage3Mid_TopRight = 205
        <System.ComponentModel.Description("R3 Mid (Tile 1,2)")> Residential_Stage3Mid_CenterLeft = 206
        ''' <summary>
        ''' The R3 Mid center at 207 = 203 + 4.
        ''' </summary>
        <System.ComponentModel.Description("R3 Mid (Tile 2,2)")> Residential_Stage3Mid_Center = 207
        <System.ComponentModel.Description("R3 Mid (Tile 3,2)")> Residential_Stage3Mid_CenterRight = 208
        <System.ComponentModel.Description("R3 Mid (Tile 1,3)")> Residential_Stage3Mid_BottomLeft = 209
        <System.ComponentModel.Description("R3 Mid (Tile 2,3)")> Residential_Stage3Mid_BottomCenter = 210
        <System.ComponentModel.Description("R3 Mid (Tile 3,3)")> Residential_Stage3Mid_BottomRight = 211
        <System.ComponentModel.Description("Residential Stage 4 Mid")> Residential_Stage4Mid_TopLeft = 212
        ''' <summary>
        ''' R4 Mid (Tile 2,1) at 213 = 212 + 1. Adding 9 to any Stage 4 Mid tile gives the same tile
        ''' of Stage 1 Upper: 213 + 9 = 222.
        ''' </summary>
        <System.ComponentModel.Description("R4 Mid (Tile 2,1)")> Residential_Stage4Mid_TopCenter = 213
        <System.ComponentModel.Description("R4 Mid (Tile 3,1)")> Residential_Stage4Mid_TopRight = 214
        <System.ComponentModel.Description("R4 Mid (Tile 1,2)")> Residential_Stage4Mid_CenterLeft = 215
        <System.ComponentModel.Description("R4 Mid (Tile 2,2)")> Residential_Stage4Mid_Center = 216
        <System.ComponentModel.Description("R4 Mid (Tile 3,2)")> Residential_Stage4Mid_CenterRight = 217
        <System.ComponentModel.Description("R4 Mid (Tile 1,3)")> Residential_Stage4Mid_BottomLeft = 218
        <System.ComponentModel.Description("R4 Mid (Tile 2,3)")> Residential_Stage4Mid_BottomCenter = 219
        <System.ComponentModel.Description("R4 Mid (Tile 3,3)")> Residential_Stage4Mid_BottomRight = 220
        ''' <summary>
        ''' Upper starts at 221 = 149 + 2 * 36.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 1 Upper")> Residential_Stage1Upper_TopLeft = 221
        <System.ComponentModel.Description("R1 Upper (Tile 2,1)")> Residential_Stage1Upper_TopCenter = 222
        <System.ComponentModel.Description("R1 Upper (Tile 3,1)")> Residential_Stage1Upper_TopRight = 223
        <System.ComponentModel.Description("R1 Upper (Tile 1,2)")> Residential_Stage1Upper_CenterLeft = 224
        ''' <summary>
        ''' The R1 Upper center is 225 = 221 + 4. Its rel is 76, with 76 \ 36 = 2 for Upper and 76
        ''' Mod 9 = 4 for the center.
        ''' </summary>
        <System.ComponentModel.Description("R1 Upper (Tile 2,2)")> Residential_Stage1Upper_Center = 225
        <System.ComponentModel.Description("R1 Upper (Tile 3,2)")> Residential_Stage1Upper_CenterRight = 226
        <System.ComponentModel.Description("R1 Upper (Tile 1,3)")> Residential_Stage1Upper_BottomLeft = 227
        <System.ComponentModel.Description("R1 Upper (Tile 2,3)")> Residential_Stage1Upper_BottomCenter = 228
        <System.ComponentModel.Description("R1 Upper (Tile 3,3)")> Residential_Stage1Upper_BottomRight = 229
        ''' <summary>
        ''' R2 Upper starts at 230 = 221 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 2 Upper")> Residential_Stage2Upper_TopLeft = 230
        <System.ComponentModel.Description("R2 Upper (Tile 2,1)")> Residential_Stage2Upper_TopCenter = 231
        <System.ComponentModel.Description("R2 Upper (Tile 3,1)")> Residential_Stage2Upper_TopRight = 232
        <System.ComponentModel.Description("R2 Upper (Tile 1,2)")> Residential_Stage2Upper_CenterLeft = 233
        <System.ComponentModel.Description("R2 Upper (Tile 2,2)")> Residential_Stage2Upper_Center = 234
        ''' <summary>
        ''' R2 Upper (Tile 3,2) at 235 has offset 235 - 230 = 5, the same offset as every other
        ''' middle-right tile.
        ''' </summary>
        <System.ComponentModel.Description("R2 Upper (Tile 3,2)")> Residential_Stage2Upper_CenterRight = 235
        <System.ComponentModel.Description("R2 Upper (Tile 1,3)")> Residential_Stage2Upper_BottomLeft = 236
        <System.ComponentModel.Description("R2 Upper (Tile 2,3)")> Residential_Stage2Upper_BottomCenter = 237
        <System.ComponentModel.Description("R2 Upper (Tile 3,3)")> Residential_Stage2Upper_BottomRight = 238
        <System.ComponentModel.Description("Residential Stage 3 Upper")> Residential_Stage3Upper_TopLeft = 239
        <System.ComponentModel.Description("R3 Upper (Tile 2,1)")> Residential_Stage3Upper_TopCenter = 240
        <System.ComponentModel.Description("R3 Upper (Tile 3,1)")> Residential_Stage3Upper_TopRight = 241
        ''' <summary>
        ''' R3 Upper (Tile 1,2) at 242: rel 93, 93 \ 36 = 2 gives Upper, 21 \ 9 + 1 = 3 gives Stage
        ''' 3, and 21 Mod 9 = 3 gives the offset.
        ''' </summary>
        <System.ComponentModel.Description("R3 Upper (Tile 1,2)")> Residential_Stage3Upper_CenterLeft = 242
        <System.ComponentModel.Description("R3 Upper (Tile 2,2)")> Residential_Stage3Upper_Center = 243
        <System.ComponentModel.Description("R3 Upper (Tile 3,2)")> Residential_Stage3Upper_CenterRight = 244
        <System.ComponentModel.Description("R3 Upper (Tile 1,3)")> Residential_Stage3Upper_BottomLeft = 245
        <System.ComponentModel.Description("R3 Upper (Tile 2,3)")> Residential_Stage3Upper_BottomCenter = 246
        <System.ComponentModel.Description("R3 Upper (Tile 3,3)")> Residential_Stage3Upper_BottomRight = 247
        ''' <summary>
        ''' R4 Upper takes 248 to 256, so eight of its nine tiles are at most 255 and only its
        ''' bottom-right, 256, needs more than one byte.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 4 Upper")> Residential_Stage4Upper_TopLeft = 248
        <System.ComponentModel.Description("R4 Upper (Tile 2,1)")> Residential_Stage4Upper_TopCenter = 249
        <System.ComponentModel.Description("R4 Upper (Tile 3,1)")> Residential_Stage4Upper_TopRight = 250
        <System.ComponentModel.Description("R4 Upper (Tile 1,2)")> Residential_Stage4Upper_CenterLeft = 251
        <System.ComponentModel.Description("R4 Upper (Tile 2,2)")> Residential_Stage4Upper_Center = 252
        <System.ComponentModel.Description("R4 Upper (Tile 3,2)")> Residential_Stage4Upper_CenterRight = 253
        <System.ComponentModel.Description("R4 Upper (Tile 1,3)")> Residential_Stage4Upper_BottomLeft = 254
        ''' <summary>
        ''' 255 is offset 7 of R4 Upper: 7 Mod 3 + 1 = 2 and 7 \ 3 + 1 = 3, Tile 2,3.
        ''' </summary>
        <System.ComponentModel.Description("R4 Upper (Tile 2,3)")> Residential_Stage4Upper_BottomCenter = 255
        ''' <summary>
        ''' From here on, tile numbers exceed 255, so a tile number does not fit in a single byte.
        ''' The UInt16 base type holds all of them.
        ''' </summary>
        <System.ComponentModel.Description("R4 Upper (Tile 3,3)")> Residential_Stage4Upper_BottomRight = 256
        ''' <summary>
        ''' High starts at 257 = 149 + 3 * 36 and ends at 292 = 257 + 35.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 1 High")> Residential_Stage1High_TopLeft = 257
        <System.ComponentModel.Description("R1 High (Tile 2,1)")> Residential_Stage1High_TopCenter = 258
        <System.ComponentModel.Description("R1 High (Tile 3,1)")> Residential_Stage1High_TopRight = 259
        <System.ComponentModel.Description("R1 High (Tile 1,2)")> Residential_Stage1High_CenterLeft = 260
        <System.ComponentModel.Description("R1 High (Tile 2,2)")> Residential_Stage1High_Center = 261
        <System.ComponentModel.Description("R1 High (Tile 3,2)")> Residential_Stage1High_CenterRight = 262
        <System.ComponentModel.Description("R1 High (Tile 1,3)")> Residential_Stage1High_BottomLeft = 263
        <System.ComponentModel.Description("R1 High (Tile 2,3)")> Residential_Stage1High_BottomCenter = 264
        <System.ComponentModel.Description("R1 High (Tile 3,3)")> Residential_Stage1High_BottomRight = 265
        ''' <summary>
        ''' R2 High starts at 266 = 257 + 9 = 194 + 72, two classes above R2 Mid.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 2 High")> Residential_Stage2High_TopLeft = 266
        <System.ComponentModel.Description("R2 High (Tile 2,1)")> Residential_Stage2High_TopCenter = 267
        <System.ComponentModel.Description("R2 High (Tile 3,1)")> Residential_Stage2High_TopRight = 268
        <System.ComponentModel.Description("R2 High (Tile 1,2)")> Residential_Stage2High_CenterLeft = 269
        <System.ComponentModel.Description("R2 High (Tile 2,2)")> Residential_Stage2High_Center = 270
        <System.ComponentModel.Description("R2 High (Tile 3,2)")> Residential_Stage2High_CenterRight = 271
        <System.ComponentModel.Description("R2 High (Tile 1,3)")> Residential_Stage2High_BottomLeft = 272
        <System.ComponentModel.Description("R2 High (Tile 2,3)")> Residential_Stage2High_BottomCenter = 273
        <System.ComponentModel.Description("R2 High (Tile 3,3)")> Residential_Stage2High_BottomRight = 274
        ''' <summary>
        ''' Decoding R3 High at 275: rel 126, 126 \ 36 = 3 gives High, 126 Mod 36 = 18, and 18 \ 9 +
        ''' 1 = 3 gives Stage 3.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 3 High")> Residential_Stage3High_TopLeft = 275
        <System.ComponentModel.Description("R3 High (Tile 2,1)")> Residential_Stage3High_TopCenter = 276
        <System.ComponentModel.Description("R3 High (Tile 3,1)")> Residential_Stage3High_TopRight = 277
        ''' <summary>
        ''' R3 High (Tile 1,2) at 278 = 275 + 3, the first tile of the middle row.
        ''' </summary>
        <System.ComponentModel.Description("R3 High (Tile 1,2)")> Residential_Stage3High_CenterLeft = 278
        <System.ComponentModel.Description("R3 High (Tile 2,2)")> Residential_Stage3High_Center = 279
        <System.ComponentModel.Description("R3 High (Tile 3,2)")> Residential_Stage3High_CenterRight = 280
        <System.ComponentModel.Description("R3 High (Tile 1,3)")> Residential_Stage3High_BottomLeft = 281
        <System.ComponentModel.Description("R3 High (Tile 2,3)")> Residential_Stage3High_BottomCenter = 282
        <System.ComponentModel.Description("R3 High (Tile 3,3)")> Residential_Stage3High_BottomRight = 283
        ''' <summary>
        ''' R4 High at 284 is the last stage of the last class. Adding 9 gives 293, the School, and
        ''' adding 36 gives 320, the first commercial stage.
        ''' </summary>
        <System.ComponentModel.Description("Residential Stage 4 High")> Residential_Stage4High_TopLeft = 284
        <System.ComponentModel.Description("R4 High (Tile 2,1)")> Residential_Stage4High_TopCenter = 285
        <System.ComponentModel.Description("R4 High (Tile 3,1)")> Residential_Stage4High_TopRight = 286
        <System.ComponentModel.Description("R4 High (Tile 1,2)")> Residential_Stage4High_CenterLeft = 287
        ''' <summary>
        ''' The R4 High center at 288 = 284 + 4 has rel 139, with 139 Mod 9 = 4.
        ''' </summary>
        <System.ComponentModel.Description("R4 High (Tile 2,2)")> Residential_Stage4High_Center = 288
        <System.ComponentModel.Description("R4 High (Tile 3,2)")> Residential_Stage4High_CenterRight = 289
        <System.ComponentModel.Description("R4 High (Tile 1,3)")> Residential_Stage4High_BottomLeft = 290
        <System.ComponentModel.Description("R4 High (Tile 2,3)")> Residential_Stage4High_BottomCenter = 291
        ''' <summary>
        ''' 292 ends the staged residential range, so the class-and-stage decoding from 149 holds
        ''' only up to here.
        ''' </summary>
        <System.ComponentModel.Description("R4 High (Tile 3,3)")> Residential_Stage4High_BottomRight = 292
        ''' <summary>
        ''' School and Hospital follow directly after the last High stage, nine tiles each, and are
        ''' laid out like any other 3x3 building.
        ''' </summary>
        <System.ComponentModel.Description("Residential School")> Residential_School_TopLeft = 293
        ''' <summary>
        ''' School tiles run from 293 to 301, and its center is 293 + 4 = 297.
        ''' </summary>
        <System.ComponentModel.Description("R School (Tile 2,1)")> Residential_School_TopCenter = 294
        <System.ComponentModel.Description("R School (Tile 3,1)")> Residential_School_TopRight = 295
        <System.ComponentModel.Description("R School (Tile 1,2)")> Residential_School_CenterLeft = 296
        ''' <summary>
        ''' The School center at 297 has offset 4 from 293, like any 3x3 center.
        ''' </summary>
        <System.ComponentModel.Description("R School (Tile 2,2)")> Residential_School_Center = 297
        <System.ComponentModel.Description("R School (Tile 3,2)")> Residential_School_CenterRight = 298
        <System.ComponentModel.Description("R School (Tile 1,3)")> Residential_School_BottomLeft = 299
        <System.ComponentModel.Description("R School (Tile 2,3)")> Residential_School_BottomCenter = 300
        <System.ComponentModel.Description("R School (Tile 3,3)")> Residential_School_BottomRight = 301
        ''' <summary>
        ''' Hospital starts at 302 = 293 + 9. The staged rule from 149 would give rel 144 and 153
        ''' for School and Hospital, class 4, which has no stages, so these blocks must be matched
        ''' by their own numbers.
        ''' </summary>
        <System.ComponentModel.Description("Residential Hospital")> Residential_Hospital_TopLeft = 302
        <System.ComponentModel.Description("R Hospital (Tile 2,1)")> Residential_Hospital_TopCenter = 303
        <System.ComponentModel.Description("R Hospital (Tile 3,1)")> Residential_Hospital_TopRight = 304
        <System.ComponentModel.Description("R Hospital (Tile 1,2)")> Residential_Hospital_CenterLeft = 305
        ''' <summary>
        ''' The Hospital center at 306 = 302 + 4.
        ''' </summary>
        <System.ComponentModel.Description("R Hospital (Tile 2,2)")> Residential_Hospital_Center = 306
        <System.ComponentModel.Description("R Hospital (Tile 3,2)")> Residential_Hospital_CenterRight = 307
        <System.ComponentModel.Description("R Hospital (Tile 1,3)")> Residential_Hospital_BottomLeft = 308
        <System.ComponentModel.Description("R Hospital (Tile 2,3)")> Residential_Hospital_BottomCenter = 309
        ''' <summary>
        ''' 310 is the last residential tile below 886, where the residential top pieces begin.
        ''' </summary>
        <System.ComponentModel.Description("R Hospital (Tile 3,3)")> Residential_Hospital_BottomRight = 310
        ''' <summary>
        ''' Commercial numbering starts at 311 with its undeveloped 3x3 block. This is the first
        ''' commercial value, so any residential range ends at 310.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Undeveloped")> Commercial_Undeveloped_TopLeft = 311
        ''' <summary>
        ''' 312 = 311 + 1 is Tile 2,1. The 3x3 decoding works here as it does for residential.
        ''' </summary>
        <System.ComponentModel.Description("C Undeveloped (Tile 2,1)")> Commercial_Undeveloped_TopCenter = 312
        <System.ComponentModel.Description("C Undeveloped (Tile 3,1)")> Commercial_Undeveloped_TopRight = 313
        <System.ComponentModel.Description("C Undeveloped (Tile 1,2)")> Commercial_Undeveloped_CenterLeft = 314
        <System.ComponentModel.Description("C Undeveloped (Tile 2,2)")> Commercial_Undeveloped_Center = 315
        ''' <summary>
        ''' C Undeveloped (Tile 3,2) at 316 has offset 5 from 311.
        ''' </summary>
        <System.ComponentModel.Description("C Undeveloped (Tile 3,2)")> Commercial_Undeveloped_CenterRight = 316
        <System.ComponentModel.Description("C Undeveloped (Tile 1,3)")> Commercial_Undeveloped_BottomLeft = 317
        <System.ComponentModel.Description("C Undeveloped (Tile 2,3)")> Commercial_Undeveloped_BottomCenter = 318
        ''' <summary>
        ''' 319 = 311 + 8 ends the commercial undeveloped block.
        ''' </summary>
        <System.ComponentModel.Description("C Undeveloped (Tile 3,3)")> Commercial_Undeveloped_BottomRight = 319
        ''' <summary>
        ''' Commercial has five stages per class, so the classes are 45 apart: Low 320, Mid 365,
        ''' Upper 410, High 455. Stage N starts at class start + (N-1)*9, so C4 Upper = 410 + 3*9 =
        ''' 437. There are no Stage 0 houses here, so Stage 1 Low follows the undeveloped block
        ''' directly.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 1 Low")> Commercial_Stage1Low_TopLeft = 320
        ''' <summary>
        ''' For staged commercial tiles 320 to 499, rel = tile - 320 gives class rel \ 45 (0 Low to
        ''' 3 High), stage (rel Mod 45) \ 9 + 1 and offset rel Mod 9. For 321, rel 1 gives Low,
        ''' Stage 1, offset 1.
        ''' </summary>
        <System.ComponentModel.Description("C1 Low (Tile 2,1)")> Commercial_Stage1Low_TopCenter = 321
        <System.ComponentModel.Description("C1 Low (Tile 3,1)")> Commercial_Stage1Low_TopRight = 322
        <System.ComponentModel.Description("C1 Low (Tile 1,2)")> Commercial_Stage1Low_CenterLeft = 323
        ''' <summary>
        ''' The C1 Low center at 324 = 320 + 4.
        ''' </summary>
        <System.ComponentModel.Description("C1 Low (Tile 2,2)")> Commercial_Stage1Low_Center = 324
        <System.ComponentModel.Description("C1 Low (Tile 3,2)")> Commercial_Stage1Low_CenterRight = 325
        <System.ComponentModel.Description("C1 Low (Tile 1,3)")> Commercial_Stage1Low_BottomLeft = 326
        <System.ComponentModel.Description("C1 Low (Tile 2,3)")> Commercial_Stage1Low_BottomCenter = 327
        <System.ComponentModel.Description("C1 Low (Tile 3,3)")> Commercial_Stage1Low_BottomRight = 328
        ''' <summary>
        ''' C2 Low starts at 329 = 320 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 2 Low")> Commercial_Stage2Low_TopLeft = 329
        <System.ComponentModel.Description("C2 Low (Tile 2,1)")> Commercial_Stage2Low_TopCenter = 330
        <System.ComponentModel.Description("C2 Low (Tile 3,1)")> Commercial_Stage2Low_TopRight = 331
        <System.ComponentModel.Description("C2 Low (Tile 1,2)")> Commercial_Stage2Low_CenterLeft = 332
        <System.ComponentModel.Description("C2 Low (Tile 2,2)")> Commercial_Stage2Low_Center = 333
        ''' <summary>
        ''' C2 Low (Tile 3,2) at 334: rel 14, 14 \ 9 + 1 = 2 gives Stage 2, and 14 Mod 9 = 5 gives
        ''' the offset.
        ''' </summary>
        <System.ComponentModel.Description("C2 Low (Tile 3,2)")> Commercial_Stage2Low_CenterRight = 334
        <System.ComponentModel.Description("C2 Low (Tile 1,3)")> Commercial_Stage2Low_BottomLeft = 335
        <System.ComponentModel.Description("C2 Low (Tile 2,3)")> Commercial_Stage2Low_BottomCenter = 336
        <System.ComponentModel.Description("C2 Low (Tile 3,3)")> Commercial_Stage2Low_BottomRight = 337
        <System.ComponentModel.Description("Commercial Stage 3 Low")> Commercial_Stage3Low_TopLeft = 338
        <System.ComponentModel.Description("C3 Low (Tile 2,1)")> Commercial_Stage3Low_TopCenter = 339
        <System.ComponentModel.Description("C3 Low (Tile 3,1)")> Commercial_Stage3Low_TopRight = 340
        <System.ComponentModel.Description("C3 Low (Tile 1,2)")> Commercial_Stage3Low_CenterLeft = 341
        <System.ComponentModel.Description("C3 Low (Tile 2,2)")> Commercial_Stage3Low_Center = 342
        <System.ComponentModel.Description("C3 Low (Tile 3,2)")> Commercial_Stage3Low_CenterRight = 343
        ''' <summary>
        ''' C3 Low (Tile 1,3) at 344: rel 24, 24 \ 9 + 1 = 3 gives Stage 3, and 24 Mod 9 = 6 gives
        ''' the offset.
        ''' </summary>
        <System.ComponentModel.Description("C3 Low (Tile 1,3)")> Commercial_Stage3Low_BottomLeft = 344
        <System.ComponentModel.Description("C3 Low (Tile 2,3)")> Commercial_Stage3Low_BottomCenter = 345
        <System.ComponentModel.Description("C3 Low (Tile 3,3)")> Commercial_Stage3Low_BottomRight = 346
        <System.ComponentModel.Description("Commercial Stage 4 Low")> Commercial_Stage4Low_TopLeft = 347
        <System.ComponentModel.Description("C4 Low (Tile 2,1)")> Commercial_Stage4Low_TopCenter = 348
        <System.ComponentModel.Description("C4 Low (Tile 3,1)")> Commercial_Stage4Low_TopRight = 349
        <System.ComponentModel.Description("C4 Low (Tile 1,2)")> Commercial_Stage4Low_CenterLeft = 350
        <System.ComponentModel.Description("C4 Low (Tile 2,2)")> Commercial_Stage4Low_Center = 351
        <System.ComponentModel.Description("C4 Low (Tile 3,2)")> Commercial_Stage4Low_CenterRight = 352
        <System.ComponentModel.Description("C4 Low (Tile 1,3)")> Commercial_Stage4Low_BottomLeft = 353
        <System.ComponentModel.Description("C4 Low (Tile 2,3)")> Commercial_Stage4Low_BottomCenter = 354
        <System.ComponentModel.Description("C4 Low (Tile 3,3)")> Commercial_Stage4Low_BottomRight = 355
        ''' <summary>
        ''' C5 Low at 356 = 320 + 4 * 9. Stage 5 exists only for commercial, so + 9 from a Stage 4
        ''' commercial tile stays in the same class here, but not in residential or industrial.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 5 Low")> Commercial_Stage5Low_TopLeft = 356
        <System.ComponentModel.Description("C5 Low (Tile 2,1)")> Commercial_Stage5Low_TopCenter = 357
        <System.ComponentModel.Description("C5 Low (Tile 3,1)")> Commercial_Stage5Low_TopRight = 358
        <System.ComponentModel.Description("C5 Low (Tile 1,2)")> Commercial_Stage5Low_CenterLeft = 359
        <System.ComponentModel.Description("C5 Low (Tile 2,2)")> Commercial_Stage5Low_Center = 360
        <System.ComponentModel.Description("C5 Low (Tile 3,2)")> Commercial_Stage5Low_CenterRight = 361
        ''' <summary>
        ''' C5 Low (Tile 1,3) at 362: rel 42, 42 \ 45 = 0 gives Low, 42 \ 9 + 1 = 5 gives Stage 5,
        ''' and 42 Mod 9 = 6.
        ''' </summary>
        <System.ComponentModel.Description("C5 Low (Tile 1,3)")> Commercial_Stage5Low_BottomLeft = 362
        <System.ComponentModel.Description("C5 Low (Tile 2,3)")> Commercial_Stage5Low_BottomCenter = 363
        <System.ComponentModel.Description("C5 Low (Tile 3,3)")> Commercial_Stage5Low_BottomRight = 364
        ''' <summary>
        ''' Mid starts at 365 = 320 + 45. The same stage one class up is + 45 here, against + 36 in
        ''' residential and industrial.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 1 Mid")> Commercial_Stage1Mid_TopLeft = 365
        <System.ComponentModel.Description("C1 Mid (Tile 2,1)")> Commercial_Stage1Mid_TopCenter = 366
        <System.ComponentModel.Description("C1 Mid (Tile 3,1)")> Commercial_Stage1Mid_TopRight = 367
        <System.ComponentModel.Description("C1 Mid (Tile 1,2)")> Commercial_Stage1Mid_CenterLeft = 368
        <System.ComponentModel.Description("C1 Mid (Tile 2,2)")> Commercial_Stage1Mid_Center = 369
        <System.ComponentModel.Description("C1 Mid (Tile 3,2)")> Commercial_Stage1Mid_CenterRight = 370
        <System.ComponentModel.Description("C1 Mid (Tile 1,3)")> Commercial_Stage1Mid_BottomLeft = 371
        <System.ComponentModel.Description("C1 Mid (Tile 2,3)")> Commercial_Stage1Mid_BottomCenter = 372
        <System.ComponentModel.Description("C1 Mid (Tile 3,3)")> Commercial_Stage1Mid_BottomRight = 373
        ''' <summary>
        ''' C2 Mid starts at 374 = 329 + 45, the C2 Low start moved up one class.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 2 Mid")> Commercial_Stage2Mid_TopLeft = 374
        <System.ComponentModel.Description("C2 Mid (Tile 2,1)")> Commercial_Stage2Mid_TopCenter = 375
        <System.ComponentModel.Description("C2 Mid (Tile 3,1)")> Commercial_Stage2Mid_TopRight = 376
        <System.ComponentModel.Description("C2 Mid (Tile 1,2)")> Commercial_Stage2Mid_CenterLeft = 377
        <System.ComponentModel.Description("C2 Mid (Tile 2,2)")> Commercial_Stage2Mid_Center = 378
        <System.ComponentModel.Description("C2 Mid (Tile 3,2)")> Commercial_Stage2Mid_CenterRight = 379
        <System.ComponentModel.Description("C2 Mid (Tile 1,3)")> Commercial_Stage2Mid_BottomLeft = 380
        <System.ComponentModel.Description("C2 Mid (Tile 2,3)")> Commercial_Stage2Mid_BottomCenter = 381
        <System.ComponentModel.Description("C2 Mid (Tile 3,3)")> Commercial_Stage2Mid_BottomRight = 382
        ''' <summary>
        ''' Decoding C3 Mid at 383: rel 63, 63 \ 45 = 1 gives Mid, 63 Mod 45 = 18, and 18 \ 9 + 1 =
        ''' 3 gives Stage 3.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 3 Mid")> Commercial_Stage3Mid_TopLeft = 383
        <System.ComponentModel.Description("C3 Mid (Tile 2,1)")> Commercial_Stage3Mid_TopCenter = 384
        <System.ComponentModel.Description("C3 Mid (Tile 3,1)")> Commercial_Stage3Mid_TopRight = 385
        <System.ComponentModel.Description("C3 Mid (Tile 1,2)")> Commercial_Stage3Mid_CenterLeft = 386
        <System.ComponentModel.Description("C3 Mid (Tile 2,2)")> Commercial_Stage3Mid_Center = 387
        <System.ComponentModel.Description("C3 Mid (Tile 3,2)")> Commercial_Stage3Mid_CenterRight = 388
        <System.ComponentModel.Description("C3 Mid (Tile 1,3)")> Commercial_Stage3Mid_BottomLeft = 389
        <System.ComponentModel.Description("C3 Mid (Tile 2,3)")> Commercial_Stage3Mid_BottomCenter = 390
        <System.ComponentModel.Description("C3 Mid (Tile 3,3)")> Commercial_Stage3Mid_BottomRight = 391
        ''' <summary>
        ''' C4 Mid starts at 392 = 365 + 3 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 4 Mid")> Commercial_Stage4Mid_TopLeft = 392
        <System.ComponentModel.Description("C4 Mid (Tile 2,1)")> Commercial_Stage4Mid_TopCenter = 393
        <System.ComponentModel.Description("C4 Mid (Tile 3,1)")> Commercial_Stage4Mid_TopRight = 394
        <System.ComponentModel.Description("C4 Mid (Tile 1,2)")> Commercial_Stage4Mid_CenterLeft = 395
        <System.ComponentModel.Description("C4 Mid (Tile 2,2)")> Commercial_Stage4Mid_Center = 396
        <System.ComponentModel.Description("C4 Mid (Tile 3,2)")> Commercial_Stage4Mid_CenterRight = 397
        <System.ComponentModel.Description("C4 Mid (Tile 1,3)")> Commercial_Stage4Mid_BottomLeft = 398
        <System.ComponentModel.Description("C4 Mid (Tile 2,3)")> Commercial_Stage4Mid_BottomCenter = 399
        <System.ComponentModel.Description("C4 Mid (Tile 3,3)")> Commercial_Stage4Mid_BottomRight = 400
        ''' <summary>
        ''' C5 Mid at 401: adding 9 gives 410, Stage 1 Upper.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 5 Mid")> Commercial_Stage5Mid_TopLeft = 401
        <System.ComponentModel.Description("C5 Mid (Tile 2,1)")> Commercial_Stage5Mid_TopCenter = 402
        <System.ComponentModel.Description("C5 Mid (Tile 3,1)")> Commercial_Stage5Mid_TopRight = 403
        <System.ComponentModel.Description("C5 Mid (Tile 1,2)")> Commercial_Stage5Mid_CenterLeft = 404
        <System.ComponentModel.Description("C5 Mid (Tile 2,2)")> Commercial_Stage5Mid_Center = 405
        <System.ComponentModel.Description("C5 Mid (Tile 3,2)")> Commercial_Stage5Mid_CenterRight = 406
        <System.ComponentModel.Description("C5 Mid (Tile 1,3)")> Commercial_Stage5Mid_BottomLeft = 407
        <System.ComponentModel.Description("C5 Mid (Tile 2,3)")> Commercial_Stage5Mid_BottomCenter = 408
        <System.ComponentModel.Description("C5 Mid (Tile 3,3)")> Commercial_Stage5Mid_BottomRight = 409
        ''' <summary>
        ''' Upper starts at 410 = 320 + 2 * 45.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 1 Upper")> Commercial_Stage1Upper_TopLeft = 410
        <System.ComponentModel.Description("C1 Upper (Tile 2,1)")> Commercial_Stage1Upper_TopCenter = 411
        <System.ComponentModel.Description("C1 Upper (Tile 3,1)")> Commercial_Stage1Upper_TopRight = 412
        <System.ComponentModel.Description("C1 Upper (Tile 1,2)")> Commercial_Stage1Upper_CenterLeft = 413
        <System.ComponentModel.Description("C1 Upper (Tile 2,2)")> Commercial_Stage1Upper_Center = 414
        <System.ComponentModel.Description("C1 Upper (Tile 3,2)")> Commercial_Stage1Upper_CenterRight = 415
        <System.ComponentModel.Description("C1 Upper (Tile 1,3)")> Commercial_Stage1Upper_BottomLeft = 416
        <System.ComponentModel.Description("C1 Upper (Tile 2,3)")> Commercial_Stage1Upper_BottomCenter = 417
        <System.ComponentModel.Description("C1 Upper (Tile 3,3)")> Commercial_Stage1Upper_BottomRight = 418
        ''' <summary>
        ''' C2 Upper starts at 419 = 410 + 9 = 374 + 45.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 2 Upper")> Commercial_Stage2Upper_TopLeft = 419
        <System.ComponentModel.Description("C2 Upper (Tile 2,1)")> Commercial_Stage2Upper_TopCenter = 420
        <System.ComponentModel.Description("C2 Upper (Tile 3,1)")> Commercial_Stage2Upper_TopRight = 421
        <System.ComponentModel.Description("C2 Upper (Tile 1,2)")> Commercial_Stage2Upper_CenterLeft = 422
        <System.ComponentModel.Description("C2 Upper (Tile 2,2)")> Commercial_Stage2Upper_Center = 423
        <System.ComponentModel.Description("C2 Upper (Tile 3,2)")> Commercial_Stage2Upper_CenterRight = 424
        <System.ComponentModel.Description("C2 Upper (Tile 1,3)")> Commercial_Stage2Upper_BottomLeft = 425
        <System.ComponentModel.Description("C2 Upper (Tile 2,3)")> Commercial_Stage2Upper_BottomCenter = 426
        <System.ComponentModel.Description("C2 Upper (Tile 3,3)")> Commercial_Stage2Upper_BottomRight = 427
        ''' <summary>
        ''' C3 Upper starts at 428 = 410 + 2 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 3 Upper")> Commercial_Stage3Upper_TopLeft = 428
        <System.ComponentModel.Description("C3 Upper (Tile 2,1)")> Commercial_Stage3Upper_TopCenter = 429
        <System.ComponentModel.Description("C3 Upper (Tile 3,1)")> Commercial_Stage3Upper_TopRight = 430
        <System.ComponentModel.Description("C3 Upper (Tile 1,2)")> Commercial_Stage3Upper_CenterLeft = 431
        <System.ComponentModel.Description("C3 Upper (Tile 2,2)")> Commercial_Stage3Upper_Center = 432
        <System.ComponentModel.Description("C3 Upper (Tile 3,2)")> Commercial_Stage3Upper_CenterRight = 433
        <System.ComponentModel.Description("C3 Upper (Tile 1,3)")> Commercial_Stage3Upper_BottomLeft = 434
        <System.ComponentModel.Description("C3 Upper (Tile 2,3)")> Commercial_Stage3Upper_BottomCenter = 435
        <System.ComponentModel.Description("C3 Upper (Tile 3,3)")> Commercial_Stage3Upper_BottomRight = 436
        ''' <summary>
        ''' Decoding C4 Upper at 437: rel 117, 117 \ 45 = 2 gives Upper, 117 Mod 45 = 27, and 27 \ 9
        ''' + 1 = 4 gives Stage 4, at offset 0.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 4 Upper")> Commercial_Stage4Upper_TopLeft = 437
        <System.ComponentModel.Description("C4 Upper (Tile 2,1)")> Commercial_Stage4Upper_TopCenter = 438
        <System.ComponentModel.Description("C4 Upper (Tile 3,1)")> Commercial_Stage4Upper_TopRight = 439
        <System.ComponentModel.Description("C4 Upper (Tile 1,2)")> Commercial_Stage4Upper_CenterLeft = 440
        <System.ComponentModel.Description("C4 Upper (Tile 2,2)")> Commercial_Stage4Upper_Center = 441
        <System.ComponentModel.Description("C4 Upper (Tile 3,2)")> Commercial_Stage4Upper_CenterRight = 442
        <System.ComponentModel.Description("C4 Upper (Tile 1,3)")> Commercial_Stage4Upper_BottomLeft = 443
        <System.ComponentModel.Description("C4 Upper (Tile 2,3)")> Commercial_Stage4Upper_BottomCenter = 444
        <System.ComponentModel.Description("C4 Upper (Tile 3,3)")> Commercial_Stage4Upper_BottomRight = 445
        ''' <summary>
        ''' C5 Upper starts at 446 = 410 + 4 * 9. Adding 9 gives 455, Stage 1 High.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 5 Upper")> Commercial_Stage5Upper_TopLeft = 446
        <System.ComponentModel.Description("C5 Upper (Tile 2,1)")> Commercial_Stage5Upper_TopCenter = 447
        <System.ComponentModel.Description("C5 Upper (Tile 3,1)")> Commercial_Stage5Upper_TopRight = 448
        <System.ComponentModel.Description("C5 Upper (Tile 1,2)")> Commercial_Stage5Upper_CenterLeft = 449
        <System.ComponentModel.Description("C5 Upper (Tile 2,2)")> Commercial_Stage5Upper_Center = 450
        <System.ComponentModel.Description("C5 Upper (Tile 3,2)")> Commercial_Stage5Upper_CenterRight = 451
        <System.ComponentModel.Description("C5 Upper (Tile 1,3)")> Commercial_Stage5Upper_BottomLeft = 452
        <System.ComponentModel.Description("C5 Upper (Tile 2,3)")> Commercial_Stage5Upper_BottomCenter = 453
        <System.ComponentModel.Description("C5 Upper (Tile 3,3)")> Commercial_Stage5Upper_BottomRight = 454
        ''' <summary>
        ''' High starts at 455 = 320 + 3 * 45.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 1 High")> Commercial_Stage1High_TopLeft = 455
        <System.ComponentModel.Description("C1 High (Tile 2,1)")> Commercial_Stage1High_TopCenter = 456
        <System.ComponentModel.Description("C1 High (Tile 3,1)")> Commercial_Stage1High_TopRight = 457
        <System.ComponentModel.Description("C1 High (Tile 1,2)")> Commercial_Stage1High_CenterLeft = 458
        <System.ComponentModel.Description("C1 High (Tile 2,2)")> Commercial_Stage1High_Center = 459
        <System.ComponentModel.Description("C1 High (Tile 3,2)")> Commercial_Stage1High_CenterRight = 460
        <System.ComponentModel.Description("C1 High (Tile 1,3)")> Commercial_Stage1High_BottomLeft = 461
        <System.ComponentModel.Description("C1 High (Tile 2,3)")> Commercial_Stage1High_BottomCenter = 462
        <System.ComponentModel.Description("C1 High (Tile 3,3)")> Commercial_Stage1High_BottomRight = 463
        ''' <summary>
        ''' C2 High starts at 464 = 455 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 2 High")> Commercial_Stage2High_TopLeft = 464
        <System.ComponentModel.Description("C2 High (Tile 2,1)")> Commercial_Stage2High_TopCenter = 465
        <System.ComponentModel.Description("C2 High (Tile 3,1)")> Commercial_Stage2High_TopRight = 466
        <System.ComponentModel.Description("C2 High (Tile 1,2)")> Commercial_Stage2High_CenterLeft = 467
        <System.ComponentModel.Description("C2 High (Tile 2,2)")> Commercial_Stage2High_Center = 468
        <System.ComponentModel.Description("C2 High (Tile 3,2)")> Commercial_Stage2High_CenterRight = 469
        <System.ComponentModel.Description("C2 High (Tile 1,3)")> Commercial_Stage2High_BottomLeft = 470
        <System.ComponentModel.Description("C2 High (Tile 2,3)")> Commercial_Stage2High_BottomCenter = 471
        <System.ComponentModel.Description("C2 High (Tile 3,3)")> Commercial_Stage2High_BottomRight = 472
        <System.ComponentModel.Description("Commercial Stage 3 High")> Commercial_Stage3High_TopLeft = 473
        <System.ComponentModel.Description("C3 High (Tile 2,1)")> Commercial_Stage3High_TopCenter = 474
        <System.ComponentModel.Description("C3 High (Tile 3,1)")> Commercial_Stage3High_TopRight = 475
        <System.ComponentModel.Description("C3 High (Tile 1,2)")> Commercial_Stage3High_CenterLeft = 476
        <System.ComponentModel.Description("C3 High (Tile 2,2)")> Commercial_Stage3High_Center = 477
        <System.ComponentModel.Description("C3 High (Tile 3,2)")> Commercial_Stage3High_CenterRight = 478
        <System.ComponentModel.Description("C3 High (Tile 1,3)")> Commercial_Stage3High_BottomLeft = 479
        <System.ComponentModel.Description("C3 High (Tile 2,3)")> Commercial_Stage3High_BottomCenter = 480
        <System.ComponentModel.Description("C3 High (Tile 3,3)")> Commercial_Stage3High_BottomRight = 481
        ''' <summary>
        ''' C4 High starts at 482 = 455 + 3 * 9 = 437 + 45.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 4 High")> Commercial_Stage4High_TopLeft = 482
        <System.ComponentModel.Description("C4 High (Tile 2,1)")> Commercial_Stage4High_TopCenter = 483
        <System.ComponentModel.Description("C4 High (Tile 3,1)")> Commercial_Stage4High_TopRight = 484
        <System.ComponentModel.Description("C4 High (Tile 1,2)")> Commercial_Stage4High_CenterLeft = 485
        <System.ComponentModel.Description("C4 High (Tile 2,2)")> Commercial_Stage4High_Center = 486
        <System.ComponentModel.Description("C4 High (Tile 3,2)")> Commercial_Stage4High_CenterRight = 487
        <System.ComponentModel.Description("C4 High (Tile 1,3)")> Commercial_Stage4High_BottomLeft = 488
        <System.ComponentModel.Description("C4 High (Tile 2,3)")> Commercial_Stage4High_BottomCenter = 489
        <System.ComponentModel.Description("C4 High (Tile 3,3)")> Commercial_Stage4High_BottomRight = 490
        ''' <summary>
        ''' C5 High at 491 is the last commercial stage. Its bottom-right at 499 = 491 + 8 ends the
        ''' commercial range.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Stage 5 High")> Commercial_Stage5High_TopLeft = 491
        <System.ComponentModel.Description("C5 High (Tile 2,1)")> Commercial_Stage5High_TopCenter = 492
        <System.ComponentModel.Description("C5 High (Tile 3,1)")> Commercial_Stage5High_TopRight = 493
        <System.ComponentModel.Description("C5 High (Tile 1,2)")> Commercial_Stage5High_CenterLeft = 494
        <System.ComponentModel.Description("C5 High (Tile 2,2)")> Commercial_Stage5High_Center = 495
        <System.ComponentModel.Description("C5 High (Tile 3,2)")> Commercial_Stage5High_CenterRight = 496
        <System.ComponentModel.Description("C5 High (Tile 1,3)")> Commercial_Stage5High_BottomLeft = 497
        <System.ComponentModel.Description("C5 High (Tile 2,3)")> Commercial_Stage5High_BottomCenter = 498
        ''' <summary>
        ''' 499 = 320 + 4 * 45 - 1, so the staged commercial range is exactly four classes of 45
        ''' numbers.
        ''' </summary>
        <System.ComponentModel.Description("C5 High (Tile 3,3)")> Commercial_Stage5High_BottomRight = 499
        ''' <summary>
        ''' Industrial numbering starts at 500 with its undeveloped 3x3 block, right after C5 High
        ''' ends at 499.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Undeveloped")> Industrial_Undeveloped_TopLeft = 500
        ''' <summary>
        ''' 501 = 500 + 1 is Tile 2,1 of the industrial undeveloped block.
        ''' </summary>
        <System.ComponentModel.Description("I Undeveloped (Tile 2,1)")> Industrial_Undeveloped_TopCenter = 501
        <System.ComponentModel.Description("I Undeveloped (Tile 3,1)")> Industrial_Undeveloped_TopRight = 502
        <System.ComponentModel.Description("I Undeveloped (Tile 1,2)")> Industrial_Undeveloped_CenterLeft = 503
        <System.ComponentModel.Description("I Undeveloped (Tile 2,2)")> Industrial_Undeveloped_Center = 504
        <System.ComponentModel.Description("I Undeveloped (Tile 3,2)")> Industrial_Undeveloped_CenterRight = 505
        <System.ComponentModel.Description("I Undeveloped (Tile 1,3)")> Industrial_Undeveloped_BottomLeft = 506
        <System.ComponentModel.Description("I Undeveloped (Tile 2,3)")> Industrial_Undeveloped_BottomCenter = 507
        ''' <summary>
        ''' 508 ends the industrial undeveloped block, and the staged blocks follow at 509.
        ''' </summary>
        <System.ComponentModel.Description("I Undeveloped (Tile 3,3)")> Industrial_Undeveloped_BottomRight = 508
        ''' <summary>
        ''' Industrial has only Low and High classes, of four stages each, 36 apart: Low 509, High
        ''' 545. There is no Mid or Upper, so residential or commercial class offsets cannot be
        ''' reused here. For example, I3 High = 545 + 2*9 = 563.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 1 Low")> Industrial_Stage1Low_TopLeft = 509
        ''' <summary>
        ''' For staged industrial tiles 509 to 580, rel = tile - 509 gives class rel \ 36 (0 Low, 1
        ''' High), stage (rel Mod 36) \ 9 + 1 and offset rel Mod 9. For 510, rel 1 gives Low, Stage
        ''' 1, offset 1.
        ''' </summary>
        <System.ComponentModel.Description("I1 Low (Tile 2,1)")> Industrial_Stage1Low_TopCenter = 510
        <System.ComponentModel.Description("I1 Low (Tile 3,1)")> Industrial_Stage1Low_TopRight = 511
        <System.ComponentModel.Description("I1 Low (Tile 1,2)")> Industrial_Stage1Low_CenterLeft = 512
        <System.ComponentModel.Description("I1 Low (Tile 2,2)")> Industrial_Stage1Low_Center = 513
        ''' <summary>
        ''' I1 Low (Tile 3,2) at 514 has offset 514 - 509 = 5.
        ''' </summary>
        <System.ComponentModel.Description("I1 Low (Tile 3,2)")> Industrial_Stage1Low_CenterRight = 514
        <System.ComponentModel.Description("I1 Low (Tile 1,3)")> Industrial_Stage1Low_BottomLeft = 515
        <System.ComponentModel.Description("I1 Low (Tile 2,3)")> Industrial_Stage1Low_BottomCenter = 516
        <System.ComponentModel.Description("I1 Low (Tile 3,3)")> Industrial_Stage1Low_BottomRight = 517
        ''' <summary>
        ''' I2 Low starts at 518 = 509 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 2 Low")> Industrial_Stage2Low_TopLeft = 518
        <System.ComponentModel.Description("I2 Low (Tile 2,1)")> Industrial_Stage2Low_TopCenter = 519
        <System.ComponentModel.Description("I2 Low (Tile 3,1)")> Industrial_Stage2Low_TopRight = 520
        <System.ComponentModel.Description("I2 Low (Tile 1,2)")> Industrial_Stage2Low_CenterLeft = 521
        <System.ComponentModel.Description("I2 Low (Tile 2,2)")> Industrial_Stage2Low_Center = 522
        <System.ComponentModel.Description("I2 Low (Tile 3,2)")> Industrial_Stage2Low_CenterRight = 523
        <System.ComponentModel.Description("I2 Low (Tile 1,3)")> Industrial_Stage2Low_BottomLeft = 524
        <System.ComponentModel.Description("I2 Low (Tile 2,3)")> Industrial_Stage2Low_BottomCenter = 525
        <System.ComponentModel.Description("I2 Low (Tile 3,3)")> Industrial_Stage2Low_BottomRight = 526
        ''' <summary>
        ''' I3 Low starts at 527 = 509 + 2 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 3 Low")> Industrial_Stage3Low_TopLeft = 527
        <System.ComponentModel.Description("I3 Low (Tile 2,1)")> Industrial_Stage3Low_TopCenter = 528
        <System.ComponentModel.Description("I3 Low (Tile 3,1)")> Industrial_Stage3Low_TopRight = 529
        <System.ComponentModel.Description("I3 Low (Tile 1,2)")> Industrial_Stage3Low_CenterLeft = 530
        <System.ComponentModel.Description("I3 Low (Tile 2,2)")> Industrial_Stage3Low_Center = 531
        <System.ComponentModel.Description("I3 Low (Tile 3,2)")> Industrial_Stage3Low_CenterRight = 532
        <System.ComponentModel.Description("I3 Low (Tile 1,3)")> Industrial_Stage3Low_BottomLeft = 533
        <System.ComponentModel.Description("I3 Low (Tile 2,3)")> Industrial_Stage3Low_BottomCenter = 534
        <System.ComponentModel.Description("I3 Low (Tile 3,3)")> Industrial_Stage3Low_BottomRight = 535
        ''' <summary>
        ''' I4 Low at 536. Adding 9 gives 545, Stage 1 High.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 4 Low")> Industrial_Stage4Low_TopLeft = 536
        <System.ComponentModel.Description("I4 Low (Tile 2,1)")> Industrial_Stage4Low_TopCenter = 537
        <System.ComponentModel.Description("I4 Low (Tile 3,1)")> Industrial_Stage4Low_TopRight = 538
        <System.ComponentModel.Description("I4 Low (Tile 1,2)")> Industrial_Stage4Low_CenterLeft = 539
        <System.ComponentModel.Description("I4 Low (Tile 2,2)")> Industrial_Stage4Low_Center = 540
        <System.ComponentModel.Description("I4 Low (Tile 3,2)")> Industrial_Stage4Low_CenterRight = 541
        <System.ComponentModel.Description("I4 Low (Tile 1,3)")> Industrial_Stage4Low_BottomLeft = 542
        <System.ComponentModel.Description("I4 Low (Tile 2,3)")> Industrial_Stage4Low_BottomCenter = 543
        <System.ComponentModel.Description("I4 Low (Tile 3,3)")> Industrial_Stage4Low_BottomRight = 544
        ''' <summary>
        ''' The same industrial stage one class up is + 36: I2 Low 518 + 36 = 554, I2 High.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 1 High")> Industrial_Stage1High_TopLeft = 545
        <System.ComponentModel.Description("I1 High (Tile 2,1)")> Industrial_Stage1High_TopCenter = 546
        <System.ComponentModel.Description("I1 High (Tile 3,1)")> Industrial_Stage1High_TopRight = 547
        ''' <summary>
        ''' I1 High (Tile 1,2) at 548: rel 39, 39 \ 36 = 1 gives High, 3 \ 9 + 1 = 1 gives Stage 1,
        ''' and 3 Mod 9 = 3.
        ''' </summary>
        <System.ComponentModel.Description("I1 High (Tile 1,2)")> Industrial_Stage1High_CenterLeft = 548
        <System.ComponentModel.Description("I1 High (Tile 2,2)")> Industrial_Stage1High_Center = 549
        <System.ComponentModel.Description("I1 High (Tile 3,2)")> Industrial_Stage1High_CenterRight = 550
        <System.ComponentModel.Description("I1 High (Tile 1,3)")> Industrial_Stage1High_BottomLeft = 551
        <System.ComponentModel.Description("I1 High (Tile 2,3)")> Industrial_Stage1High_BottomCenter = 552
        <System.ComponentModel.Description("I1 High (Tile 3,3)")> Industrial_Stage1High_BottomRight = 553
        ''' <summary>
        ''' I2 High starts at 554 = 545 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 2 High")> Industrial_Stage2High_TopLeft = 554
        <System.ComponentModel.Description("I2 High (Tile 2,1)")> Industrial_Stage2High_TopCenter = 555
        <System.ComponentModel.Description("I2 High (Tile 3,1)")> Industrial_Stage2High_TopRight = 556
        <System.ComponentModel.Description("I2 High (Tile 1,2)")> Industrial_Stage2High_CenterLeft = 557
        <System.ComponentModel.Description("I2 High (Tile 2,2)")> Industrial_Stage2High_Center = 558
        <System.ComponentModel.Description("I2 High (Tile 3,2)")> Industrial_Stage2High_CenterRight = 559
        <System.ComponentModel.Description("I2 High (Tile 1,3)")> Industrial_Stage2High_BottomLeft = 560
        <System.ComponentModel.Description("I2 High (Tile 2,3)")> Industrial_Stage2High_BottomCenter = 561
        <System.ComponentModel.Description("I2 High (Tile 3,3)")> Industrial_Stage2High_BottomRight = 562
        ''' <summary>
        ''' Decoding I3 High at 563: rel 54, 54 \ 36 = 1 gives High, 54 Mod 36 = 18, and 18 \ 9 + 1
        ''' = 3 gives Stage 3.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 3 High")> Industrial_Stage3High_TopLeft = 563
        <System.ComponentModel.Description("I3 High (Tile 2,1)")> Industrial_Stage3High_TopCenter = 564
        <System.ComponentModel.Description("I3 High (Tile 3,1)")> Industrial_Stage3High_TopRight = 565
        <System.ComponentModel.Description("I3 High (Tile 1,2)")> Industrial_Stage3High_CenterLeft = 566
        <System.ComponentModel.Description("I3 High (Tile 2,2)")> Industrial_Stage3High_Center = 567
        <System.ComponentModel.Description("I3 High (Tile 3,2)")> Industrial_Stage3High_CenterRight = 568
        <System.ComponentModel.Description("I3 High (Tile 1,3)")> Industrial_Stage3High_BottomLeft = 569
        <System.ComponentModel.Description("I3 High (Tile 2,3)")> Industrial_Stage3High_BottomCenter = 570
        <System.ComponentModel.Description("I3 High (Tile 3,3)")> Industrial_Stage3High_BottomRight = 571
        ''' <summary>
        ''' I4 High starts at 572 = 545 + 3 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Industrial Stage 4 High")> Industrial_Stage4High_TopLeft = 572
        <System.ComponentModel.Description("I4 High (Tile 2,1)")> Industrial_Stage4High_TopCenter = 573
        <System.ComponentModel.Description("I4 High (Tile 3,1)")> Industrial_Stage4High_TopRight = 574
        <System.ComponentModel.Description("I4 High (Tile 1,2)")> Industrial_Stage4High_CenterLeft = 575
        <System.ComponentModel.Description("I4 High (Tile 2,2)")> Industrial_Stage4High_Center = 576
        <System.ComponentModel.Description("I4 High (Tile 3,2)")> Industrial_Stage4High_CenterRight = 577
        <System.ComponentModel.Description("I4 High (Tile 1,3)")> Industrial_Stage4High_BottomLeft = 578
        <System.ComponentModel.Description("I4 High (Tile 2,3)")> Industrial_Stage4High_BottomCenter = 579
        ''' <summary>
        ''' 580 ends the industrial range. The industrial rule would give class (581 - 509) \ 36 = 2
        ''' for 581, which is the Police Station, so the rule must stop at 580.
        ''' </summary>
        <System.ComponentModel.Description("I4 High (Tile 3,3)")> Industrial_Stage4High_BottomRight = 580
        ''' <summary>
        ''' Police Station and Fire Department are ordinary 3x3 blocks, 581 to 589 and 590 to 598.
        ''' They sit between the zones and the 4x4 buildings.
        ''' </summary>
        <System.ComponentModel.Description("Police Station")> PoliceStation_TopLeft = 581
        <System.ComponentModel.Description("Police Station (Tile 2,1)")> PoliceStation_TopCenter = 582
        <System.ComponentModel.Description("Police Station (Tile 3,1)")> PoliceStation_TopRight = 583
        <System.ComponentModel.Description("Police Station (Tile 1,2)")> PoliceStation_CenterLeft = 584
        ''' <summary>
        ''' The Police Station center is 581 + 4 = 585.
        ''' </summary>
        <System.ComponentModel.Description("Police Station (Tile 2,2)")> PoliceStation_Center = 585
        <System.ComponentModel.Description("Police Station (Tile 3,2)")> PoliceStation_CenterRight = 586
        <System.ComponentModel.Description("Police Station (Tile 1,3)")> PoliceStation_BottomLeft = 587
        <System.ComponentModel.Description("Police Station (Tile 2,3)")> PoliceStation_BottomCenter = 588
        ''' <summary>
        ''' 589 = 581 + 8 is the Police Station bottom-right.
        ''' </summary>
        <System.ComponentModel.Description("Police Station (Tile 3,3)")> PoliceStation_BottomRight = 589
        ''' <summary>
        ''' Fire Department starts at 590 = 581 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Fire Department")> FireDepartment_TopLeft = 590
        <System.ComponentModel.Description("Fire Department (Tile 2,1)")> FireDepartment_TopCenter = 591
        <System.ComponentModel.Description("Fire Department (Tile 3,1)")> FireDepartment_TopRight = 592
        <System.ComponentModel.Description("Fire Department (Tile 1,2)")> FireDepartment_CenterLeft = 593
        <System.ComponentModel.Description("Fire Department (Tile 2,2)")> FireDepartment_Center = 594
        <System.ComponentModel.Description("Fire Department (Tile 3,2)")> FireDepartment_CenterRight = 595
        ''' <summary>
        ''' Fire Department (Tile 1,3) at 596 = 590 + 6.
        ''' </summary>
        <System.ComponentModel.Description("Fire Department (Tile 1,3)")> FireDepartment_BottomLeft = 596
        <System.ComponentModel.Description("Fire Department (Tile 2,3)")> FireDepartment_BottomCenter = 597
        ''' <summary>
        ''' 598 = 590 + 8 ends the last 3x3 block before the 4x4 group at 599.
        ''' </summary>
        <System.ComponentModel.Description("Fire Department (Tile 3,3)")> FireDepartment_BottomRight = 598
        ''' <summary>
        ''' Each 4x4 building takes sixteen consecutive numbers in row order. Tile (col,row) =
        ''' TopLeft + (row-1)*4 + (col-1). For example, Stadium (Open) (Tile 3,3) = 599 + 2*4 + 2 =
        ''' 609. Here the member names switch to Upper/Lower and CenterL/CenterR, so tile positions
        ''' come from the numbers, not the names.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Open)")> StadiumOpen_TopLeft = 599
        ''' <summary>
        ''' A 4x4 tile decodes as offset = tile - TopLeft, column = offset Mod 4 + 1, row = offset \
        ''' 4 + 1. For 600, offset 1 gives Tile 2,1.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Open) (Tile 2,1)")> StadiumOpen_TopCenterL = 600
        <System.ComponentModel.Description("Stadium (Open) (Tile 3,1)")> StadiumOpen_TopCenterR = 601
        <System.ComponentModel.Description("Stadium (Open) (Tile 4,1)")> StadiumOpen_TopRight = 602
        <System.ComponentModel.Description("Stadium (Open) (Tile 1,2)")> StadiumOpen_UpperLeft = 603
        <System.ComponentModel.Description("Stadium (Open) (Tile 2,2)")> StadiumOpen_UpperCenterL = 604
        <System.ComponentModel.Description("Stadium (Open) (Tile 3,2)")> StadiumOpen_UpperCenterR = 605
        <System.ComponentModel.Description("Stadium (Open) (Tile 4,2)")> StadiumOpen_UpperRight = 606
        ''' <summary>
        ''' Row 3 starts at TopLeft + 8: 599 + 8 = 607, the first Lower member. Rows 1 to 4 start at
        ''' offsets 0, 4, 8 and 12.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Open) (Tile 1,3)")> StadiumOpen_LowerLeft = 607
        <System.ComponentModel.Description("Stadium (Open) (Tile 2,3)")> StadiumOpen_LowerCenterL = 608
        <System.ComponentModel.Description("Stadium (Open) (Tile 3,3)")> StadiumOpen_LowerCenterR = 609
        ''' <summary>
        ''' StadiumOpen_LowerRight at 610 has offset 11: 11 Mod 4 + 1 = 4 and 11 \ 4 + 1 = 3.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Open) (Tile 4,3)")> StadiumOpen_LowerRight = 610
        <System.ComponentModel.Description("Stadium (Open) (Tile 1,4)")> StadiumOpen_BottomLeft = 611
        <System.ComponentModel.Description("Stadium (Open) (Tile 2,4)")> StadiumOpen_BottomCenterL = 612
        <System.ComponentModel.Description("Stadium (Open) (Tile 3,4)")> StadiumOpen_BottomCenterR = 613
        ''' <summary>
        ''' 614 = 599 + 15 ends the open stadium, and Seaport starts at 615 = 599 + 16.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Open) (Tile 4,4)")> StadiumOpen_BottomRight = 614
        ''' <summary>
        ''' No 4x4 or 6x6 building has a member with the &amp;H8000 bit set. Those whole-building
        ''' members exist only for 3x3 blocks.
        ''' </summary>
        <System.ComponentModel.Description("Seaport")> Seaport_TopLeft = 615
        <System.ComponentModel.Description("Seaport (Tile 2,1)")> Seaport_TopCenterL = 616
        <System.ComponentModel.Description("Seaport (Tile 3,1)")> Seaport_TopCenterR = 617
        <System.ComponentModel.Description("Seaport (Tile 4,1)")> Seaport_TopRight = 618
        <System.ComponentModel.Description("Seaport (Tile 1,2)")> Seaport_UpperLeft = 619
        ''' <summary>
        ''' Seaport_UpperCenterL at 620 has offset 5: 5 Mod 4 + 1 = 2 and 5 \ 4 + 1 = 2.
        ''' </summary>
        <System.ComponentModel.Description("Seaport (Tile 2,2)")> Seaport_UpperCenterL = 620
        <System.ComponentModel.Description("Seaport (Tile 3,2)")> Seaport_UpperCenterR = 621
        <System.ComponentModel.Description("Seaport (Tile 4,2)")> Seaport_UpperRight = 622
        <System.ComponentModel.Description("Seaport (Tile 1,3)")> Seaport_LowerLeft = 623
        <System.ComponentModel.Description("Seaport (Tile 2,3)")> Seaport_LowerCenterL = 624
        ''' <summary>
        ''' Decoding Seaport_LowerCenterR at 625: offset 10, 10 Mod 4 + 1 = 3 and 10 \ 4 + 1 = 3,
        ''' Tile 3,3.
        ''' </summary>
        <System.ComponentModel.Description("Seaport (Tile 3,3)")> Seaport_LowerCenterR = 625
        <System.ComponentModel.Description("Seaport (Tile 4,3)")> Seaport_LowerRight = 626
        <System.ComponentModel.Description("Seaport (Tile 1,4)")> Seaport_BottomLeft = 627
        <System.ComponentModel.Description("Seaport (Tile 2,4)")> Seaport_BottomCenterL = 628
        <System.ComponentModel.Description("Seaport (Tile 3,4)")> Seaport_BottomCenterR = 629
        <System.ComponentModel.Description("Seaport (Tile 4,4)")> Seaport_BottomRight = 630
        ''' <summary>
        ''' Nuclear Power Plant starts at 631 = 599 + 2 * 16.
        ''' </summary>
        <System.ComponentModel.Description("Nuclear Power Plant")> NuclearPlant_TopLeft = 631
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 2,1)")> NuclearPlant_TopCenterL = 632
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 3,1)")> NuclearPlant_TopCenterR = 633
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 4,1)")> NuclearPlant_TopRight = 634
        ''' <summary>
        ''' NuclearPlant_UpperLeft at 635 = 631 + 4, the first tile of row 2.
        ''' </summary>
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 1,2)")> NuclearPlant_UpperLeft = 635
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 2,2)")> NuclearPlant_UpperCenterL = 636
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 3,2)")> NuclearPlant_UpperCenterR = 637
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 4,2)")> NuclearPlant_UpperRight = 638
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 1,3)")> NuclearPlant_LowerLeft = 639
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 2,3)")> NuclearPlant_LowerCenterL = 640
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 3,3)")> NuclearPlant_LowerCenterR = 641
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 4,3)")> NuclearPlant_LowerRight = 642
        ''' <summary>
        ''' NuclearPlant_BottomLeft at 643 = 631 + 12, the first tile of row 4.
        ''' </summary>
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 1,4)")> NuclearPlant_BottomLeft = 643
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 2,4)")> NuclearPlant_BottomCenterL = 644
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 3,4)")> NuclearPlant_BottomCenterR = 645
        <System.ComponentModel.Description("Nuclear Power Plant (Tile 4,4)")> NuclearPlant_BottomRight = 646
        ''' <summary>
        ''' Coal Power Plant starts at 647 = 599 + 3 * 16. For tiles 599 to 662, (tile - 599) \ 16
        ''' gives 0 open stadium, 1 seaport, 2 nuclear and 3 coal.
        ''' </summary>
        <System.ComponentModel.Description("Coal Power Plant")> CoalPlant_TopLeft = 647
        <System.ComponentModel.Description("Coal Power Plant (Tile 2,1)")> CoalPlant_TopCenterL = 648
        <System.ComponentModel.Description("Coal Power Plant (Tile 3,1)")> CoalPlant_TopCenterR = 649
        <System.ComponentModel.Description("Coal Power Plant (Tile 4,1)")> CoalPlant_TopRight = 650
        <System.ComponentModel.Description("Coal Power Plant (Tile 1,2)")> CoalPlant_UpperLeft = 651
        <System.ComponentModel.Description("Coal Power Plant (Tile 2,2)")> CoalPlant_UpperCenterL = 652
        ''' <summary>
        ''' CoalPlant_UpperCenterR at 653 has offset 6: 6 Mod 4 + 1 = 3 and 6 \ 4 + 1 = 2.
        ''' </summary>
        <System.ComponentModel.Description("Coal Power Plant (Tile 3,2)")> CoalPlant_UpperCenterR = 653
        <System.ComponentModel.Description("Coal Power Plant (Tile 4,2)")> CoalPlant_UpperRight = 654
        <System.ComponentModel.Description("Coal Power Plant (Tile 1,3)")> CoalPlant_LowerLeft = 655
        <System.ComponentModel.Description("Coal Power Plant (Tile 2,3)")> CoalPlant_LowerCenterL = 656
        <System.ComponentModel.Description("Coal Power Plant (Tile 3,3)")> CoalPlant_LowerCenterR = 657
        <System.ComponentModel.Description("Coal Power Plant (Tile 4,3)")> CoalPlant_LowerRight = 658
        <System.ComponentModel.Description("Coal Power Plant (Tile 1,4)")> CoalPlant_BottomLeft = 659
        <System.ComponentModel.Description("Coal Power Plant (Tile 2,4)")> CoalPlant_BottomCenterL = 660
        <System.ComponentModel.Description("Coal Power Plant (Tile 3,4)")> CoalPlant_BottomCenterR = 661
        ''' <summary>
        ''' 662 ends this 4x4 group. The domed stadium at 870 lies outside it, so the index rule
        ''' above does not reach it.
        ''' </summary>
        <System.ComponentModel.Description("Coal Power Plant (Tile 4,4)")> CoalPlant_BottomRight = 662
        ''' <summary>
        ''' The airport is 6x6, thirty-six numbers in row order from 663 to 698. Tile (col,row) =
        ''' 663 + (row-1)*6 + (col-1). For example, Airport (Tile 4,3) = 663 + 2*6 + 3 = 678. The
        ''' inner names (TopRow2, 3rdRow4) count columns, not rows.
        ''' </summary>
        <System.ComponentModel.Description("Airport")> Airport_TopLeft = 663
        ''' <summary>
        ''' An airport tile decodes as offset = tile - 663, column = offset Mod 6 + 1, row = offset
        ''' \ 6 + 1. For 664, offset 1 gives Tile 2,1.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 2,1)")> Airport_TopRow2 = 664
        <System.ComponentModel.Description("Airport (Tile 3,1)")> Airport_TopRow3 = 665
        <System.ComponentModel.Description("Airport (Tile 4,1)")> Airport_TopRow4 = 666
        <System.ComponentModel.Description("Airport (Tile 5,1)")> Airport_TopRow5 = 667
        <System.ComponentModel.Description("Airport (Tile 6,1)")> Airport_TopRight = 668
        ''' <summary>
        ''' Row 2 starts at 663 + 6 = 669, and row r starts at 663 + (r - 1) * 6.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 1,2)")> Airport_2ndRowLeft = 669
        <System.ComponentModel.Description("Airport (Tile 2,2)")> Airport_2ndRow2 = 670
        <System.ComponentModel.Description("Airport (Tile 3,2)")> Airport_2ndRow3 = 671
        <System.ComponentModel.Description("Airport (Tile 4,2)")> Airport_2ndRow4 = 672
        ''' <summary>
        ''' Airport_2ndRow5 at 673 has offset 10: 10 Mod 6 + 1 = 5 and 10 \ 6 + 1 = 2.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 5,2)")> Airport_2ndRow5 = 673
        <System.ComponentModel.Description("Airport (Tile 6,2)")> Airport_2ndRowRight = 674
        <System.ComponentModel.Description("Airport (Tile 1,3)")> Airport_3rdRowLeft = 675
        <System.ComponentModel.Description("Airport (Tile 2,3)")> Airport_3rdRow2 = 676
        <System.ComponentModel.Description("Airport (Tile 3,3)")> Airport_3rdRow3 = 677
        <System.ComponentModel.Description("Airport (Tile 4,3)")> Airport_3rdRow4 = 678
        <System.ComponentModel.Description("Airport (Tile 5,3)")> Airport_3rdRow5 = 679
        ''' <summary>
        ''' Airport_3rdRowRight at 680 has offset 17: 17 Mod 6 + 1 = 6 and 17 \ 6 + 1 = 3.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 6,3)")> Airport_3rdRowRight = 680
        <System.ComponentModel.Description("Airport (Tile 1,4)")> Airport_4thRowLeft = 681
        <System.ComponentModel.Description("Airport (Tile 2,4)")> Airport_4thRow2 = 682
        <System.ComponentModel.Description("Airport (Tile 3,4)")> Airport_4thRow3 = 683
        <System.ComponentModel.Description("Airport (Tile 4,4)")> Airport_4thRow4 = 684
        <System.ComponentModel.Description("Airport (Tile 5,4)")> Airport_4thRow5 = 685
        <System.ComponentModel.Description("Airport (Tile 6,4)")> Airport_4thRowRight = 686
        <System.ComponentModel.Description("Airport (Tile 1,5)")> Airport_5thRowLeft = 687
        <System.ComponentModel.Description("Airport (Tile 2,5)")> Airport_5thRow2 = 688
        <System.ComponentModel.Description("Airport (Tile 3,5)")> Airport_5thRow3 = 689
        ''' <summary>
        ''' Decoding Airport_5thRow4 at 690: offset 27, 27 Mod 6 + 1 = 4 and 27 \ 6 + 1 = 5, Tile
        ''' 4,5.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 4,5)")> Airport_5thRow4 = 690
        <System.ComponentModel.Description("Airport (Tile 5,5)")> Airport_5thRow5 = 691
        ''' <summary>
        ''' Airport_5thRowRight at 692 has offset 29: 29 Mod 6 + 1 = 6 and 29 \ 6 + 1 = 5.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 6,5)")> Airport_5thRowRight = 692
        <System.ComponentModel.Description("Airport (Tile 1,6)")> Airport_BottomLeft = 693
        <System.ComponentModel.Description("Airport (Tile 2,6)")> Airport_BottomRow2 = 694
        <System.ComponentModel.Description("Airport (Tile 3,6)")> Airport_BottomRow3 = 695
        <System.ComponentModel.Description("Airport (Tile 4,6)")> Airport_BottomRow4 = 696
        <System.ComponentModel.Description("Airport (Tile 5,6)")> Airport_BottomRow5 = 697
        ''' <summary>
        ''' 698 = 663 + 35 ends the airport, which has no whole-building member.
        ''' </summary>
        <System.ComponentModel.Description("Airport (Tile 6,6)")> Airport_BottomRight = 698
        ''' <summary>
        ''' The Mayor's House has four stages, each its own 3x3 block nine numbers after the
        ''' previous one. Stage N starts at 699 + (N-1)*9, for example Stage 3 = 699 + 18 = 717.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 1)")> MayorsHouse_Stage1_TopLeft = 699
        ''' <summary>
        ''' 700 = 699 + 1 is Tile 2,1 of Stage 1, and each stage follows the 3x3 rule on its own.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 2,1)")> MayorsHouse_Stage1_TopCenter = 700
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 3,1)")> MayorsHouse_Stage1_TopRight = 701
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 1,2)")> MayorsHouse_Stage1_CenterLeft = 702
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 2,2)")> MayorsHouse_Stage1_Center = 703
        ''' <summary>
        ''' MayorsHouse_Stage1_CenterRight at 704 has offset 5 from 699.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 3,2)")> MayorsHouse_Stage1_CenterRight = 704
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 1,3)")> MayorsHouse_Stage1_BottomLeft = 705
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 2,3)")> MayorsHouse_Stage1_BottomCenter = 706
        <System.ComponentModel.Description("Mayor's House (Stage 1) (Tile 3,3)")> MayorsHouse_Stage1_BottomRight = 707
        ''' <summary>
        ''' Stage 2 starts at 708 = 699 + 9. Moving the house one stage up is + 9 on any of its
        ''' tiles.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 2)")> MayorsHouse_Stage2_TopLeft = 708
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 2,1)")> MayorsHouse_Stage2_TopCenter = 709
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 3,1)")> MayorsHouse_Stage2_TopRight = 710
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 1,2)")> MayorsHouse_Stage2_CenterLeft = 711
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 2,2)")> MayorsHouse_Stage2_Center = 712
        ''' <summary>
        ''' MayorsHouse_Stage2_CenterRight at 713: (713 - 699) \ 9 + 1 = 2 and (713 - 699) Mod 9 =
        ''' 5.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 3,2)")> MayorsHouse_Stage2_CenterRight = 713
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 1,3)")> MayorsHouse_Stage2_BottomLeft = 714
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 2,3)")> MayorsHouse_Stage2_BottomCenter = 715
        <System.ComponentModel.Description("Mayor's House (Stage 2) (Tile 3,3)")> MayorsHouse_Stage2_BottomRight = 716
        <System.ComponentModel.Description("Mayor's House (Stage 3)")> MayorsHouse_Stage3_TopLeft = 717
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 2,1)")> MayorsHouse_Stage3_TopCenter = 718
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 3,1)")> MayorsHouse_Stage3_TopRight = 719
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 1,2)")> MayorsHouse_Stage3_CenterLeft = 720
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 2,2)")> MayorsHouse_Stage3_Center = 721
        ''' <summary>
        ''' MayorsHouse_Stage3_CenterRight at 722 = 713 + 9, the same tile one stage later.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 3,2)")> MayorsHouse_Stage3_CenterRight = 722
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 1,3)")> MayorsHouse_Stage3_BottomLeft = 723
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 2,3)")> MayorsHouse_Stage3_BottomCenter = 724
        <System.ComponentModel.Description("Mayor's House (Stage 3) (Tile 3,3)")> MayorsHouse_Stage3_BottomRight = 725
        ''' <summary>
        ''' Stage 4 at 726 is the last stage. Adding 9 gives 735, the Bank, so a stage step must
        ''' stop at Stage 4.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 4)")> MayorsHouse_Stage4_TopLeft = 726
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 2,1)")> MayorsHouse_Stage4_TopCenter = 727
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 3,1)")> MayorsHouse_Stage4_TopRight = 728
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 1,2)")> MayorsHouse_Stage4_CenterLeft = 729
        ''' <summary>
        ''' Decoding tiles 699 to 734: stage = (tile - 699) \ 9 + 1 and offset = (tile - 699) Mod 9.
        ''' For 730, 31 gives Stage 4 at offset 4, the center.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 2,2)")> MayorsHouse_Stage4_Center = 730
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 3,2)")> MayorsHouse_Stage4_CenterRight = 731
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 1,3)")> MayorsHouse_Stage4_BottomLeft = 732
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 2,3)")> MayorsHouse_Stage4_BottomCenter = 733
        ''' <summary>
        ''' 734 = 699 + 35 ends the Mayor's House stages.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 4) (Tile 3,3)")> MayorsHouse_Stage4_BottomRight = 734
        ''' <summary>
        ''' From Bank through Train Station, each special building is a 3x3 block of nine
        ''' consecutive numbers, running from 735 to 851.
        ''' </summary>
        <System.ComponentModel.Description("Bank")> Bank_TopLeft = 735
        ''' <summary>
        ''' For tiles 735 to 851, (tile - 735) \ 9 gives the building in listed order, from 0 for
        ''' the Bank to 12 for the Train Station, and (tile - 735) Mod 9 gives its 3x3 offset.
        ''' </summary>
        <System.ComponentModel.Description("Bank (Tile 2,1)")> Bank_TopCenter = 736
        <System.ComponentModel.Description("Bank (Tile 3,1)")> Bank_TopRight = 737
        <System.ComponentModel.Description("Bank (Tile 1,2)")> Bank_CenterLeft = 738
        <System.ComponentModel.Description("Bank (Tile 2,2)")> Bank_Center = 739
        ''' <summary>
        ''' Bank (Tile 3,2) at 740 has offset 5 from 735.
        ''' </summary>
        <System.ComponentModel.Description("Bank (Tile 3,2)")> Bank_CenterRight = 740
        <System.ComponentModel.Description("Bank (Tile 1,3)")> Bank_BottomLeft = 741
        <System.ComponentModel.Description("Bank (Tile 2,3)")> Bank_BottomCenter = 742
        <System.ComponentModel.Description("Bank (Tile 3,3)")> Bank_BottomRight = 743
        ''' <summary>
        ''' Amusement Park starts at 744 = 735 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Amusement Park")> AmusementPark_TopLeft = 744
        <System.ComponentModel.Description("Amusement Park (Tile 2,1)")> AmusementPark_TopCenter = 745
        <System.ComponentModel.Description("Amusement Park (Tile 3,1)")> AmusementPark_TopRight = 746
        <System.ComponentModel.Description("Amusement Park (Tile 1,2)")> AmusementPark_CenterLeft = 747
        <System.ComponentModel.Description("Amusement Park (Tile 2,2)")> AmusementPark_Center = 748
        <System.ComponentModel.Description("Amusement Park (Tile 3,2)")> AmusementPark_CenterRight = 749
        <System.ComponentModel.Description("Amusement Park (Tile 1,3)")> AmusementPark_BottomLeft = 750
        <System.ComponentModel.Description("Amusement Park (Tile 2,3)")> AmusementPark_BottomCenter = 751
        <System.ComponentModel.Description("Amusement Park (Tile 3,3)")> AmusementPark_BottomRight = 752
        ''' <summary>
        ''' Zoo starts at 753 = 735 + 2 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Zoo")> Zoo_TopLeft = 753
        <System.ComponentModel.Description("Zoo (Tile 2,1)")> Zoo_TopCenter = 754
        <System.ComponentModel.Description("Zoo (Tile 3,1)")> Zoo_TopRight = 755
        <System.ComponentModel.Description("Zoo (Tile 1,2)")> Zoo_CenterLeft = 756
        <System.ComponentModel.Description("Zoo (Tile 2,2)")> Zoo_Center = 757
        ''' <summary>
        ''' Decoding Zoo (Tile 3,2) at 758: (758 - 735) \ 9 = 2 gives the Zoo, and 23 Mod 9 = 5
        ''' gives the tile position.
        ''' </summary>
        <System.ComponentModel.Description("Zoo (Tile 3,2)")> Zoo_CenterRight = 758
        <System.ComponentModel.Description("Zoo (Tile 1,3)")> Zoo_BottomLeft = 759
        <System.ComponentModel.Description("Zoo (Tile 2,3)")> Zoo_BottomCenter = 760
        <System.ComponentModel.Description("Zoo (Tile 3,3)")> Zoo_BottomRight = 761
        ''' <summary>
        ''' Casino starts at 762 = 735 + 3 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Casino")> Casino_TopLeft = 762
        <System.ComponentModel.Description("Casino (Tile 2,1)")> Casino_TopCenter = 763
        <System.ComponentModel.Description("Casino (Tile 3,1)")> Casino_TopRight = 764
        <System.ComponentModel.Description("Casino (Tile 1,2)")> Casino_CenterLeft = 765
        <System.ComponentModel.Description("Casino (Tile 2,2)")> Casino_Center = 766
        ''' <summary>
        ''' Casino (Tile 3,2) at 767 = 762 + 5.
        ''' </summary>
        <System.ComponentModel.Description("Casino (Tile 3,2)")> Casino_CenterRight = 767
        <System.ComponentModel.Description("Casino (Tile 1,3)")> Casino_BottomLeft = 768
        <System.ComponentModel.Description("Casino (Tile 2,3)")> Casino_BottomCenter = 769
        <System.ComponentModel.Description("Casino (Tile 3,3)")> Casino_BottomRight = 770
        ''' <summary>
        ''' Police HQ at 771 = 735 + 4 * 9 is its own block, not a stage of the Police Station at
        ''' 581.
        ''' </summary>
        <System.ComponentModel.Description("Police HQ")> PoliceHQ_TopLeft = 771
        <System.ComponentModel.Description("Police HQ (Tile 2,1)")> PoliceHQ_TopCenter = 772
        <System.ComponentModel.Description("Police HQ (Tile 3,1)")> PoliceHQ_TopRight = 773
        <System.ComponentModel.Description("Police HQ (Tile 1,2)")> PoliceHQ_CenterLeft = 774
        <System.ComponentModel.Description("Police HQ (Tile 2,2)")> PoliceHQ_Center = 775
        ''' <summary>
        ''' Police HQ (Tile 3,2) at 776 = 771 + 5.
        ''' </summary>
        <System.ComponentModel.Description("Police HQ (Tile 3,2)")> PoliceHQ_CenterRight = 776
        <System.ComponentModel.Description("Police HQ (Tile 1,3)")> PoliceHQ_BottomLeft = 777
        <System.ComponentModel.Description("Police HQ (Tile 2,3)")> PoliceHQ_BottomCenter = 778
        <System.ComponentModel.Description("Police HQ (Tile 3,3)")> PoliceHQ_BottomRight = 779
        ''' <summary>
        ''' Fire HQ at 780 = 735 + 5 * 9 is likewise separate from the Fire Department at 590.
        ''' </summary>
        <System.ComponentModel.Description("Fire HQ")> FireHQ_TopLeft = 780
        <System.ComponentModel.Description("Fire HQ (Tile 2,1)")> FireHQ_TopCenter = 781
        <System.ComponentModel.Description("Fire HQ (Tile 3,1)")> FireHQ_TopRight = 782
        <System.ComponentModel.Description("Fire HQ (Tile 1,2)")> FireHQ_CenterLeft = 783
        <System.ComponentModel.Description("Fire HQ (Tile 2,2)")> FireHQ_Center = 784
        <System.ComponentModel.Description("Fire HQ (Tile 3,2)")> FireHQ_CenterRight = 785
        <System.ComponentModel.Description("Fire HQ (Tile 1,3)")> FireHQ_BottomLeft = 786
        <System.ComponentModel.Description("Fire HQ (Tile 2,3)")> FireHQ_BottomCenter = 787
        <System.ComponentModel.Description("Fire HQ (Tile 3,3)")> FireHQ_BottomRight = 788
        ''' <summary>
        ''' Fountain starts at 789 = 735 + 6 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Fountain")> Fountain_TopLeft = 789
        <System.ComponentModel.Description("Fountain (Tile 2,1)")> Fountain_TopCenter = 790
        <System.ComponentModel.Description("Fountain (Tile 3,1)")> Fountain_TopRight = 791
        <System.ComponentModel.Description("Fountain (Tile 1,2)")> Fountain_CenterLeft = 792
        <System.ComponentModel.Description("Fountain (Tile 2,2)")> Fountain_Center = 793
        <System.ComponentModel.Description("Fountain (Tile 3,2)")> Fountain_CenterRight = 794
        ''' <summary>
        ''' Fountain (Tile 1,3) at 795: (795 - 735) \ 9 = 6 and 60 Mod 9 = 6, the first tile of the
        ''' bottom row.
        ''' </summary>
        <System.ComponentModel.Description("Fountain (Tile 1,3)")> Fountain_BottomLeft = 795
        <System.ComponentModel.Description("Fountain (Tile 2,3)")> Fountain_BottomCenter = 796
        <System.ComponentModel.Description("Fountain (Tile 3,3)")> Fountain_BottomRight = 797
        ''' <summary>
        ''' The block at 798 is index (798 - 735) \ 9 = 7.
        ''' </summary>
        <System.ComponentModel.Description("Mario Statue")> MarioStatue_TopLeft = 798
        <System.ComponentModel.Description("Mario Statue (Tile 2,1)")> MarioStatue_TopCenter = 799
        <System.ComponentModel.Description("Mario Statue (Tile 3,1)")> MarioStatue_TopRight = 800
        <System.ComponentModel.Description("Mario Statue (Tile 1,2)")> MarioStatue_CenterLeft = 801
        <System.ComponentModel.Description("Mario Statue (Tile 2,2)")> MarioStatue_Center = 802
        <System.ComponentModel.Description("Mario Statue (Tile 3,2)")> MarioStatue_CenterRight = 803
        <System.ComponentModel.Description("Mario Statue (Tile 1,3)")> MarioStatue_BottomLeft = 804
        <System.ComponentModel.Description("Mario Statue (Tile 2,3)")> MarioStatue_BottomCenter = 805
        <System.ComponentModel.Description("Mario Statue (Tile 3,3)")> MarioStatue_BottomRight = 806
        ''' <summary>
        ''' Expo starts at 807 = 735 + 8 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Expo")> Expo_TopLeft = 807
        <System.ComponentModel.Description("Expo (Tile 2,1)")> Expo_TopCenter = 808
        <System.ComponentModel.Description("Expo (Tile 3,1)")> Expo_TopRight = 809
        ''' <summary>
        ''' Expo (Tile 1,2) at 810 = 807 + 3.
        ''' </summary>
        <System.ComponentModel.Description("Expo (Tile 1,2)")> Expo_CenterLeft = 810
        <System.ComponentModel.Description("Expo (Tile 2,2)")> Expo_Center = 811
        <System.ComponentModel.Description("Expo (Tile 3,2)")> Expo_CenterRight = 812
        <System.ComponentModel.Description("Expo (Tile 1,3)")> Expo_BottomLeft = 813
        <System.ComponentModel.Description("Expo (Tile 2,3)")> Expo_BottomCenter = 814
        <System.ComponentModel.Description("Expo (Tile 3,3)")> Expo_BottomRight = 815
        ''' <summary>
        ''' Windmill starts at 816 = 735 + 9 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Windmill")> Windmill_TopLeft = 816
        <System.ComponentModel.Description("Windmill (Tile 2,1)")> Windmill_TopCenter = 817
        <System.ComponentModel.Description("Windmill (Tile 3,1)")> Windmill_TopRight = 818
        ''' <summary>
        ''' Windmill (Tile 1,2) at 819 = 816 + 3.
        ''' </summary>
        <System.ComponentModel.Description("Windmill (Tile 1,2)")> Windmill_CenterLeft = 819
        <System.ComponentModel.Description("Windmill (Tile 2,2)")> Windmill_Center = 820
        <System.ComponentModel.Description("Windmill (Tile 3,2)")> Windmill_CenterRight = 821
        <System.ComponentModel.Description("Windmill (Tile 1,3)")> Windmill_BottomLeft = 822
        <System.ComponentModel.Description("Windmill (Tile 2,3)")> Windmill_BottomCenter = 823
        <System.ComponentModel.Description("Windmill (Tile 3,3)")> Windmill_BottomRight = 824
        ''' <summary>
        ''' Library starts at 825 = 735 + 10 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Library")> Library_TopLeft = 825
        <System.ComponentModel.Description("Library (Tile 2,1)")> Library_TopCenter = 826
        <System.ComponentModel.Description("Library (Tile 3,1)")> Library_TopRight = 827
        <System.ComponentModel.Description("Library (Tile 1,2)")> Library_CenterLeft = 828
        <System.ComponentModel.Description("Library (Tile 2,2)")> Library_Center = 829
        ''' <summary>
        ''' Library (Tile 3,2) at 830 = 825 + 5.
        ''' </summary>
        <System.ComponentModel.Description("Library (Tile 3,2)")> Library_CenterRight = 830
        <System.ComponentModel.Description("Library (Tile 1,3)")> Library_BottomLeft = 831
        <System.ComponentModel.Description("Library (Tile 2,3)")> Library_BottomCenter = 832
        <System.ComponentModel.Description("Library (Tile 3,3)")> Library_BottomRight = 833
        ''' <summary>
        ''' Large Park starts at 834 = 735 + 11 * 9. Its tile labels spell "Large Park" with a
        ''' space.
        ''' </summary>
        <System.ComponentModel.Description("Large Park")> LargePark_TopLeft = 834
        <System.ComponentModel.Description("Large Park (Tile 2,1)")> LargePark_TopCenter = 835
        <System.ComponentModel.Description("Large Park (Tile 3,1)")> LargePark_TopRight = 836
        <System.ComponentModel.Description("Large Park (Tile 1,2)")> LargePark_CenterLeft = 837
        <System.ComponentModel.Description("Large Park (Tile 2,2)")> LargePark_Center = 838
        <System.ComponentModel.Description("Large Park (Tile 3,2)")> LargePark_CenterRight = 839
        ''' <summary>
        ''' Large Park (Tile 1,3) at 840 = 834 + 6.
        ''' </summary>
        <System.ComponentModel.Description("Large Park (Tile 1,3)")> LargePark_BottomLeft = 840
        <System.ComponentModel.Description("Large Park (Tile 2,3)")> LargePark_BottomCenter = 841
        <System.ComponentModel.Description("Large Park (Tile 3,3)")> LargePark_BottomRight = 842
        ''' <summary>
        ''' Train Station starts at 843 = 735 + 12 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Train Station")> TrainStation_TopLeft = 843
        <System.ComponentModel.Description("Train Station (Tile 2,1)")> TrainStation_TopCenter = 844
        <System.ComponentModel.Description("Train Station (Tile 3,1)")> TrainStation_TopRight = 845
        ''' <summary>
        ''' Train Station (Tile 1,2) at 846 = 843 + 3.
        ''' </summary>
        <System.ComponentModel.Description("Train Station (Tile 1,2)")> TrainStation_CenterLeft = 846
        <System.ComponentModel.Description("Train Station (Tile 2,2)")> TrainStation_Center = 847
        <System.ComponentModel.Description("Train Station (Tile 3,2)")> TrainStation_CenterRight = 848
        <System.ComponentModel.Description("Train Station (Tile 1,3)")> TrainStation_BottomLeft = 849
        <System.ComponentModel.Description("Train Station (Tile 2,3)")> TrainStation_BottomCenter = 850
        ''' <summary>
        ''' For 851, (851 - 735) \ 9 = 12 and (851 - 735) Mod 9 = 8 give the Train Station
        ''' bottom-right, the last 3x3 special tile.
        ''' </summary>
        <System.ComponentModel.Description("Train Station (Tile 3,3)")> TrainStation_BottomRight = 851
        ''' <summary>
        ''' The drawbridge tiles do not follow the row-by-row order of the other buildings, so the
        ''' 3x3 and 4x4 formulas do not apply to them. After the two clear variants, the EW set runs
        ''' column by column: TopLeft 854, BottomLeft 855, TopRight 856, BottomRight 857. The NS set
        ''' puts the bottom row first: BottomLeft 858, BottomRight 859, TopLeft 860, TopRight 861.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (Clear A)")> Road_DrawbridgeClear_A = 852
        ''' <summary>
        ''' The two clear variants are single tiles with no corner or half in their labels.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (Clear B)")> Road_DrawbridgeClear_B = 853
        ''' <summary>
        ''' The first tile of each drawbridge set is labelled by its half ("West half", "North
        ''' half") and not by a corner, unlike the three tiles after it.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (EW West half)")> Road_DrawbridgeEW_TopLeft = 854
        ''' <summary>
        ''' EW decoding: (tile - 854) \ 2 gives the column, 0 left and 1 right, and (tile - 854) Mod
        ''' 2 gives the row, 0 top and 1 bottom. 855 gives column 0, row 1, BottomLeft.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (EW BottomLeft)")> Road_DrawbridgeEW_BottomLeft = 855
        ''' <summary>
        ''' Road_DrawbridgeEW_TopRight at 856: (856 - 854) \ 2 = 1 gives the right column, and 2 Mod
        ''' 2 = 0 gives the top row.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (EW TopRight)")> Road_DrawbridgeEW_TopRight = 856
        <System.ComponentModel.Description("Road Drawbridge (EW BottomRight)")> Road_DrawbridgeEW_BottomRight = 857
        ''' <summary>
        ''' NS decoding: (tile - 858) \ 2 gives the row, 0 bottom and 1 top, and (tile - 858) Mod 2
        ''' gives the column, 0 left and 1 right. 861 gives row 1, column 1, TopRight.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (NS BottomLeft)")> Road_DrawbridgeNS_BottomLeft = 858
        <System.ComponentModel.Description("Road Drawbridge (NS BottomRight)")> Road_DrawbridgeNS_BottomRight = 859
        <System.ComponentModel.Description("Road Drawbridge (NS North half)")> Road_DrawbridgeNS_TopLeft = 860
        ''' <summary>
        ''' 861 is the last drawbridge tile, and no drawbridge tile has a whole-building member.
        ''' </summary>
        <System.ComponentModel.Description("Road Drawbridge (NS TopRight)")> Road_DrawbridgeNS_TopRight = 861
        ''' <summary>
        ''' Fallout and Flooded Land are single tiles. They come after 862 to 867, which have no
        ''' member, so they do not continue the drawbridge numbering.
        ''' </summary>
        <System.ComponentModel.Description("Fallout")> Fallout = 868
        ''' <summary>
        ''' FloodedLand at 869 = Fallout + 1. Both are single tiles with no variants.
        ''' </summary>
        <System.ComponentModel.Description("Flooded Land")> FloodedLand = 869
        ''' <summary>
        ''' The domed stadium has the same 4x4 layout as the open stadium but starts at 870.
        ''' Matching tiles of the two are 271 apart (870 - 599), not 16. For example, Stadium
        ''' (Domed) (Tile 3,4) = 870 + 3*4 + 2 = 884.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Domed)")> StadiumDomed_TopLeft = 870
        ''' <summary>
        ''' 871 is Tile 2,1 by the 4x4 rule from 870. An open stadium tile becomes the domed tile at
        ''' the same position by + 271: 609 + 271 = 880, StadiumDomed_LowerCenterR.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Domed) (Tile 2,1)")> StadiumDomed_TopCenterL = 871
        <System.ComponentModel.Description("Stadium (Domed) (Tile 3,1)")> StadiumDomed_TopCenterR = 872
        <System.ComponentModel.Description("Stadium (Domed) (Tile 4,1)")> StadiumDomed_TopRight = 873
        <System.ComponentModel.Description("Stadium (Domed) (Tile 1,2)")> StadiumDomed_UpperLeft = 874
        ''' <summary>
        ''' StadiumDomed_UpperCenterL at 875 has offset 5: 5 Mod 4 + 1 = 2 and 5 \ 4 + 1 = 2.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Domed) (Tile 2,2)")> StadiumDomed_UpperCenterL = 875
        <System.ComponentModel.Description("Stadium (Domed) (Tile 3,2)")> StadiumDomed_UpperCenterR = 876
        <System.ComponentModel.Description("Stadium (Domed) (Tile 4,2)")> StadiumDomed_UpperRight = 877
        ''' <summary>
        ''' Row 3 of the domed stadium starts at 870 + 8 = 878.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Domed) (Tile 1,3)")> StadiumDomed_LowerLeft = 878
        <System.ComponentModel.Description("Stadium (Domed) (Tile 2,3)")> StadiumDomed_LowerCenterL = 879
        <System.ComponentModel.Description("Stadium (Domed) (Tile 3,3)")> StadiumDomed_LowerCenterR = 880
        <System.ComponentModel.Description("Stadium (Domed) (Tile 4,3)")> StadiumDomed_LowerRight = 881
        <System.ComponentModel.Description("Stadium (Domed) (Tile 1,4)")> StadiumDomed_BottomLeft = 882
        ''' <summary>
        ''' StadiumDomed_BottomCenterL at 883 has offset 13: 13 Mod 4 + 1 = 2 and 13 \ 4 + 1 = 4.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Domed) (Tile 2,4)")> StadiumDomed_BottomCenterL = 883
        <System.ComponentModel.Description("Stadium (Domed) (Tile 3,4)")> StadiumDomed_BottomCenterR = 884
        ''' <summary>
        ''' 885 = 870 + 15 ends the domed stadium. Like the open one, it has no whole-building
        ''' member.
        ''' </summary>
        <System.ComponentModel.Description("Stadium (Domed) (Tile 4,4)")> StadiumDomed_BottomRight = 885
        ''' <summary>
        ''' The residential top pieces are four separate 3x3 blocks, nine apart: EW west 886, EW
        ''' east 895, NS north 904, NS south 913. Each half has its own whole-building member.
        ''' </summary>
        <System.ComponentModel.Description("Residential Top (EW West half)")> Residential_TopEW_WestHalf_TopLeft = 886
        ''' <summary>
        ''' 887 = 886 + 1 is Tile 2,1. For tiles 886 to 921, (tile - 886) \ 9 gives the half: 0 EW
        ''' west, 1 EW east, 2 NS north, 3 NS south.
        ''' </summary>
        <System.ComponentModel.Description("RTop (EW West half) (Tile 2,1)")> Residential_TopEW_WestHalf_TopCenter = 887
        <System.ComponentModel.Description("RTop (EW West half) (Tile 3,1)")> Residential_TopEW_WestHalf_TopRight = 888
        <System.ComponentModel.Description("RTop (EW West half) (Tile 1,2)")> Residential_TopEW_WestHalf_CenterLeft = 889
        <System.ComponentModel.Description("RTop (EW West half) (Tile 2,2)")> Residential_TopEW_WestHalf_Center = 890
        ''' <summary>
        ''' RTop EW West (Tile 3,2) at 891 = 886 + 5.
        ''' </summary>
        <System.ComponentModel.Description("RTop (EW West half) (Tile 3,2)")> Residential_TopEW_WestHalf_CenterRight = 891
        <System.ComponentModel.Description("RTop (EW West half) (Tile 1,3)")> Residential_TopEW_WestHalf_BottomLeft = 892
        <System.ComponentModel.Description("RTop (EW West half) (Tile 2,3)")> Residential_TopEW_WestHalf_BottomCenter = 893
        <System.ComponentModel.Description("RTop (EW West half) (Tile 3,3)")> Residential_TopEW_WestHalf_BottomRight = 894
        ''' <summary>
        ''' The EW pair takes 886 to 903 and the NS pair takes 904 to 921.
        ''' </summary>
        <System.ComponentModel.Description("Residential Top (EW East half)")> Residential_TopEW_EastHalf_TopLeft = 895
        <System.ComponentModel.Description("RTop (EW East half) (Tile 2,1)")> Residential_TopEW_EastHalf_TopCenter = 896
        <System.ComponentModel.Description("RTop (EW East half) (Tile 3,1)")> Residential_TopEW_EastHalf_TopRight = 897
        <System.ComponentModel.Description("RTop (EW East half) (Tile 1,2)")> Residential_TopEW_EastHalf_CenterLeft = 898
        ''' <summary>
        ''' The EW east center at 899 = 895 + 4. Its half index is (899 - 886) \ 9 = 1.
        ''' </summary>
        <System.ComponentModel.Description("RTop (EW East half) (Tile 2,2)")> Residential_TopEW_EastHalf_Center = 899
        <System.ComponentModel.Description("RTop (EW East half) (Tile 3,2)")> Residential_TopEW_EastHalf_CenterRight = 900
        <System.ComponentModel.Description("RTop (EW East half) (Tile 1,3)")> Residential_TopEW_EastHalf_BottomLeft = 901
        <System.ComponentModel.Description("RTop (EW East half) (Tile 2,3)")> Residential_TopEW_EastHalf_BottomCenter = 902
        <System.ComponentModel.Description("RTop (EW East half) (Tile 3,3)")> Residential_TopEW_EastHalf_BottomRight = 903
        ''' <summary>
        ''' NS north starts at 904 = 886 + 2 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Residential Top (NS North half)")> Residential_TopNS_NorthHalf_TopLeft = 904
        <System.ComponentModel.Description("RTop (NS North half) (Tile 2,1)")> Residential_TopNS_NorthHalf_TopCenter = 905
        <System.ComponentModel.Description("RTop (NS North half) (Tile 3,1)")> Residential_TopNS_NorthHalf_TopRight = 906
        <System.ComponentModel.Description("RTop (NS North half) (Tile 1,2)")> Residential_TopNS_NorthHalf_CenterLeft = 907
        <System.ComponentModel.Description("RTop (NS North half) (Tile 2,2)")> Residential_TopNS_NorthHalf_Center = 908
        ''' <summary>
        ''' RTop NS North (Tile 3,2) at 909 = 904 + 5.
        ''' </summary>
        <System.ComponentModel.Description("RTop (NS North half) (Tile 3,2)")> Residential_TopNS_NorthHalf_CenterRight = 909
        <System.ComponentModel.Description("RTop (NS North half) (Tile 1,3)")> Residential_TopNS_NorthHalf_BottomLeft = 910
        <System.ComponentModel.Description("RTop (NS North half) (Tile 2,3)")> Residential_TopNS_NorthHalf_BottomCenter = 911
        <System.ComponentModel.Description("RTop (NS North half) (Tile 3,3)")> Residential_TopNS_NorthHalf_BottomRight = 912
        ''' <summary>
        ''' NS south starts at 913 = 886 + 3 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Residential Top (NS South half)")> Residential_TopNS_SouthHalf_TopLeft = 913
        <System.ComponentModel.Description("RTop (NS South half) (Tile 2,1)")> Residential_TopNS_SouthHalf_TopCenter = 914
        <System.ComponentModel.Description("RTop (NS South half) (Tile 3,1)")> Residential_TopNS_SouthHalf_TopRight = 915
        <System.ComponentModel.Description("RTop (NS South half) (Tile 1,2)")> Residential_TopNS_SouthHalf_CenterLeft = 916
        ''' <summary>
        ''' The NS south center at 917 = 913 + 4. Its half index is (917 - 886) \ 9 = 3.
        ''' </summary>
        <System.ComponentModel.Description("RTop (NS South half) (Tile 2,2)")> Residential_TopNS_SouthHalf_Center = 917
        <System.ComponentModel.Description("RTop (NS South half) (Tile 3,2)")> Residential_TopNS_SouthHalf_CenterRight = 918
        <System.ComponentModel.Description("RTop (NS South half) (Tile 1,3)")> Residential_TopNS_SouthHalf_BottomLeft = 919
        <System.ComponentModel.Description("RTop (NS South half) (Tile 2,3)")> Residential_TopNS_SouthHalf_BottomCenter = 920
        ''' <summary>
        ''' 921 ends the residential top pieces, and the commercial ones start at 922 = 886 + 36.
        ''' </summary>
        <System.ComponentModel.Description("RTop (NS South half) (Tile 3,3)")> Residential_TopNS_SouthHalf_BottomRight = 921
        ''' <summary>
        ''' The commercial top pieces use the same four-half layout starting at 922. Their last
        ''' tile, 957, is the highest single tile number in the enum.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Top (EW West half)")> Commercial_TopEW_WestHalf_TopLeft = 922
        ''' <summary>
        ''' A commercial top tile is the matching residential top tile + 36: 887 + 36 = 923, CTop EW
        ''' West half Tile 2,1.
        ''' </summary>
        <System.ComponentModel.Description("CTop (EW West half) (Tile 2,1)")> Commercial_TopEW_WestHalf_TopCenter = 923
        <System.ComponentModel.Description("CTop (EW West half) (Tile 3,1)")> Commercial_TopEW_WestHalf_TopRight = 924
        <System.ComponentModel.Description("CTop (EW West half) (Tile 1,2)")> Commercial_TopEW_WestHalf_CenterLeft = 925
        <System.ComponentModel.Description("CTop (EW West half) (Tile 2,2)")> Commercial_TopEW_WestHalf_Center = 926
        ''' <summary>
        ''' CTop EW West (Tile 3,2) at 927 = 891 + 36.
        ''' </summary>
        <System.ComponentModel.Description("CTop (EW West half) (Tile 3,2)")> Commercial_TopEW_WestHalf_CenterRight = 927
        <System.ComponentModel.Description("CTop (EW West half) (Tile 1,3)")> Commercial_TopEW_WestHalf_BottomLeft = 928
        <System.ComponentModel.Description("CTop (EW West half) (Tile 2,3)")> Commercial_TopEW_WestHalf_BottomCenter = 929
        <System.ComponentModel.Description("CTop (EW West half) (Tile 3,3)")> Commercial_TopEW_WestHalf_BottomRight = 930
        ''' <summary>
        ''' CTop EW east starts at 931 = 922 + 9.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Top (EW East half)")> Commercial_TopEW_EastHalf_TopLeft = 931
        <System.ComponentModel.Description("CTop (EW East half) (Tile 2,1)")> Commercial_TopEW_EastHalf_TopCenter = 932
        <System.ComponentModel.Description("CTop (EW East half) (Tile 3,1)")> Commercial_TopEW_EastHalf_TopRight = 933
        <System.ComponentModel.Description("CTop (EW East half) (Tile 1,2)")> Commercial_TopEW_EastHalf_CenterLeft = 934
        <System.ComponentModel.Description("CTop (EW East half) (Tile 2,2)")> Commercial_TopEW_EastHalf_Center = 935
        ''' <summary>
        ''' CTop EW East (Tile 3,2) at 936 = 931 + 5.
        ''' </summary>
        <System.ComponentModel.Description("CTop (EW East half) (Tile 3,2)")> Commercial_TopEW_EastHalf_CenterRight = 936
        <System.ComponentModel.Description("CTop (EW East half) (Tile 1,3)")> Commercial_TopEW_EastHalf_BottomLeft = 937
        <System.ComponentModel.Description("CTop (EW East half) (Tile 2,3)")> Commercial_TopEW_EastHalf_BottomCenter = 938
        <System.ComponentModel.Description("CTop (EW East half) (Tile 3,3)")> Commercial_TopEW_EastHalf_BottomRight = 939
        ''' <summary>
        ''' CTop NS north starts at 940 = 922 + 2 * 9.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Top (NS North half)")> Commercial_TopNS_NorthHalf_TopLeft = 940
        <System.ComponentModel.Description("CTop (NS North half) (Tile 2,1)")> Commercial_TopNS_NorthHalf_TopCenter = 941
        <System.ComponentModel.Description("CTop (NS North half) (Tile 3,1)")> Commercial_TopNS_NorthHalf_TopRight = 942
        <System.ComponentModel.Description("CTop (NS North half) (Tile 1,2)")> Commercial_TopNS_NorthHalf_CenterLeft = 943
        <System.ComponentModel.Description("CTop (NS North half) (Tile 2,2)")> Commercial_TopNS_NorthHalf_Center = 944
        ''' <summary>
        ''' CTop NS North (Tile 3,2) at 945 = 909 + 36.
        ''' </summary>
        <System.ComponentModel.Description("CTop (NS North half) (Tile 3,2)")> Commercial_TopNS_NorthHalf_CenterRight = 945
        <System.ComponentModel.Description("CTop (NS North half) (Tile 1,3)")> Commercial_TopNS_NorthHalf_BottomLeft = 946
        <System.ComponentModel.Description("CTop (NS North half) (Tile 2,3)")> Commercial_TopNS_NorthHalf_BottomCenter = 947
        <System.ComponentModel.Description("CTop (NS North half) (Tile 3,3)")> Commercial_TopNS_NorthHalf_BottomRight = 948
        ''' <summary>
        ''' CTop NS south starts at 949 = 922 + 3 * 9 = 913 + 36.
        ''' </summary>
        <System.ComponentModel.Description("Commercial Top (NS South half)")> Commercial_TopNS_SouthHalf_TopLeft = 949
        <System.ComponentModel.Description("CTop (NS South half) (Tile 2,1)")> Commercial_TopNS_SouthHalf_TopCenter = 950
        <System.ComponentModel.Description("CTop (NS South half) (Tile 3,1)")> Commercial_TopNS_SouthHalf_TopRight = 951
        <System.ComponentModel.Description("CTop (NS South half) (Tile 1,2)")> Commercial_TopNS_SouthHalf_CenterLeft = 952
        <System.ComponentModel.Description("CTop (NS South half) (Tile 2,2)")> Commercial_TopNS_SouthHalf_Center = 953
        <System.ComponentModel.Description("CTop (NS South half) (Tile 3,2)")> Commercial_TopNS_SouthHalf_CenterRight = 954
        ''' <summary>
        ''' CTop NS South (Tile 1,3) at 955 = 949 + 6.
        ''' </summary>
        <System.ComponentModel.Description("CTop (NS South half) (Tile 1,3)")> Commercial_TopNS_SouthHalf_BottomLeft = 955
        <System.ComponentModel.Description("CTop (NS South half) (Tile 2,3)")> Commercial_TopNS_SouthHalf_BottomCenter = 956
        <System.ComponentModel.Description("CTop (NS South half) (Tile 3,3)")> Commercial_TopNS_SouthHalf_BottomRight = 957

        ''' <summary>
        ''' Members from here on stand for a whole 3x3 building rather than one tile. Each is its
        ''' top-left tile number with the &amp;H8000 bit set. For example, Residential_Undeveloped =
        ''' 128 Or &amp;H8000 = 32896. Masking with &amp;H7FFF gives the top-left tile back: 32896
        ''' And &amp;H7FFF = 128. The other eight tiles then follow from the 3x3 rule (top-left +
        ''' (row-1)*3 + (col-1)). These values are defined from the TopLeft members, so renumbering
        ''' a TopLeft moves its whole-building value with it. The highest is
        ''' Commercial_TopNS_SouthHalf at 949 Or &amp;H8000 = 33717. Enum.GetValues returns members
        ''' sorted by value, so all of these come after every single tile.
        ''' </summary>
        <System.ComponentModel.Description("R Undeveloped")> Residential_Undeveloped = Residential_Undeveloped_TopLeft Or &H8000
        ''' <summary>
        ''' R1 Low = 149 Or &amp;H8000 = 32917. Every TopLeft is below 32768, so Or &amp;H8000 is
        ''' the same as adding 32768 and leaves the low 15 bits unchanged. These values exceed
        ''' 32767, so a signed 16-bit type could not hold them.
        ''' </summary>
        <System.ComponentModel.Description("R1 Low")> Residential_Stage1Low = Residential_Stage1Low_TopLeft Or &H8000
        ''' <summary>
        ''' The whole values keep the TopLeft spacing: R2 Low 32926 = R1 Low 32917 + 9. The + 9
        ''' stage step and the + 36 class step therefore apply to these members too.
        ''' </summary>
        <System.ComponentModel.Description("R2 Low")> Residential_Stage2Low = Residential_Stage2Low_TopLeft Or &H8000
        ''' <summary>
        ''' R3 Low = 167 + 32768 = 32935. Masking with &amp;H7FFF gives 167, and 167 + 4 = 171 is
        ''' the center tile of the building.
        ''' </summary>
        <System.ComponentModel.Description("R3 Low")> Residential_Stage3Low = Residential_Stage3Low_TopLeft Or &H8000
        ''' <summary>
        ''' This label is the short "R4 Low", while the TopLeft tile's label is "Residential Stage 4
        ''' Low". An exact Description lookup for a zoned whole-building label therefore finds one
        ''' member.
        ''' </summary>
        <System.ComponentModel.Description("R4 Low")> Residential_Stage4Low = Residential_Stage4Low_TopLeft Or &H8000
        ''' <summary>
        ''' R1 Mid = 185 + 32768 = 32953, which is R1 Low + 36.
        ''' </summary>
        <System.ComponentModel.Description("R1 Mid")> Residential_Stage1Mid = Residential_Stage1Mid_TopLeft Or &H8000
        <System.ComponentModel.Description("R2 Mid")> Residential_Stage2Mid = Residential_Stage2Mid_TopLeft Or &H8000
        ''' <summary>
        ''' R3 Mid = 203 + 32768 = 32971. The masked value 203 decodes with (203 - 149) \ 36 = 1 for
        ''' Mid and ((203 - 149) Mod 36) \ 9 + 1 = 3 for the stage.
        ''' </summary>
        <System.ComponentModel.Description("R3 Mid")> Residential_Stage3Mid = Residential_Stage3Mid_TopLeft Or &H8000
        <System.ComponentModel.Description("R4 Mid")> Residential_Stage4Mid = Residential_Stage4Mid_TopLeft Or &H8000
        ''' <summary>
        ''' R1 Upper = 221 + 32768 = 32989.
        ''' </summary>
        <System.ComponentModel.Description("R1 Upper")> Residential_Stage1Upper = Residential_Stage1Upper_TopLeft Or &H8000
        <System.ComponentModel.Description("R2 Upper")> Residential_Stage2Upper = Residential_Stage2Upper_TopLeft Or &H8000
        ''' <summary>
        ''' R3 Upper = 239 + 32768 = 33007. Masking gives 239, and 239 + 8 = 247 is its bottom-right
        ''' tile.
        ''' </summary>
        <System.ComponentModel.Description("R3 Upper")> Residential_Stage3Upper = Residential_Stage3Upper_TopLeft Or &H8000
        <System.ComponentModel.Description("R4 Upper")> Residential_Stage4Upper = Residential_Stage4Upper_TopLeft Or &H8000
        ''' <summary>
        ''' R1 High = 257 + 32768 = 33025.
        ''' </summary>
        <System.ComponentModel.Description("R1 High")> Residential_Stage1High = Residential_Stage1High_TopLeft Or &H8000
        <System.ComponentModel.Description("R2 High")> Residential_Stage2High = Residential_Stage2High_TopLeft Or &H8000
        ''' <summary>
        ''' R3 High = 275 + 32768 = 33043, which is R3 Low + 3 * 36.
        ''' </summary>
        <System.ComponentModel.Description("R3 High")> Residential_Stage3High = Residential_Stage3High_TopLeft Or &H8000
        ''' <summary>
        ''' R4 High = 284 + 32768 = 33052. Adding 9 gives 33061, R School, just as the same step
        ''' does for tiles.
        ''' </summary>
        <System.ComponentModel.Description("R4 High")> Residential_Stage4High = Residential_Stage4High_TopLeft Or &H8000
        <System.ComponentModel.Description("R School")> Residential_School = Residential_School_TopLeft Or &H8000
        ''' <summary>
        ''' R Hospital = 302 + 32768 = 33070.
        ''' </summary>
        <System.ComponentModel.Description("R Hospital")> Residential_Hospital = Residential_Hospital_TopLeft Or &H8000
        ''' <summary>
        ''' C Undeveloped = 311 + 32768 = 33079, nine above R Hospital, following the spacing of
        ''' their TopLeft tiles.
        ''' </summary>
        <System.ComponentModel.Description("C Undeveloped")> Commercial_Undeveloped = Commercial_Undeveloped_TopLeft Or &H8000
        ''' <summary>
        ''' C1 Low = 320 + 32768 = 33088.
        ''' </summary>
        <System.ComponentModel.Description("C1 Low")> Commercial_Stage1Low = Commercial_Stage1Low_TopLeft Or &H8000
        <System.ComponentModel.Description("C2 Low")> Commercial_Stage2Low = Commercial_Stage2Low_TopLeft Or &H8000
        <System.ComponentModel.Description("C3 Low")> Commercial_Stage3Low = Commercial_Stage3Low_TopLeft Or &H8000
        ''' <summary>
        ''' C4 Low = 347 + 32768 = 33115. Masking gives 347, and (347 - 320) \ 9 + 1 = 4 recovers
        ''' the stage.
        ''' </summary>
        <System.ComponentModel.Description("C4 Low")> Commercial_Stage4Low = Commercial_Stage4Low_TopLeft Or &H8000
        ''' <summary>
        ''' C5 Low = 356 + 32768 = 33124. Only commercial has fifth-stage whole members.
        ''' </summary>
        <System.ComponentModel.Description("C5 Low")> Commercial_Stage5Low = Commercial_Stage5Low_TopLeft Or &H8000
        ''' <summary>
        ''' C1 Mid = 365 + 32768 = 33133, which is C1 Low + 45.
        ''' </summary>
        <System.ComponentModel.Description("C1 Mid")> Commercial_Stage1Mid = Commercial_Stage1Mid_TopLeft Or &H8000
        <System.ComponentModel.Description("C2 Mid")> Commercial_Stage2Mid = Commercial_Stage2Mid_TopLeft Or &H8000
        <System.ComponentModel.Description("C3 Mid")> Commercial_Stage3Mid = Commercial_Stage3Mid_TopLeft Or &H8000
        ''' <summary>
        ''' C4 Mid = 392 + 32768 = 33160, which is C4 Low + 45.
        ''' </summary>
        <System.ComponentModel.Description("C4 Mid")> Commercial_Stage4Mid = Commercial_Stage4Mid_TopLeft Or &H8000
        <System.ComponentModel.Description("C5 Mid")> Commercial_Stage5Mid = Commercial_Stage5Mid_TopLeft Or &H8000
        <System.ComponentModel.Description("C1 Upper")> Commercial_Stage1Upper = Commercial_Stage1Upper_TopLeft Or &H8000
        <System.ComponentModel.Description("C2 Upper")> Commercial_Stage2Upper = Commercial_Stage2Upper_TopLeft Or &H8000
        ''' <summary>
        ''' C3 Upper = 428 + 32768 = 33196.
        ''' </summary>
        <System.ComponentModel.Description("C3 Upper")> Commercial_Stage3Upper = Commercial_Stage3Upper_TopLeft Or &H8000
        <System.ComponentModel.Description("C4 Upper")> Commercial_Stage4Upper = Commercial_Stage4Upper_TopLeft Or &H8000
        <System.ComponentModel.Description("C5 Upper")> Commercial_Stage5Upper = Commercial_Stage5Upper_TopLeft Or &H8000
        ''' <summary>
        ''' C1 High = 455 + 32768 = 33223.
        ''' </summary>
        <System.ComponentModel.Description("C1 High")> Commercial_Stage1High = Commercial_Stage1High_TopLeft Or &H8000
        <System.ComponentModel.Description("C2 High")> Commercial_Stage2High = Commercial_Stage2High_TopLeft Or &H8000
        ''' <summary>
        ''' C3 High = 473 + 32768 = 33241, which is C3 Upper + 45.
        ''' </summary>
        <System.ComponentModel.Description("C3 High")> Commercial_Stage3High = Commercial_Stage3High_TopLeft Or &H8000
        <System.ComponentModel.Description("C4 High")> Commercial_Stage4High = Commercial_Stage4High_TopLeft Or &H8000
        ''' <summary>
        ''' C5 High = 491 + 32768 = 33259, the last commercial whole value.
        ''' </summary>
        <System.ComponentModel.Description("C5 High")> Commercial_Stage5High = Commercial_Stage5High_TopLeft Or &H8000
        ''' <summary>
        ''' I Undeveloped = 500 + 32768 = 33268.
        ''' </summary>
        <System.ComponentModel.Description("I Undeveloped")> Industrial_Undeveloped = Industrial_Undeveloped_TopLeft Or &H8000
        ''' <summary>
        ''' I1 Low = 509 + 32768 = 33277.
        ''' </summary>
        <System.ComponentModel.Description("I1 Low")> Industrial_Stage1Low = Industrial_Stage1Low_TopLeft Or &H8000
        <System.ComponentModel.Description("I2 Low")> Industrial_Stage2Low = Industrial_Stage2Low_TopLeft Or &H8000
        ''' <summary>
        ''' I3 Low = 527 + 32768 = 33295. Masking gives 527, and 527 + 4 = 531 is its center.
        ''' </summary>
        <System.ComponentModel.Description("I3 Low")> Industrial_Stage3Low = Industrial_Stage3Low_TopLeft Or &H8000
        <System.ComponentModel.Description("I4 Low")> Industrial_Stage4Low = Industrial_Stage4Low_TopLeft Or &H8000
        ''' <summary>
        ''' I1 High = 545 + 32768 = 33313 = I1 Low + 36.
        ''' </summary>
        <System.ComponentModel.Description("I1 High")> Industrial_Stage1High = Industrial_Stage1High_TopLeft Or &H8000
        <System.ComponentModel.Description("I2 High")> Industrial_Stage2High = Industrial_Stage2High_TopLeft Or &H8000
        ''' <summary>
        ''' I3 High = 563 + 32768 = 33331, which is I3 Low + 36.
        ''' </summary>
        <System.ComponentModel.Description("I3 High")> Industrial_Stage3High = Industrial_Stage3High_TopLeft Or &H8000
        ''' <summary>
        ''' I4 High = 572 + 32768 = 33340. Industrial has nine whole members: undeveloped plus two
        ''' classes of four stages.
        ''' </summary>
        <System.ComponentModel.Description("I4 High")> Industrial_Stage4High = Industrial_Stage4High_TopLeft Or &H8000
        ''' <summary>
        ''' From here on, the service and special buildings reuse the exact label of their TopLeft
        ''' tile. "Police Station" is on both 581 and 581 Or &amp;H8000 = 33349, and the same holds
        ''' through TrainStation. A lookup by Description text therefore finds two members and has
        ''' to check the &amp;H8000 bit to tell the building from its corner tile.
        ''' </summary>
        <System.ComponentModel.Description("Police Station")> PoliceStation = PoliceStation_TopLeft Or &H8000
        ''' <summary>
        ''' Fire Department = 590 + 32768 = 33358, nine above Police Station.
        ''' </summary>
        <System.ComponentModel.Description("Fire Department")> FireDepartment = FireDepartment_TopLeft Or &H8000
        ''' <summary>
        ''' Mayor's House Stage 1 = 699 + 32768 = 33467. Each stage has its own whole member, nine
        ''' apart, so a stage step on the whole value is also + 9.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 1)")> MayorsHouse_Stage1 = MayorsHouse_Stage1_TopLeft Or &H8000
        ''' <summary>
        ''' Mayor's House Stage 2 = 708 + 32768 = 33476.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 2)")> MayorsHouse_Stage2 = MayorsHouse_Stage2_TopLeft Or &H8000
        <System.ComponentModel.Description("Mayor's House (Stage 3)")> MayorsHouse_Stage3 = MayorsHouse_Stage3_TopLeft Or &H8000
        ''' <summary>
        ''' Mayor's House Stage 4 = 726 + 32768 = 33494.
        ''' </summary>
        <System.ComponentModel.Description("Mayor's House (Stage 4)")> MayorsHouse_Stage4 = MayorsHouse_Stage4_TopLeft Or &H8000
        ''' <summary>
        ''' Bank = 735 + 32768 = 33503. From here to Train Station the whole members are nine apart,
        ''' in the same order as the tile blocks.
        ''' </summary>
        <System.ComponentModel.Description("Bank")> Bank = Bank_TopLeft Or &H8000
        <System.ComponentModel.Description("Amusement Park")> AmusementPark = AmusementPark_TopLeft Or &H8000
        ''' <summary>
        ''' Zoo = 753 + 32768 = 33521. Masking gives 753, and (753 - 735) \ 9 = 2 is its index.
        ''' </summary>
        <System.ComponentModel.Description("Zoo")> Zoo = Zoo_TopLeft Or &H8000
        <System.ComponentModel.Description("Casino")> Casino = Casino_TopLeft Or &H8000
        ''' <summary>
        ''' Police HQ = 771 + 32768 = 33539.
        ''' </summary>
        <System.ComponentModel.Description("Police HQ")> PoliceHQ = PoliceHQ_TopLeft Or &H8000
        <System.ComponentModel.Description("Fire HQ")> FireHQ = FireHQ_TopLeft Or &H8000
        <System.ComponentModel.Description("Fountain")> Fountain = Fountain_TopLeft Or &H8000
        <System.ComponentModel.Description("Mario Statue")> MarioStatue = MarioStatue_TopLeft Or &H8000
        ''' <summary>
        ''' Expo = 807 + 32768 = 33575.
        ''' </summary>
        <System.ComponentModel.Description("Expo")> Expo = Expo_TopLeft Or &H8000
        <System.ComponentModel.Description("Windmill")> Windmill = Windmill_TopLeft Or &H8000
        <System.ComponentModel.Description("Library")> Library = Library_TopLeft Or &H8000
        ''' <summary>
        ''' This label is "LargePark" with no space, while the TopLeft tile's label is "Large Park".
        ''' An exact lookup for "Large Park" finds only tile 834, and one for "LargePark" finds only
        ''' this member.
        ''' </summary>
        <System.ComponentModel.Description("LargePark")> LargePark = LargePark_TopLeft Or &H8000
        ''' <summary>
        ''' Train Station = 843 + 32768 = 33611.
        ''' </summary>
        <System.ComponentModel.Description("Train Station")> TrainStation = TrainStation_TopLeft Or &H8000
        ''' <summary>
        ''' RTop EW West = 886 + 32768 = 33654. The top-piece labels use the short form, so "RTop
        ''' (EW West half)" differs from the tile label "Residential Top (EW West half)".
        ''' </summary>
        <System.ComponentModel.Description("RTop (EW West half)")> Residential_TopEW_WestHalf = Residential_TopEW_WestHalf_TopLeft Or &H8000
        <System.ComponentModel.Description("RTop (EW East half)")> Residential_TopEW_EastHalf = Residential_TopEW_EastHalf_TopLeft Or &H8000
        ''' <summary>
        ''' RTop NS North = 904 + 32768 = 33672.
        ''' </summary>
        <System.ComponentModel.Description("RTop (NS North half)")> Residential_TopNS_NorthHalf = Residential_TopNS_NorthHalf_TopLeft Or &H8000
        ''' <summary>
        ''' RTop NS South = 913 + 32768 = 33681.
        ''' </summary>
        <System.ComponentModel.Description("RTop (NS South half)")> Residential_TopNS_SouthHalf = Residential_TopNS_SouthHalf_TopLeft Or &H8000
        ''' <summary>
        ''' CTop EW West = 922 + 32768 = 33690, which is the matching residential half + 36.
        ''' </summary>
        <System.ComponentModel.Description("CTop (EW West half)")> Commercial_TopEW_WestHalf = Commercial_TopEW_WestHalf_TopLeft Or &H8000
        ''' <summary>
        ''' CTop EW East = 931 + 32768 = 33699.
        ''' </summary>
        <System.ComponentModel.Description("CTop (EW East half)")> Commercial_TopEW_EastHalf = Commercial_TopEW_EastHalf_TopLeft Or &H8000
        ''' <summary>
        ''' CTop NS North = 940 + 32768 = 33708.
        ''' </summary>
        <System.ComponentModel.Description("CTop (NS North half)")> Commercial_TopNS_NorthHalf = Commercial_TopNS_NorthHalf_TopLeft Or &H8000
        ''' <summary>
        ''' All whole-building members lie in 32896 to 33717, so every value from 958 to 32895 and
        ''' every value above 33717 has no member.
        ''' </summary>
        <System.ComponentModel.Description("CTop (NS South half)")> Commercial_TopNS_SouthHalf = Commercial_TopNS_SouthHalf_TopLeft Or &H8000

    End Enum

End Class
