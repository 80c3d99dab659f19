Partial Public Class Components
#Region "SNES IMAGES"
    ''' <summary>
    ''' Maps one TileType to its picture in the snes_ resource set. Any value without a Case,
    ''' including a number outside the enum, falls to Case Else and gets a blank bitmap instead of
    ''' Nothing or an exception, so callers can draw the result without a null check.
    ''' </summary>
    Friend Shared Function GetSnesTileImage(ByVal typ As TileType) As Bitmap
        ' Select Case returns on the first matching Case. If a TileType were listed twice, only
        ' the upper entry would ever run. The grouping and order of the entries below are only for
        ' reading and do not change which picture a value gets.
        Select Case typ

            'The terrain only tiles

            Case TileType.EmptyLand : Return My.Resources.snes_EmptyLand

            ' Open water has three variants, A, B and C. The coastal water below has only two, A
            ' and B.
            Case TileType.Water_NoCoast_A : Return My.Resources.snes_Water_NoCoast_A
            ' Set B of open water gets its own image rather than sharing A's. The function never
            ' chooses among A, B and C itself. The variant stored in the TileType value decides
            ' the picture, so the same value always returns the same resource. Being Friend
            ' Shared, the function needs no Components instance, and it can be called only from
            ' within the same assembly.
            Case TileType.Water_NoCoast_B : Return My.Resources.snes_Water_NoCoast_B
            ' C is the last open-water variant. A new variant would need a TileType member, a
            ' matching snes_ resource and a Case here. Without the Case, the value reaches Case
            ' Else and draws as a blank bitmap instead of water.
            Case TileType.Water_NoCoast_C : Return My.Resources.snes_Water_NoCoast_C

            ' Each coastal set has eight directional pieces and no middle piece. The middle of a
            ' water body uses the NoCoast tiles above.
            Case TileType.Water_CoastNW_A : Return My.Resources.snes_Water_CoastNW_A
            ' The coastal pieces keep the naming rule that most of this function follows: the
            ' resource is the TileType member name with "snes_" in front, so Water_CoastN_A gives
            ' snes_Water_CoastN_A. Each My.Resources entry is a generated, strongly typed
            ' property, so a misspelled resource name fails at compile time rather than while a
            ' map is being drawn.
            Case TileType.Water_CoastN_A : Return My.Resources.snes_Water_CoastN_A
            ' The direction in the member name passes straight into the resource name, with no
            ' rotation or mirroring applied. Each of the eight coastal directions therefore needs
            ' its own stored image, even where two of them could in principle be flips of each
            ' other.
            Case TileType.Water_CoastNE_A : Return My.Resources.snes_Water_CoastNE_A
            Case TileType.Water_CoastW_A : Return My.Resources.snes_Water_CoastW_A
            ' E comes right after W with no entry between them. That gap is where the coastal list
            ' differs from the nine-piece forest list further down, which puts its NoEdge piece at
            ' this point.
            Case TileType.Water_CoastE_A : Return My.Resources.snes_Water_CoastE_A
            Case TileType.Water_CoastSW_A : Return My.Resources.snes_Water_CoastSW_A
            Case TileType.Water_CoastS_A : Return My.Resources.snes_Water_CoastS_A
            ' SE is the eighth and last piece of coastal set A, so set A has exactly eight Cases,
            ' from NW down to SE.
            Case TileType.Water_CoastSE_A : Return My.Resources.snes_Water_CoastSE_A

            ' Set B repeats the eight coastal directions of set A with separate images.
            Case TileType.Water_CoastNW_B : Return My.Resources.snes_Water_CoastNW_B
            ' Set B lists its directions in the same order as set A: NW, N, NE, W, E, SW, S, SE.
            ' The two blocks can therefore be compared line by line to spot a missing or
            ' mismatched direction.
            Case TileType.Water_CoastN_B : Return My.Resources.snes_Water_CoastN_B
            Case TileType.Water_CoastNE_B : Return My.Resources.snes_Water_CoastNE_B
            Case TileType.Water_CoastW_B : Return My.Resources.snes_Water_CoastW_B
            Case TileType.Water_CoastE_B : Return My.Resources.snes_Water_CoastE_B
            Case TileType.Water_CoastSW_B : Return My.Resources.snes_Water_CoastSW_B
            Case TileType.Water_CoastS_B : Return My.Resources.snes_Water_CoastS_B
            ' SE of set B ends the water entries. Counting the three open-water Cases and the
            ' sixteen coastal Cases, eight per set, there are nineteen water Cases in all.
            Case TileType.Water_CoastSE_B : Return My.Resources.snes_Water_CoastSE_B

            ' Each forest set, A and B, has nine pieces. NoEdge is the middle and the other eight
            ' are named by the edge they face.
            Case TileType.Forest_EdgeNW_A : Return My.Resources.snes_Forest_EdgeNW_A
            ' Forest pieces follow the same rule of "snes_" plus the member name, so
            ' Forest_EdgeN_A gives snes_Forest_EdgeN_A.
            Case TileType.Forest_EdgeN_A : Return My.Resources.snes_Forest_EdgeN_A
            Case TileType.Forest_EdgeNE_A : Return My.Resources.snes_Forest_EdgeNE_A
            Case TileType.Forest_EdgeW_A : Return My.Resources.snes_Forest_EdgeW_A
            ' NoEdge sits fifth in the list, between W and E. The nine forest entries therefore
            ' read like a three-by-three grid taken row by row: NW, N and NE on top; W, the middle
            ' and E in the centre; SW, S and SE at the bottom.
            Case TileType.Forest_NoEdge_A : Return My.Resources.snes_Forest_NoEdge_A
            Case TileType.Forest_EdgeE_A : Return My.Resources.snes_Forest_EdgeE_A
            Case TileType.Forest_EdgeSW_A : Return My.Resources.snes_Forest_EdgeSW_A
            Case TileType.Forest_EdgeS_A : Return My.Resources.snes_Forest_EdgeS_A
            ' SE is the last of the nine set-A forest pieces. If any of the nine positions lost
            ' its Case, that position would fall to Case Else and leave a blank square inside the
            ' forest.
            Case TileType.Forest_EdgeSE_A : Return My.Resources.snes_Forest_EdgeSE_A

            ' Forest set B repeats the nine pieces of set A with separate images.
            Case TileType.Forest_EdgeNW_B : Return My.Resources.snes_Forest_EdgeNW_B
            ' Set B keeps the row-by-row order of set A, with NoEdge again in fifth place, so the
            ' two nine-line blocks line up entry for entry.
            Case TileType.Forest_EdgeN_B : Return My.Resources.snes_Forest_EdgeN_B
            Case TileType.Forest_EdgeNE_B : Return My.Resources.snes_Forest_EdgeNE_B
            Case TileType.Forest_EdgeW_B : Return My.Resources.snes_Forest_EdgeW_B
            ' The middle of forest set B has its own image, separate from NoEdge_A, so the two
            ' sets can differ even in their interior tiles.
            Case TileType.Forest_NoEdge_B : Return My.Resources.snes_Forest_NoEdge_B
            Case TileType.Forest_EdgeE_B : Return My.Resources.snes_Forest_EdgeE_B
            Case TileType.Forest_EdgeSW_B : Return My.Resources.snes_Forest_EdgeSW_B
            Case TileType.Forest_EdgeS_B : Return My.Resources.snes_Forest_EdgeS_B
            ' SE of set B ends the forest section at eighteen Cases, nine for each set.
            Case TileType.Forest_EdgeSE_B : Return My.Resources.snes_Forest_EdgeSE_B

            ' The small park is a single tile with two looks, with and without a tree.
            Case TileType.SmallPark_NoTree : Return My.Resources.snes_SmallPark_NoTree
            ' The park with and without a tree are two separate TileType values, not one value
            ' with a flag. Switching a small park between the two looks therefore means storing a
            ' different TileType; this function only reads the value it is given.
            Case TileType.SmallPark_Tree : Return My.Resources.snes_SmallPark_Tree

            ' All eight rubble types return the same snes_Rubble_H image, so every rubble variant
            ' draws the same. To give one variant its own look, add a resource and change only
            ' that Case; the other seven keep the H image.
            Case TileType.Rubble_A : Return My.Resources.snes_Rubble_H
            ' Because the image is shared, the drawn picture keeps no trace of which rubble
            ' variant a tile holds. The TileType value passed in remains the only place that
            ' variant is recorded.
            Case TileType.Rubble_B : Return My.Resources.snes_Rubble_H
            Case TileType.Rubble_C : Return My.Resources.snes_Rubble_H
            Case TileType.Rubble_D : Return My.Resources.snes_Rubble_H
            Case TileType.Rubble_E : Return My.Resources.snes_Rubble_H
            Case TileType.Rubble_F : Return My.Resources.snes_Rubble_H
            Case TileType.Rubble_G : Return My.Resources.snes_Rubble_H
            ' Rubble_H is the only rubble Case whose resource name matches its own member name.
            ' Variants A to G borrow its image.
            Case TileType.Rubble_H : Return My.Resources.snes_Rubble_H

            'Roads with no traffic
            Case TileType.Road_LineEW_Water : Return My.Resources.snes_Road_LineEW_Water
            ' A road on water exists only as a straight line, east-west or north-south. This set
            ' has no corner, tee or crossing on water.
            Case TileType.Road_LineNS_Water : Return My.Resources.snes_Road_LineNS_Water

            ' With no traffic there are fifteen road types: two lines on water, two plain lines,
            ' four corners, four tees, one crossing and two lines crossed by a power line. The
            ' low- and high-traffic blocks repeat the same fifteen with a suffix.
            Case TileType.Road_LineEW : Return My.Resources.snes_Road_LineEW
            ' The north-south plain road pairs by name with snes_Road_LineNS, just as its
            ' east-west twin above pairs with snes_Road_LineEW.
            Case TileType.Road_LineNS : Return My.Resources.snes_Road_LineNS

            ' Each corner is named by its compass corner, and each tee by a single direction.
            ' These names must match the resource names exactly, because nothing here maps one
            ' direction to another.
            Case TileType.Road_CornerSW : Return My.Resources.snes_Road_CornerSW
            ' The corners are listed SW, NW, NE, SE, going clockwise from the south-west. The low-
            ' and high-traffic blocks keep this same order, which makes their corner Cases easy to
            ' line up with these.
            Case TileType.Road_CornerNW : Return My.Resources.snes_Road_CornerNW
            Case TileType.Road_CornerNE : Return My.Resources.snes_Road_CornerNE
            ' SE closes the four no-traffic corners. Each corner name maps to the resource with
            ' exactly the same name after the snes_ prefix.
            Case TileType.Road_CornerSE : Return My.Resources.snes_Road_CornerSE

            ' The tees are listed S, W, N, E. The same order repeats in each traffic block and in
            ' the power line and rail sections below.
            Case TileType.Road_TeeS : Return My.Resources.snes_Road_TeeS
            Case TileType.Road_TeeW : Return My.Resources.snes_Road_TeeW
            Case TileType.Road_TeeN : Return My.Resources.snes_Road_TeeN
            ' E is the fourth and last tee. Together with the four corners, this gives eight
            ' directional junction pieces for each road traffic level.
            Case TileType.Road_TeeE : Return My.Resources.snes_Road_TeeE

            ' The crossing joins all four directions at once, so it is the only junction piece
            ' with no direction in its name. It needs just one Case per traffic level.
            Case TileType.Road_4WayCross : Return My.Resources.snes_Road_4WayCross

            ' A road crossed by a power line exists only as a straight line, in two directions.
            Case TileType.Road_LineEW_PowerLine : Return My.Resources.snes_Road_LineEW_PowerLine
            ' The north-south road under a power line closes the fifteen no-traffic road Cases. A
            ' power line on its own, without a road, has its own section further down.
            Case TileType.Road_LineNS_PowerLine : Return My.Resources.snes_Road_LineNS_PowerLine

            'Roads with low traffic
            Case TileType.Road_LineEW_Water_LowTraffic : Return My.Resources.snes_Road_LineEW_Water_LowTraffic
            ' This block repeats the no-traffic road shapes with a _LowTraffic suffix. A new road
            ' shape therefore needs three Cases and three resources, one for each traffic level.
            Case TileType.Road_LineNS_Water_LowTraffic : Return My.Resources.snes_Road_LineNS_Water_LowTraffic

            ' The plain low-traffic lines take the same _LowTraffic suffix as the water lines
            ' above.
            Case TileType.Road_LineEW_LowTraffic : Return My.Resources.snes_Road_LineEW_LowTraffic
            ' The north-south low-traffic line maps to the no-traffic resource name with
            ' _LowTraffic appended: snes_Road_LineNS_LowTraffic.
            Case TileType.Road_LineNS_LowTraffic : Return My.Resources.snes_Road_LineNS_LowTraffic

            ' The low-traffic corners keep the SW, NW, NE, SE order of the no-traffic corners.
            ' Each line here therefore sits at the same offset within its block as its no-traffic
            ' counterpart.
            Case TileType.Road_CornerSW_LowTraffic : Return My.Resources.snes_Road_CornerSW_LowTraffic
            Case TileType.Road_CornerNW_LowTraffic : Return My.Resources.snes_Road_CornerNW_LowTraffic
            Case TileType.Road_CornerNE_LowTraffic : Return My.Resources.snes_Road_CornerNE_LowTraffic
            Case TileType.Road_CornerSE_LowTraffic : Return My.Resources.snes_Road_CornerSE_LowTraffic

            ' The low-traffic tees keep the S, W, N, E order used for the no-traffic tees.
            Case TileType.Road_TeeS_LowTraffic : Return My.Resources.snes_Road_TeeS_LowTraffic
            Case TileType.Road_TeeW_LowTraffic : Return My.Resources.snes_Road_TeeW_LowTraffic
            Case TileType.Road_TeeN_LowTraffic : Return My.Resources.snes_Road_TeeN_LowTraffic
            Case TileType.Road_TeeE_LowTraffic : Return My.Resources.snes_Road_TeeE_LowTraffic

            ' The low-traffic crossing is a separate image from the plain crossing. Nothing here
            ' builds it by drawing traffic over the no-traffic picture.
            Case TileType.Road_4WayCross_LowTraffic : Return My.Resources.snes_Road_4WayCross_LowTraffic

            ' A road crossed by a power line is a road tile, so it carries traffic levels like the
            ' other road shapes. Its low- and high-traffic forms sit in the traffic blocks, not in
            ' the power line section.
            Case TileType.Road_LineEW_PowerLine_LowTraffic : Return My.Resources.snes_Road_LineEW_PowerLine_LowTraffic
            ' This entry closes the low-traffic block at fifteen Cases, matching the no-traffic
            ' block shape for shape.
            Case TileType.Road_LineNS_PowerLine_LowTraffic : Return My.Resources.snes_Road_LineNS_PowerLine_LowTraffic

            'Roads with high traffic
            Case TileType.Road_LineEW_Water_HighTraffic : Return My.Resources.snes_Road_LineEW_Water_HighTraffic
            ' This block repeats the no-traffic road shapes with a _HighTraffic suffix, keeping
            ' the same fifteen types as the low-traffic block.
            Case TileType.Road_LineNS_Water_HighTraffic : Return My.Resources.snes_Road_LineNS_Water_HighTraffic

            ' The plain high-traffic lines use the same suffix as the water lines above.
            Case TileType.Road_LineEW_HighTraffic : Return My.Resources.snes_Road_LineEW_HighTraffic
            ' The north-south high-traffic line uses the _HighTraffic suffix on both the TileType
            ' side and the resource side.
            Case TileType.Road_LineNS_HighTraffic : Return My.Resources.snes_Road_LineNS_HighTraffic

            ' The high-traffic corners keep the SW, NW, NE, SE order. Across the three traffic
            ' levels, each corner direction therefore has three Cases; for example, CornerSW,
            ' CornerSW_LowTraffic and CornerSW_HighTraffic.
            Case TileType.Road_CornerSW_HighTraffic : Return My.Resources.snes_Road_CornerSW_HighTraffic
            Case TileType.Road_CornerNW_HighTraffic : Return My.Resources.snes_Road_CornerNW_HighTraffic
            Case TileType.Road_CornerNE_HighTraffic : Return My.Resources.snes_Road_CornerNE_HighTraffic
            Case TileType.Road_CornerSE_HighTraffic : Return My.Resources.snes_Road_CornerSE_HighTraffic

            ' The high-traffic tees keep the S, W, N, E order of the other two blocks.
            Case TileType.Road_TeeS_HighTraffic : Return My.Resources.snes_Road_TeeS_HighTraffic
            Case TileType.Road_TeeW_HighTraffic : Return My.Resources.snes_Road_TeeW_HighTraffic
            Case TileType.Road_TeeN_HighTraffic : Return My.Resources.snes_Road_TeeN_HighTraffic
            Case TileType.Road_TeeE_HighTraffic : Return My.Resources.snes_Road_TeeE_HighTraffic

            ' The high-traffic crossing completes the three crossing images, one for each traffic
            ' level.
            Case TileType.Road_4WayCross_HighTraffic : Return My.Resources.snes_Road_4WayCross_HighTraffic

            ' With the two power line crossings, the high-traffic block reaches fifteen Cases. The
            ' road section as a whole therefore holds forty-five Cases: three traffic levels times
            ' fifteen shapes.
            Case TileType.Road_LineEW_PowerLine_HighTraffic : Return My.Resources.snes_Road_LineEW_PowerLine_HighTraffic
            Case TileType.Road_LineNS_PowerLine_HighTraffic : Return My.Resources.snes_Road_LineNS_PowerLine_HighTraffic

            'Power lines
            Case TileType.PowerLine_LineEW_Water : Return My.Resources.snes_PowerLine_LineEW_Water
            ' Power lines have no traffic levels. On water, like roads, they exist only as
            ' straight lines in two directions.
            Case TileType.PowerLine_LineNS_Water : Return My.Resources.snes_PowerLine_LineNS_Water

            ' The land power line pieces follow the road shapes: two lines, four corners, four
            ' tees and a crossing.
            Case TileType.PowerLine_LineEW : Return My.Resources.snes_PowerLine_LineEW
            ' The north-south power line on land is named the same way on both sides:
            ' PowerLine_LineNS and snes_PowerLine_LineNS.
            Case TileType.PowerLine_LineNS : Return My.Resources.snes_PowerLine_LineNS

            ' The power line corners use the SW, NW, NE, SE order of the road corners.
            Case TileType.PowerLine_CornerSW : Return My.Resources.snes_PowerLine_CornerSW
            Case TileType.PowerLine_CornerNW : Return My.Resources.snes_PowerLine_CornerNW
            Case TileType.PowerLine_CornerNE : Return My.Resources.snes_PowerLine_CornerNE
            Case TileType.PowerLine_CornerSE : Return My.Resources.snes_PowerLine_CornerSE

            ' The power line tees use the S, W, N, E order of the road tees.
            Case TileType.PowerLine_TeeS : Return My.Resources.snes_PowerLine_TeeS
            Case TileType.PowerLine_TeeW : Return My.Resources.snes_PowerLine_TeeW
            Case TileType.PowerLine_TeeN : Return My.Resources.snes_PowerLine_TeeN
            Case TileType.PowerLine_TeeE : Return My.Resources.snes_PowerLine_TeeE

            ' The power line section ends here with thirteen Cases: two on water, two plain lines,
            ' four corners, four tees and one crossing. A power line crossing a road is not among
            ' them, because those Cases sit in the road blocks as Road_..._PowerLine.
            Case TileType.PowerLine_4WayCross : Return My.Resources.snes_PowerLine_4WayCross

            'Rails
            Case TileType.Rail_LineEW_PowerLine : Return My.Resources.snes_Rail_LineEW_PowerLine
            ' Rails have no traffic levels either. A rail crossed by a power line is listed under
            ' rails, not under power lines.
            Case TileType.Rail_LineNS_PowerLine : Return My.Resources.snes_Rail_LineNS_PowerLine

            ' A rail on water, like a road on water, exists only as a straight line.
            Case TileType.Rail_LineEW_Water : Return My.Resources.snes_Rail_LineEW_Water
            ' The north-south rail on water, like the water road and the water power line, has no
            ' corner or junction form.
            Case TileType.Rail_LineNS_Water : Return My.Resources.snes_Rail_LineNS_Water

            ' The land rail pieces follow the same shape set as roads and power lines.
            Case TileType.Rail_LineEW : Return My.Resources.snes_Rail_LineEW
            ' The north-south rail on land pairs by name with snes_Rail_LineNS.
            Case TileType.Rail_LineNS : Return My.Resources.snes_Rail_LineNS

            ' The rail corners use the SW, NW, NE, SE order of the road and power line corners.
            Case TileType.Rail_CornerSW : Return My.Resources.snes_Rail_CornerSW
            Case TileType.Rail_CornerNW : Return My.Resources.snes_Rail_CornerNW
            Case TileType.Rail_CornerNE : Return My.Resources.snes_Rail_CornerNE
            Case TileType.Rail_CornerSE : Return My.Resources.snes_Rail_CornerSE

            ' The rail tees use the S, W, N, E order of the other two networks.
            Case TileType.Rail_TeeS : Return My.Resources.snes_Rail_TeeS
            Case TileType.Rail_TeeW : Return My.Resources.snes_Rail_TeeW
            Case TileType.Rail_TeeN : Return My.Resources.snes_Rail_TeeN
            Case TileType.Rail_TeeE : Return My.Resources.snes_Rail_TeeE

            ' This crossing joins rail to rail. A rail crossing a road is a separate pair of Cases
            ' just below.
            Case TileType.Rail_4WayCross : Return My.Resources.snes_Rail_4WayCross

            ' A road and rail crossing is listed only as a rail tile and has no LowTraffic or
            ' HighTraffic form in this set.
            Case TileType.Rail_LineEW_Road : Return My.Resources.snes_Rail_LineEW_Road
            ' With the two road crossings, the rail section reaches seventeen Cases: two under a
            ' power line, two on water, two plain lines, four corners, four tees, one crossing and
            ' two road crossings.
            Case TileType.Rail_LineNS_Road : Return My.Resources.snes_Rail_LineNS_Road

            'The fire tile
            Case TileType.Fire : Return My.Resources.snes_Fire

            'The Residential Zone
            Case TileType.Residential_Undeveloped_TopLeft : Return My.Resources.snes_Residential_Undeveloped_TopLeft
            ' Each undeveloped zone is a nine-piece, three-by-three block named by position.
            Case TileType.Residential_Undeveloped_TopCenter : Return My.Resources.snes_Residential_Undeveloped_TopCenter
            ' Zone blocks name each position by row and then column. The rows are Top, Center and
            ' Bottom, and the columns are Left, Center and Right.
            Case TileType.Residential_Undeveloped_TopRight : Return My.Resources.snes_Residential_Undeveloped_TopRight
            Case TileType.Residential_Undeveloped_CenterLeft : Return My.Resources.snes_Residential_Undeveloped_CenterLeft
            ' The middle tile of the block is named Center alone rather than CenterCenter. It is
            ' the only position name that does not join a row word to a column word.
            Case TileType.Residential_Undeveloped_Center : Return My.Resources.snes_Residential_Undeveloped_Center
            Case TileType.Residential_Undeveloped_CenterRight : Return My.Resources.snes_Residential_Undeveloped_CenterRight
            Case TileType.Residential_Undeveloped_BottomLeft : Return My.Resources.snes_Residential_Undeveloped_BottomLeft
            Case TileType.Residential_Undeveloped_BottomCenter : Return My.Resources.snes_Residential_Undeveloped_BottomCenter
            ' BottomRight is the ninth undeveloped residential piece. All nine map by name to
            ' snes_Residential_Undeveloped_ resources.
            Case TileType.Residential_Undeveloped_BottomRight : Return My.Resources.snes_Residential_Undeveloped_BottomRight

            ' The Stage0 house types carry no grid position, so each one is a single tile. The
            ' Stage1 to Stage4 types below come as nine-piece sets instead. There are four house
            ' levels, Low, Mid, Upper and High, each with A, B and C variants.
            Case TileType.Residential_Stage0LowHouse_A : Return My.Resources.snes_Residential_Stage0LowHouse_A
            ' The Stage0 houses do not use the row grouping of the staged blocks. Instead, each
            ' level lists its A, B and C variants together, three lines per level.
            Case TileType.Residential_Stage0LowHouse_B : Return My.Resources.snes_Residential_Stage0LowHouse_B
            Case TileType.Residential_Stage0LowHouse_C : Return My.Resources.snes_Residential_Stage0LowHouse_C
            ' The Mid houses start the second group of three. With four levels of three variants
            ' each, the Stage0 list is twelve Cases long.
            Case TileType.Residential_Stage0MidHouse_A : Return My.Resources.snes_Residential_Stage0MidHouse_A
            Case TileType.Residential_Stage0MidHouse_B : Return My.Resources.snes_Residential_Stage0MidHouse_B
            Case TileType.Residential_Stage0MidHouse_C : Return My.Resources.snes_Residential_Stage0MidHouse_C
            ' The Upper houses form the third group of three, between Mid and High.
            Case TileType.Residential_Stage0UpperHouse_A : Return My.Resources.snes_Residential_Stage0UpperHouse_A
            Case TileType.Residential_Stage0UpperHouse_B : Return My.Resources.snes_Residential_Stage0UpperHouse_B
            Case TileType.Residential_Stage0UpperHouse_C : Return My.Resources.snes_Residential_Stage0UpperHouse_C
            ' The High houses form the last group of three Stage0 variants.
            Case TileType.Residential_Stage0HighHouse_A : Return My.Resources.snes_Residential_Stage0HighHouse_A
            Case TileType.Residential_Stage0HighHouse_B : Return My.Resources.snes_Residential_Stage0HighHouse_B
            ' HighHouse_C closes the twelve single-tile Stage0 Cases. The nine-piece staged blocks
            ' start right after it.
            Case TileType.Residential_Stage0HighHouse_C : Return My.Resources.snes_Residential_Stage0HighHouse_C
            ' Within each density the entries are grouped by row. The Top pieces of Stage1 to
            ' Stage4 come first, then the Center row of all four stages, then the Bottom row. A
            ' missing stage or position shows up as a gap in one of the three row groups.
            Case TileType.Residential_Stage1Low_TopLeft : Return My.Resources.snes_Residential_Stage1Low_TopLeft
            ' Each stage adds three lines to each row group. In a four-stage density, the lines
            ' for StageN in any one row group therefore start after (N - 1) × 3 earlier lines. For
            ' Stage3 that is (3 - 1) × 3 = 6, so its three Top pieces are the seventh to ninth
            ' lines of the Top group.
            Case TileType.Residential_Stage1Low_TopCenter : Return My.Resources.snes_Residential_Stage1Low_TopCenter
            Case TileType.Residential_Stage1Low_TopRight : Return My.Resources.snes_Residential_Stage1Low_TopRight
            Case TileType.Residential_Stage2Low_TopLeft : Return My.Resources.snes_Residential_Stage2Low_TopLeft
            ' These three lines are Stage2 Low's top row. Its centre and bottom rows do not follow
            ' here; they sit in the Center and Bottom groups further down.
            Case TileType.Residential_Stage2Low_TopCenter : Return My.Resources.snes_Residential_Stage2Low_TopCenter
            Case TileType.Residential_Stage2Low_TopRight : Return My.Resources.snes_Residential_Stage2Low_TopRight
            Case TileType.Residential_Stage3Low_TopLeft : Return My.Resources.snes_Residential_Stage3Low_TopLeft
            Case TileType.Residential_Stage3Low_TopCenter : Return My.Resources.snes_Residential_Stage3Low_TopCenter
            Case TileType.Residential_Stage3Low_TopRight : Return My.Resources.snes_Residential_Stage3Low_TopRight
            Case TileType.Residential_Stage4Low_TopLeft : Return My.Resources.snes_Residential_Stage4Low_TopLeft
            Case TileType.Residential_Stage4Low_TopCenter : Return My.Resources.snes_Residential_Stage4Low_TopCenter
            Case TileType.Residential_Stage4Low_TopRight : Return My.Resources.snes_Residential_Stage4Low_TopRight

            ' The Center row group starts here, again running Stage1 to Stage4 in order with three
            ' pieces per stage.
            Case TileType.Residential_Stage1Low_CenterLeft : Return My.Resources.snes_Residential_Stage1Low_CenterLeft
            Case TileType.Residential_Stage1Low_Center : Return My.Resources.snes_Residential_Stage1Low_Center
            Case TileType.Residential_Stage1Low_CenterRight : Return My.Resources.snes_Residential_Stage1Low_CenterRight
            Case TileType.Residential_Stage2Low_CenterLeft : Return My.Resources.snes_Residential_Stage2Low_CenterLeft
            ' This is Stage2 Low's middle tile. The nine pieces of one stage are spread over three
            ' places in this list, three in each row group.
            Case TileType.Residential_Stage2Low_Center : Return My.Resources.snes_Residential_Stage2Low_Center
            Case TileType.Residential_Stage2Low_CenterRight : Return My.Resources.snes_Residential_Stage2Low_CenterRight
            Case TileType.Residential_Stage3Low_CenterLeft : Return My.Resources.snes_Residential_Stage3Low_CenterLeft
            Case TileType.Residential_Stage3Low_Center : Return My.Resources.snes_Residential_Stage3Low_Center
            Case TileType.Residential_Stage3Low_CenterRight : Return My.Resources.snes_Residential_Stage3Low_CenterRight
            Case TileType.Residential_Stage4Low_CenterLeft : Return My.Resources.snes_Residential_Stage4Low_CenterLeft
            Case TileType.Residential_Stage4Low_Center : Return My.Resources.snes_Residential_Stage4Low_Center
            Case TileType.Residential_Stage4Low_CenterRight : Return My.Resources.snes_Residential_Stage4Low_CenterRight

            ' The Bottom row group starts here. With twelve lines per group, the Low density holds
            ' thirty-six staged Cases.
            Case TileType.Residential_Stage1Low_BottomLeft : Return My.Resources.snes_Residential_Stage1Low_BottomLeft
            Case TileType.Residential_Stage1Low_BottomCenter : Return My.Resources.snes_Residential_Stage1Low_BottomCenter
            Case TileType.Residential_Stage1Low_BottomRight : Return My.Resources.snes_Residential_Stage1Low_BottomRight
            Case TileType.Residential_Stage2Low_BottomLeft : Return My.Resources.snes_Residential_Stage2Low_BottomLeft
            Case TileType.Residential_Stage2Low_BottomCenter : Return My.Resources.snes_Residential_Stage2Low_BottomCenter
            Case TileType.Residential_Stage2Low_BottomRight : Return My.Resources.snes_Residential_Stage2Low_BottomRight
            Case TileType.Residential_Stage3Low_BottomLeft : Return My.Resources.snes_Residential_Stage3Low_BottomLeft
            Case TileType.Residential_Stage3Low_BottomCenter : Return My.Resources.snes_Residential_Stage3Low_BottomCenter
            Case TileType.Residential_Stage3Low_BottomRight : Return My.Resources.snes_Residential_Stage3Low_BottomRight
            Case TileType.Residential_Stage4Low_BottomLeft : Return My.Resources.snes_Residential_Stage4Low_BottomLeft
            Case TileType.Residential_Stage4Low_BottomCenter : Return My.Resources.snes_Residential_Stage4Low_BottomCenter
            ' Stage4 Low BottomRight is the thirty-sixth and last Case of the Low density.
            Case TileType.Residential_Stage4Low_BottomRight : Return My.Resources.snes_Residential_Stage4Low_BottomRight

            ' The Mid density follows the same row grouping as Low: Top for Stage1 to Stage4, then
            ' Center, then Bottom.
            Case TileType.Residential_Stage1Mid_TopLeft : Return My.Resources.snes_Residential_Stage1Mid_TopLeft
            ' The Mid density repeats the residential positions with Mid in place of Low in both
            ' names, so Residential_Stage1Mid_TopCenter pairs with
            ' snes_Residential_Stage1Mid_TopCenter.
            Case TileType.Residential_Stage1Mid_TopCenter : Return My.Resources.snes_Residential_Stage1Mid_TopCenter
            Case TileType.Residential_Stage1Mid_TopRight : Return My.Resources.snes_Residential_Stage1Mid_TopRight
            Case TileType.Residential_Stage2Mid_TopLeft : Return My.Resources.snes_Residential_Stage2Mid_TopLeft
            Case TileType.Residential_Stage2Mid_TopCenter : Return My.Resources.snes_Residential_Stage2Mid_TopCenter
            Case TileType.Residential_Stage2Mid_TopRight : Return My.Resources.snes_Residential_Stage2Mid_TopRight
            Case TileType.Residential_Stage3Mid_TopLeft : Return My.Resources.snes_Residential_Stage3Mid_TopLeft
            Case TileType.Residential_Stage3Mid_TopCenter : Return My.Resources.snes_Residential_Stage3Mid_TopCenter
            Case TileType.Residential_Stage3Mid_TopRight : Return My.Resources.snes_Residential_Stage3Mid_TopRight
            Case TileType.Residential_Stage4Mid_TopLeft : Return My.Resources.snes_Residential_Stage4Mid_TopLeft
            Case TileType.Residential_Stage4Mid_TopCenter : Return My.Resources.snes_Residential_Stage4Mid_TopCenter
            Case TileType.Residential_Stage4Mid_TopRight : Return My.Resources.snes_Residential_Stage4Mid_TopRight

            ' This is Mid's Center row group. Stage3 again occupies its seventh to ninth lines.
            Case TileType.Residential_Stage1Mid_CenterLeft : Return My.Resources.snes_Residential_Stage1Mid_CenterLeft
            Case TileType.Residential_Stage1Mid_Center : Return My.Resources.snes_Residential_Stage1Mid_Center
            Case TileType.Residential_Stage1Mid_CenterRight : Return My.Resources.snes_Residential_Stage1Mid_CenterRight
            Case TileType.Residential_Stage2Mid_CenterLeft : Return My.Resources.snes_Residential_Stage2Mid_CenterLeft
            Case TileType.Residential_Stage2Mid_Center : Return My.Resources.snes_Residential_Stage2Mid_Center
            Case TileType.Residential_Stage2Mid_CenterRight : Return My.Resources.snes_Residential_Stage2Mid_CenterRight
            Case TileType.Residential_Stage3Mid_CenterLeft : Return My.Resources.snes_Residential_Stage3Mid_CenterLeft
            Case TileType.Residential_Stage3Mid_Center : Return My.Resources.snes_Residential_Stage3Mid_Center
            Case TileType.Residential_Stage3Mid_CenterRight : Return My.Resources.snes_Residential_Stage3Mid_CenterRight
            Case TileType.Residential_Stage4Mid_CenterLeft : Return My.Resources.snes_Residential_Stage4Mid_CenterLeft
            Case TileType.Residential_Stage4Mid_Center : Return My.Resources.snes_Residential_Stage4Mid_Center
            Case TileType.Residential_Stage4Mid_CenterRight : Return My.Resources.snes_Residential_Stage4Mid_CenterRight

            ' This is Mid's Bottom row group: twelve lines, running from Stage1 to Stage4.
            Case TileType.Residential_Stage1Mid_BottomLeft : Return My.Resources.snes_Residential_Stage1Mid_BottomLeft
            Case TileType.Residential_Stage1Mid_BottomCenter : Return My.Resources.snes_Residential_Stage1Mid_BottomCenter
            Case TileType.Residential_Stage1Mid_BottomRight : Return My.Resources.snes_Residential_Stage1Mid_BottomRight
            Case TileType.Residential_Stage2Mid_BottomLeft : Return My.Resources.snes_Residential_Stage2Mid_BottomLeft
            Case TileType.Residential_Stage2Mid_BottomCenter : Return My.Resources.snes_Residential_Stage2Mid_BottomCenter
            Case TileType.Residential_Stage2Mid_BottomRight : Return My.Resources.snes_Residential_Stage2Mid_BottomRight
            Case TileType.Residential_Stage3Mid_BottomLeft : Return My.Resources.snes_Residential_Stage3Mid_BottomLeft
            Case TileType.Residential_Stage3Mid_BottomCenter : Return My.Resources.snes_Residential_Stage3Mid_BottomCenter
            Case TileType.Residential_Stage3Mid_BottomRight : Return My.Resources.snes_Residential_Stage3Mid_BottomRight
            Case TileType.Residential_Stage4Mid_BottomLeft : Return My.Resources.snes_Residential_Stage4Mid_BottomLeft
            Case TileType.Residential_Stage4Mid_BottomCenter : Return My.Resources.snes_Residential_Stage4Mid_BottomCenter
            Case TileType.Residential_Stage4Mid_BottomRight : Return My.Resources.snes_Residential_Stage4Mid_BottomRight

            ' The Upper density repeats the row grouping used by Low and Mid.
            Case TileType.Residential_Stage1Upper_TopLeft : Return My.Resources.snes_Residential_Stage1Upper_TopLeft
            ' The Upper density keeps the same name pattern, with Upper as the density word on
            ' both sides.
            Case TileType.Residential_Stage1Upper_TopCenter : Return My.Resources.snes_Residential_Stage1Upper_TopCenter
            Case TileType.Residential_Stage1Upper_TopRight : Return My.Resources.snes_Residential_Stage1Upper_TopRight
            Case TileType.Residential_Stage2Upper_TopLeft : Return My.Resources.snes_Residential_Stage2Upper_TopLeft
            Case TileType.Residential_Stage2Upper_TopCenter : Return My.Resources.snes_Residential_Stage2Upper_TopCenter
            Case TileType.Residential_Stage2Upper_TopRight : Return My.Resources.snes_Residential_Stage2Upper_TopRight
            Case TileType.Residential_Stage3Upper_TopLeft : Return My.Resources.snes_Residential_Stage3Upper_TopLeft
            Case TileType.Residential_Stage3Upper_TopCenter : Return My.Resources.snes_Residential_Stage3Upper_TopCenter
            Case TileType.Residential_Stage3Upper_TopRight : Return My.Resources.snes_Residential_Stage3Upper_TopRight
            Case TileType.Residential_Stage4Upper_TopLeft : Return My.Resources.snes_Residential_Stage4Upper_TopLeft
            Case TileType.Residential_Stage4Upper_TopCenter : Return My.Resources.snes_Residential_Stage4Upper_TopCenter
            Case TileType.Residential_Stage4Upper_TopRight : Return My.Resources.snes_Residential_Stage4Upper_TopRight

            ' This is Upper's Center row group: Stage1 to Stage4, with three pieces each.
            Case TileType.Residential_Stage1Upper_CenterLeft : Return My.Resources.snes_Residential_Stage1Upper_CenterLeft
            Case TileType.Residential_Stage1Upper_Center : Return My.Resources.snes_Residential_Stage1Upper_Center
            Case TileType.Residential_Stage1Upper_CenterRight : Return My.Resources.snes_Residential_Stage1Upper_CenterRight
            Case TileType.Residential_Stage2Upper_CenterLeft : Return My.Resources.snes_Residential_Stage2Upper_CenterLeft
            Case TileType.Residential_Stage2Upper_Center : Return My.Resources.snes_Residential_Stage2Upper_Center
            Case TileType.Residential_Stage2Upper_CenterRight : Return My.Resources.snes_Residential_Stage2Upper_CenterRight
            Case TileType.Residential_Stage3Upper_CenterLeft : Return My.Resources.snes_Residential_Stage3Upper_CenterLeft
            Case TileType.Residential_Stage3Upper_Center : Return My.Resources.snes_Residential_Stage3Upper_Center
            Case TileType.Residential_Stage3Upper_CenterRight : Return My.Resources.snes_Residential_Stage3Upper_CenterRight
            Case TileType.Residential_Stage4Upper_CenterLeft : Return My.Resources.snes_Residential_Stage4Upper_CenterLeft
            Case TileType.Residential_Stage4Upper_Center : Return My.Resources.snes_Residential_Stage4Upper_Center
            Case TileType.Residential_Stage4Upper_CenterRight : Return My.Resources.snes_Residential_Stage4Upper_CenterRight

            ' Upper's Bottom row group begins here. Stage4 BottomRight, twelve lines down, ends
            ' the Upper density.
            Case TileType.Residential_Stage1Upper_BottomLeft : Return My.Resources.snes_Residential_Stage1Upper_BottomLeft
            Case TileType.Residential_Stage1Upper_BottomCenter : Return My.Resources.snes_Residential_Stage1Upper_BottomCenter
            Case TileType.Residential_Stage1Upper_BottomRight : Return My.Resources.snes_Residential_Stage1Upper_BottomRight
            Case TileType.Residential_Stage2Upper_BottomLeft : Return My.Resources.snes_Residential_Stage2Upper_BottomLeft
            Case TileType.Residential_Stage2Upper_BottomCenter : Return My.Resources.snes_Residential_Stage2Upper_BottomCenter
            Case TileType.Residential_Stage2Upper_BottomRight : Return My.Resources.snes_Residential_Stage2Upper_BottomRight
            Case TileType.Residential_Stage3Upper_BottomLeft : Return My.Resources.snes_Residential_Stage3Upper_BottomLeft
            Case TileType.Residential_Stage3Upper_BottomCenter : Return My.Resources.snes_Residential_Stage3Upper_BottomCenter
            Case TileType.Residential_Stage3Upper_BottomRight : Return My.Resources.snes_Residential_Stage3Upper_BottomRight
            Case TileType.Residential_Stage4Upper_BottomLeft : Return My.Resources.snes_Residential_Stage4Upper_BottomLeft
            Case TileType.Residential_Stage4Upper_BottomCenter : Return My.Resources.snes_Residential_Stage4Upper_BottomCenter
            Case TileType.Residential_Stage4Upper_BottomRight : Return My.Resources.snes_Residential_Stage4Upper_BottomRight

            ' The High density repeats the row grouping used by the lower residential densities.
            Case TileType.Residential_Stage1High_TopLeft : Return My.Resources.snes_Residential_Stage1High_TopLeft
            ' The High density keeps the same name pattern, with High as the density word on both
            ' sides.
            Case TileType.Residential_Stage1High_TopCenter : Return My.Resources.snes_Residential_Stage1High_TopCenter
            Case TileType.Residential_Stage1High_TopRight : Return My.Resources.snes_Residential_Stage1High_TopRight
            Case TileType.Residential_Stage2High_TopLeft : Return My.Resources.snes_Residential_Stage2High_TopLeft
            Case TileType.Residential_Stage2High_TopCenter : Return My.Resources.snes_Residential_Stage2High_TopCenter
            Case TileType.Residential_Stage2High_TopRight : Return My.Resources.snes_Residential_Stage2High_TopRight
            Case TileType.Residential_Stage3High_TopLeft : Return My.Resources.snes_Residential_Stage3High_TopLeft
            Case TileType.Residential_Stage3High_TopCenter : Return My.Resources.snes_Residential_Stage3High_TopCenter
            Case TileType.Residential_Stage3High_TopRight : Return My.Resources.snes_Residential_Stage3High_TopRight
            Case TileType.Residential_Stage4High_TopLeft : Return My.Resources.snes_Residential_Stage4High_TopLeft
            Case TileType.Residential_Stage4High_TopCenter : Return My.Resources.snes_Residential_Stage4High_TopCenter
            Case TileType.Residential_Stage4High_TopRight : Return My.Resources.snes_Residential_Stage4High_TopRight

            ' High's Center row group, with Stage3 again taking lines seven to nine.
            Case TileType.Residential_Stage1High_CenterLeft : Return My.Resources.snes_Residential_Stage1High_CenterLeft
            Case TileType.Residential_Stage1High_Center : Return My.Resources.snes_Residential_Stage1High_Center
            Case TileType.Residential_Stage1High_CenterRight : Return My.Resources.snes_Residential_Stage1High_CenterRight
            Case TileType.Residential_Stage2High_CenterLeft : Return My.Resources.snes_Residential_Stage2High_CenterLeft
            Case TileType.Residential_Stage2High_Center : Return My.Resources.snes_Residential_Stage2High_Center
            Case TileType.Residential_Stage2High_CenterRight : Return My.Resources.snes_Residential_Stage2High_CenterRight
            Case TileType.Residential_Stage3High_CenterLeft : Return My.Resources.snes_Residential_Stage3High_CenterLeft
            Case TileType.Residential_Stage3High_Center : Return My.Resources.snes_Residential_Stage3High_Center
            Case TileType.Residential_Stage3High_CenterRight : Return My.Resources.snes_Residential_Stage3High_CenterRight
            Case TileType.Residential_Stage4High_CenterLeft : Return My.Resources.snes_Residential_Stage4High_CenterLeft
            Case TileType.Residential_Stage4High_Center : Return My.Resources.snes_Residential_Stage4High_Center
            Case TileType.Residential_Stage4High_CenterRight : Return My.Resources.snes_Residential_Stage4High_CenterRight

            ' High's Bottom row group, the last twelve staged residential lines.
            Case TileType.Residential_Stage1High_BottomLeft : Return My.Resources.snes_Residential_Stage1High_BottomLeft
            Case TileType.Residential_Stage1High_BottomCenter : Return My.Resources.snes_Residential_Stage1High_BottomCenter
            Case TileType.Residential_Stage1High_BottomRight : Return My.Resources.snes_Residential_Stage1High_BottomRight
            Case TileType.Residential_Stage2High_BottomLeft : Return My.Resources.snes_Residential_Stage2High_BottomLeft
            Case TileType.Residential_Stage2High_BottomCenter : Return My.Resources.snes_Residential_Stage2High_BottomCenter
            Case TileType.Residential_Stage2High_BottomRight : Return My.Resources.snes_Residential_Stage2High_BottomRight
            Case TileType.Residential_Stage3High_BottomLeft : Return My.Resources.snes_Residential_Stage3High_BottomLeft
            Case TileType.Residential_Stage3High_BottomCenter : Return My.Resources.snes_Residential_Stage3High_BottomCenter
            Case TileType.Residential_Stage3High_BottomRight : Return My.Resources.snes_Residential_Stage3High_BottomRight
            Case TileType.Residential_Stage4High_BottomLeft : Return My.Resources.snes_Residential_Stage4High_BottomLeft
            Case TileType.Residential_Stage4High_BottomCenter : Return My.Resources.snes_Residential_Stage4High_BottomCenter
            ' This closes the four staged residential densities at thirty-six Cases each, one
            ' hundred forty-four in total. These come on top of the twelve Stage0 houses and the
            ' nine undeveloped pieces.
            Case TileType.Residential_Stage4High_BottomRight : Return My.Resources.snes_Residential_Stage4High_BottomRight

            ' The school and the hospital sit under the Residential name in both the tile types
            ' and the resource names, so they are found with the residential images, not with the
            ' other special buildings.
            Case TileType.Residential_School_TopLeft : Return My.Resources.snes_Residential_School_TopLeft
            ' The school uses the same nine position names as the zones but has no stage or
            ' density in its name. Each of its positions therefore has exactly one image.
            Case TileType.Residential_School_TopCenter : Return My.Resources.snes_Residential_School_TopCenter
            Case TileType.Residential_School_TopRight : Return My.Resources.snes_Residential_School_TopRight
            Case TileType.Residential_School_CenterLeft : Return My.Resources.snes_Residential_School_CenterLeft
            ' The school's middle tile is named Center alone, like the middle tile of every other
            ' nine-piece block.
            Case TileType.Residential_School_Center : Return My.Resources.snes_Residential_School_Center
            Case TileType.Residential_School_CenterRight : Return My.Resources.snes_Residential_School_CenterRight
            Case TileType.Residential_School_BottomLeft : Return My.Resources.snes_Residential_School_BottomLeft
            Case TileType.Residential_School_BottomCenter : Return My.Resources.snes_Residential_School_BottomCenter
            ' BottomRight closes the nine school pieces.
            Case TileType.Residential_School_BottomRight : Return My.Resources.snes_Residential_School_BottomRight

            ' The hospital follows the school's position order: the top row, then the centre row,
            ' then the bottom row.
            Case TileType.Residential_Hospital_TopLeft : Return My.Resources.snes_Residential_Hospital_TopLeft
            Case TileType.Residential_Hospital_TopCenter : Return My.Resources.snes_Residential_Hospital_TopCenter
            Case TileType.Residential_Hospital_TopRight : Return My.Resources.snes_Residential_Hospital_TopRight
            Case TileType.Residential_Hospital_CenterLeft : Return My.Resources.snes_Residential_Hospital_CenterLeft
            Case TileType.Residential_Hospital_Center : Return My.Resources.snes_Residential_Hospital_Center
            Case TileType.Residential_Hospital_CenterRight : Return My.Resources.snes_Residential_Hospital_CenterRight
            Case TileType.Residential_Hospital_BottomLeft : Return My.Resources.snes_Residential_Hospital_BottomLeft
            Case TileType.Residential_Hospital_BottomCenter : Return My.Resources.snes_Residential_Hospital_BottomCenter
            ' This is the hospital's last piece. Counting the school and hospital, the residential
            ' section ends here with one hundred eighty-three Cases.
            Case TileType.Residential_Hospital_BottomRight : Return My.Resources.snes_Residential_Hospital_BottomRight


            'The Commercial Zone
            Case TileType.Commercial_Undeveloped_TopLeft : Return My.Resources.snes_Commercial_Undeveloped_TopLeft
            ' The undeveloped commercial zone has the same nine positions as the residential one.
            Case TileType.Commercial_Undeveloped_TopCenter : Return My.Resources.snes_Commercial_Undeveloped_TopCenter
            ' The undeveloped commercial pieces map by name to snes_Commercial_Undeveloped_
            ' resources, in the same position order as the residential ones.
            Case TileType.Commercial_Undeveloped_TopRight : Return My.Resources.snes_Commercial_Undeveloped_TopRight
            Case TileType.Commercial_Undeveloped_CenterLeft : Return My.Resources.snes_Commercial_Undeveloped_CenterLeft
            ' The middle undeveloped commercial tile is again named Center alone.
            Case TileType.Commercial_Undeveloped_Center : Return My.Resources.snes_Commercial_Undeveloped_Center
            Case TileType.Commercial_Undeveloped_CenterRight : Return My.Resources.snes_Commercial_Undeveloped_CenterRight
            Case TileType.Commercial_Undeveloped_BottomLeft : Return My.Resources.snes_Commercial_Undeveloped_BottomLeft
            Case TileType.Commercial_Undeveloped_BottomCenter : Return My.Resources.snes_Commercial_Undeveloped_BottomCenter
            ' BottomRight closes the nine undeveloped commercial pieces.
            Case TileType.Commercial_Undeveloped_BottomRight : Return My.Resources.snes_Commercial_Undeveloped_BottomRight

            ' Commercial runs from Stage1 to Stage5 in every density, one stage more than
            ' residential and industrial. Any table or loop that assumes four stages for every
            ' zone would miss Stage5 here.
            Case TileType.Commercial_Stage1Low_TopLeft : Return My.Resources.snes_Commercial_Stage1Low_TopLeft
            ' With five stages, each commercial row group is fifteen lines long. StageN's three
            ' pieces in a row start after (N - 1) × 3 lines, so Stage5's top row takes the
            ' thirteenth to fifteenth lines of the Top group.
            Case TileType.Commercial_Stage1Low_TopCenter : Return My.Resources.snes_Commercial_Stage1Low_TopCenter
            Case TileType.Commercial_Stage1Low_TopRight : Return My.Resources.snes_Commercial_Stage1Low_TopRight
            Case TileType.Commercial_Stage2Low_TopLeft : Return My.Resources.snes_Commercial_Stage2Low_TopLeft
            Case TileType.Commercial_Stage2Low_TopCenter : Return My.Resources.snes_Commercial_Stage2Low_TopCenter
            Case TileType.Commercial_Stage2Low_TopRight : Return My.Resources.snes_Commercial_Stage2Low_TopRight
            Case TileType.Commercial_Stage3Low_TopLeft : Return My.Resources.snes_Commercial_Stage3Low_TopLeft
            Case TileType.Commercial_Stage3Low_TopCenter : Return My.Resources.snes_Commercial_Stage3Low_TopCenter
            Case TileType.Commercial_Stage3Low_TopRight : Return My.Resources.snes_Commercial_Stage3Low_TopRight
            Case TileType.Commercial_Stage4Low_TopLeft : Return My.Resources.snes_Commercial_Stage4Low_TopLeft
            Case TileType.Commercial_Stage4Low_TopCenter : Return My.Resources.snes_Commercial_Stage4Low_TopCenter
            Case TileType.Commercial_Stage4Low_TopRight : Return My.Resources.snes_Commercial_Stage4Low_TopRight
            ' These lines are Stage5's top row. The staged residential and industrial blocks stop
            ' at Stage4, so these lines have no counterpart there.
            Case TileType.Commercial_Stage5Low_TopLeft : Return My.Resources.snes_Commercial_Stage5Low_TopLeft
            Case TileType.Commercial_Stage5Low_TopCenter : Return My.Resources.snes_Commercial_Stage5Low_TopCenter
            Case TileType.Commercial_Stage5Low_TopRight : Return My.Resources.snes_Commercial_Stage5Low_TopRight

            ' The commercial Low Center row group starts here: fifteen lines, running from Stage1
            ' to Stage5.
            Case TileType.Commercial_Stage1Low_CenterLeft : Return My.Resources.snes_Commercial_Stage1Low_CenterLeft
            Case TileType.Commercial_Stage1Low_Center : Return My.Resources.snes_Commercial_Stage1Low_Center
            Case TileType.Commercial_Stage1Low_CenterRight : Return My.Resources.snes_Commercial_Stage1Low_CenterRight
            Case TileType.Commercial_Stage2Low_CenterLeft : Return My.Resources.snes_Commercial_Stage2Low_CenterLeft
            Case TileType.Commercial_Stage2Low_Center : Return My.Resources.snes_Commercial_Stage2Low_Center
            Case TileType.Commercial_Stage2Low_CenterRight : Return My.Resources.snes_Commercial_Stage2Low_CenterRight
            Case TileType.Commercial_Stage3Low_CenterLeft : Return My.Resources.snes_Commercial_Stage3Low_CenterLeft
            Case TileType.Commercial_Stage3Low_Center : Return My.Resources.snes_Commercial_Stage3Low_Center
            Case TileType.Commercial_Stage3Low_CenterRight : Return My.Resources.snes_Commercial_Stage3Low_CenterRight
            Case TileType.Commercial_Stage4Low_CenterLeft : Return My.Resources.snes_Commercial_Stage4Low_CenterLeft
            Case TileType.Commercial_Stage4Low_Center : Return My.Resources.snes_Commercial_Stage4Low_Center
            Case TileType.Commercial_Stage4Low_CenterRight : Return My.Resources.snes_Commercial_Stage4Low_CenterRight
            ' Stage5 Low's centre row fills the last three lines of this row group.
            Case TileType.Commercial_Stage5Low_CenterLeft : Return My.Resources.snes_Commercial_Stage5Low_CenterLeft
            Case TileType.Commercial_Stage5Low_Center : Return My.Resources.snes_Commercial_Stage5Low_Center
            Case TileType.Commercial_Stage5Low_CenterRight : Return My.Resources.snes_Commercial_Stage5Low_CenterRight

            ' The Bottom row group of commercial Low starts here.
            Case TileType.Commercial_Stage1Low_BottomLeft : Return My.Resources.snes_Commercial_Stage1Low_BottomLeft
            Case TileType.Commercial_Stage1Low_BottomCenter : Return My.Resources.snes_Commercial_Stage1Low_BottomCenter
            Case TileType.Commercial_Stage1Low_BottomRight : Return My.Resources.snes_Commercial_Stage1Low_BottomRight
            Case TileType.Commercial_Stage2Low_BottomLeft : Return My.Resources.snes_Commercial_Stage2Low_BottomLeft
            Case TileType.Commercial_Stage2Low_BottomCenter : Return My.Resources.snes_Commercial_Stage2Low_BottomCenter
            Case TileType.Commercial_Stage2Low_BottomRight : Return My.Resources.snes_Commercial_Stage2Low_BottomRight
            Case TileType.Commercial_Stage3Low_BottomLeft : Return My.Resources.snes_Commercial_Stage3Low_BottomLeft
            Case TileType.Commercial_Stage3Low_BottomCenter : Return My.Resources.snes_Commercial_Stage3Low_BottomCenter
            Case TileType.Commercial_Stage3Low_BottomRight : Return My.Resources.snes_Commercial_Stage3Low_BottomRight
            Case TileType.Commercial_Stage4Low_BottomLeft : Return My.Resources.snes_Commercial_Stage4Low_BottomLeft
            Case TileType.Commercial_Stage4Low_BottomCenter : Return My.Resources.snes_Commercial_Stage4Low_BottomCenter
            Case TileType.Commercial_Stage4Low_BottomRight : Return My.Resources.snes_Commercial_Stage4Low_BottomRight
            ' These lines are Stage5 Low's bottom row. A Stage5 building draws from all three row
            ' groups, so if any group lacked its Stage5 lines, that row of the building would fall
            ' to Case Else and draw blank.
            Case TileType.Commercial_Stage5Low_BottomLeft : Return My.Resources.snes_Commercial_Stage5Low_BottomLeft
            Case TileType.Commercial_Stage5Low_BottomCenter : Return My.Resources.snes_Commercial_Stage5Low_BottomCenter
            ' This entry closes commercial Low at forty-five Cases: five stages times nine pieces.
            Case TileType.Commercial_Stage5Low_BottomRight : Return My.Resources.snes_Commercial_Stage5Low_BottomRight

            ' The commercial Mid density uses the Low row grouping, extended to five stages.
            Case TileType.Commercial_Stage1Mid_TopLeft : Return My.Resources.snes_Commercial_Stage1Mid_TopLeft
            ' Commercial Mid follows the same name pattern, with Mid as the density word.
            Case TileType.Commercial_Stage1Mid_TopCenter : Return My.Resources.snes_Commercial_Stage1Mid_TopCenter
            Case TileType.Commercial_Stage1Mid_TopRight : Return My.Resources.snes_Commercial_Stage1Mid_TopRight
            Case TileType.Commercial_Stage2Mid_TopLeft : Return My.Resources.snes_Commercial_Stage2Mid_TopLeft
            Case TileType.Commercial_Stage2Mid_TopCenter : Return My.Resources.snes_Commercial_Stage2Mid_TopCenter
            Case TileType.Commercial_Stage2Mid_TopRight : Return My.Resources.snes_Commercial_Stage2Mid_TopRight
            Case TileType.Commercial_Stage3Mid_TopLeft : Return My.Resources.snes_Commercial_Stage3Mid_TopLeft
            Case TileType.Commercial_Stage3Mid_TopCenter : Return My.Resources.snes_Commercial_Stage3Mid_TopCenter
            Case TileType.Commercial_Stage3Mid_TopRight : Return My.Resources.snes_Commercial_Stage3Mid_TopRight
            Case TileType.Commercial_Stage4Mid_TopLeft : Return My.Resources.snes_Commercial_Stage4Mid_TopLeft
            Case TileType.Commercial_Stage4Mid_TopCenter : Return My.Resources.snes_Commercial_Stage4Mid_TopCenter
            Case TileType.Commercial_Stage4Mid_TopRight : Return My.Resources.snes_Commercial_Stage4Mid_TopRight
            ' Stage5 Mid's top row fills the last three lines of this Top group.
            Case TileType.Commercial_Stage5Mid_TopLeft : Return My.Resources.snes_Commercial_Stage5Mid_TopLeft
            Case TileType.Commercial_Stage5Mid_TopCenter : Return My.Resources.snes_Commercial_Stage5Mid_TopCenter
            Case TileType.Commercial_Stage5Mid_TopRight : Return My.Resources.snes_Commercial_Stage5Mid_TopRight

            Case TileType.Commercial_Stage1Mid_CenterLeft : Return My.Resources.snes_Commercial_Stage1Mid_CenterLeft
            Case TileType.Commercial_Stage1Mid_Center : Return My.Resources.snes_Commercial_Stage1Mid_Center
            Case TileType.Commercial_Stage1Mid_CenterRight : Return My.Resources.snes_Commercial_Stage1Mid_CenterRight
            Case TileType.Commercial_Stage2Mid_CenterLeft : Return My.Resources.snes_Commercial_Stage2Mid_CenterLeft
            Case TileType.Commercial_Stage2Mid_Center : Return My.Resources.snes_Commercial_Stage2Mid_Center
            Case TileType.Commercial_Stage2Mid_CenterRight : Return My.Resources.snes_Commercial_Stage2Mid_CenterRight
            Case TileType.Commercial_Stage3Mid_CenterLeft : Return My.Resources.snes_Commercial_Stage3Mid_CenterLeft
            Case TileType.Commercial_Stage3Mid_Center : Return My.Resources.snes_Commercial_Stage3Mid_Center
            Case TileType.Commercial_Stage3Mid_CenterRight : Return My.Resources.snes_Commercial_Stage3Mid_CenterRight
            Case TileType.Commercial_Stage4Mid_CenterLeft : Return My.Resources.snes_Commercial_Stage4Mid_CenterLeft
            Case TileType.Commercial_Stage4Mid_Center : Return My.Resources.snes_Commercial_Stage4Mid_Center
            Case TileType.Commercial_Stage4Mid_CenterRight : Return My.Resources.snes_Commercial_Stage4Mid_CenterRight
            Case TileType.Commercial_Stage5Mid_CenterLeft : Return My.Resources.snes_Commercial_Stage5Mid_CenterLeft
            Case TileType.Commercial_Stage5Mid_Center : Return My.Resources.snes_Commercial_Stage5Mid_Center
            Case TileType.Commercial_Stage5Mid_CenterRight : Return My.Resources.snes_Commercial_Stage5Mid_CenterRight

            Case TileType.Commercial_Stage1Mid_BottomLeft : Return My.Resources.snes_Commercial_Stage1Mid_BottomLeft
            Case TileType.Commercial_Stage1Mid_BottomCenter : Return My.Resources.snes_Commercial_Stage1Mid_BottomCenter
            Case TileType.Commercial_Stage1Mid_BottomRight : Return My.Resources.snes_Commercial_Stage1Mid_BottomRight
            Case TileType.Commercial_Stage2Mid_BottomLeft : Return My.Resources.snes_Commercial_Stage2Mid_BottomLeft
            Case TileType.Commercial_Stage2Mid_BottomCenter : Return My.Resources.snes_Commercial_Stage2Mid_BottomCenter
            Case TileType.Commercial_Stage2Mid_BottomRight : Return My.Resources.snes_Commercial_Stage2Mid_BottomRight
            Case TileType.Commercial_Stage3Mid_BottomLeft : Return My.Resources.snes_Commercial_Stage3Mid_BottomLeft
            Case TileType.Commercial_Stage3Mid_BottomCenter : Return My.Resources.snes_Commercial_Stage3Mid_BottomCenter
            Case TileType.Commercial_Stage3Mid_BottomRight : Return My.Resources.snes_Commercial_Stage3Mid_BottomRight
            Case TileType.Commercial_Stage4Mid_BottomLeft : Return My.Resources.snes_Commercial_Stage4Mid_BottomLeft
            Case TileType.Commercial_Stage4Mid_BottomCenter : Return My.Resources.snes_Commercial_Stage4Mid_BottomCenter
            Case TileType.Commercial_Stage4Mid_BottomRight : Return My.Resources.snes_Commercial_Stage4Mid_BottomRight
            ' Stage5 Mid's bottom row closes the forty-five Mid Cases.
            Case TileType.Commercial_Stage5Mid_BottomLeft : Return My.Resources.snes_Commercial_Stage5Mid_BottomLeft
            Case TileType.Commercial_Stage5Mid_BottomCenter : Return My.Resources.snes_Commercial_Stage5Mid_BottomCenter
            Case TileType.Commercial_Stage5Mid_BottomRight : Return My.Resources.snes_Commercial_Stage5Mid_BottomRight

            ' The commercial Upper density has the same five-stage row grouping.
            Case TileType.Commercial_Stage1Upper_TopLeft : Return My.Resources.snes_Commercial_Stage1Upper_TopLeft
            ' Commercial Upper follows the same name pattern, with Upper as the density word.
            Case TileType.Commercial_Stage1Upper_TopCenter : Return My.Resources.snes_Commercial_Stage1Upper_TopCenter
            Case TileType.Commercial_Stage1Upper_TopRight : Return My.Resources.snes_Commercial_Stage1Upper_TopRight
            Case TileType.Commercial_Stage2Upper_TopLeft : Return My.Resources.snes_Commercial_Stage2Upper_TopLeft
            Case TileType.Commercial_Stage2Upper_TopCenter : Return My.Resources.snes_Commercial_Stage2Upper_TopCenter
            Case TileType.Commercial_Stage2Upper_TopRight : Return My.Resources.snes_Commercial_Stage2Upper_TopRight
            Case TileType.Commercial_Stage3Upper_TopLeft : Return My.Resources.snes_Commercial_Stage3Upper_TopLeft
            Case TileType.Commercial_Stage3Upper_TopCenter : Return My.Resources.snes_Commercial_Stage3Upper_TopCenter
            Case TileType.Commercial_Stage3Upper_TopRight : Return My.Resources.snes_Commercial_Stage3Upper_TopRight
            Case TileType.Commercial_Stage4Upper_TopLeft : Return My.Resources.snes_Commercial_Stage4Upper_TopLeft
            Case TileType.Commercial_Stage4Upper_TopCenter : Return My.Resources.snes_Commercial_Stage4Upper_TopCenter
            Case TileType.Commercial_Stage4Upper_TopRight : Return My.Resources.snes_Commercial_Stage4Upper_TopRight
            ' Stage5 Upper's top row, lines thirteen to fifteen of this group.
            Case TileType.Commercial_Stage5Upper_TopLeft : Return My.Resources.snes_Commercial_Stage5Upper_TopLeft
            Case TileType.Commercial_Stage5Upper_TopCenter : Return My.Resources.snes_Commercial_Stage5Upper_TopCenter
            Case TileType.Commercial_Stage5Upper_TopRight : Return My.Resources.snes_Commercial_Stage5Upper_TopRight

            Case TileType.Commercial_Stage1Upper_CenterLeft : Return My.Resources.snes_Commercial_Stage1Upper_CenterLeft
            Case TileType.Commercial_Stage1Upper_Center : Return My.Resources.snes_Commercial_Stage1Upper_Center
            Case TileType.Commercial_Stage1Upper_CenterRight : Return My.Resources.snes_Commercial_Stage1Upper_CenterRight
            Case TileType.Commercial_Stage2Upper_CenterLeft : Return My.Resources.snes_Commercial_Stage2Upper_CenterLeft
            Case TileType.Commercial_Stage2Upper_Center : Return My.Resources.snes_Commercial_Stage2Upper_Center
            Case TileType.Commercial_Stage2Upper_CenterRight : Return My.Resources.snes_Commercial_Stage2Upper_CenterRight
            Case TileType.Commercial_Stage3Upper_CenterLeft : Return My.Resources.snes_Commercial_Stage3Upper_CenterLeft
            Case TileType.Commercial_Stage3Upper_Center : Return My.Resources.snes_Commercial_Stage3Upper_Center
            Case TileType.Commercial_Stage3Upper_CenterRight : Return My.Resources.snes_Commercial_Stage3Upper_CenterRight
            Case TileType.Commercial_Stage4Upper_CenterLeft : Return My.Resources.snes_Commercial_Stage4Upper_CenterLeft
            Case TileType.Commercial_Stage4Upper_Center : Return My.Resources.snes_Commercial_Stage4Upper_Center
            Case TileType.Commercial_Stage4Upper_CenterRight : Return My.Resources.snes_Commercial_Stage4Upper_CenterRight
            Case TileType.Commercial_Stage5Upper_CenterLeft : Return My.Resources.snes_Commercial_Stage5Upper_CenterLeft
            Case TileType.Commercial_Stage5Upper_Center : Return My.Resources.snes_Commercial_Stage5Upper_Center
            Case TileType.Commercial_Stage5Upper_CenterRight : Return My.Resources.snes_Commercial_Stage5Upper_CenterRight

            ' Commercial Upper's Bottom row group starts here.
            Case TileType.Commercial_Stage1Upper_BottomLeft : Return My.Resources.snes_Commercial_Stage1Upper_BottomLeft
            Case TileType.Commercial_Stage1Upper_BottomCenter : Return My.Resources.snes_Commercial_Stage1Upper_BottomCenter
            Case TileType.Commercial_Stage1Upper_BottomRight : Return My.Resources.snes_Commercial_Stage1Upper_BottomRight
            Case TileType.Commercial_Stage2Upper_BottomLeft : Return My.Resources.snes_Commercial_Stage2Upper_BottomLeft
            Case TileType.Commercial_Stage2Upper_BottomCenter : Return My.Resources.snes_Commercial_Stage2Upper_BottomCenter
            Case TileType.Commercial_Stage2Upper_BottomRight : Return My.Resources.snes_Commercial_Stage2Upper_BottomRight
            Case TileType.Commercial_Stage3Upper_BottomLeft : Return My.Resources.snes_Commercial_Stage3Upper_BottomLeft
            Case TileType.Commercial_Stage3Upper_BottomCenter : Return My.Resources.snes_Commercial_Stage3Upper_BottomCenter
            Case TileType.Commercial_Stage3Upper_BottomRight : Return My.Resources.snes_Commercial_Stage3Upper_BottomRight
            Case TileType.Commercial_Stage4Upper_BottomLeft : Return My.Resources.snes_Commercial_Stage4Upper_BottomLeft
            Case TileType.Commercial_Stage4Upper_BottomCenter : Return My.Resources.snes_Commercial_Stage4Upper_BottomCenter
            Case TileType.Commercial_Stage4Upper_BottomRight : Return My.Resources.snes_Commercial_Stage4Upper_BottomRight
            Case TileType.Commercial_Stage5Upper_BottomLeft : Return My.Resources.snes_Commercial_Stage5Upper_BottomLeft
            Case TileType.Commercial_Stage5Upper_BottomCenter : Return My.Resources.snes_Commercial_Stage5Upper_BottomCenter
            Case TileType.Commercial_Stage5Upper_BottomRight : Return My.Resources.snes_Commercial_Stage5Upper_BottomRight

            ' The commercial High density has the same five-stage row grouping.
            Case TileType.Commercial_Stage1High_TopLeft : Return My.Resources.snes_Commercial_Stage1High_TopLeft
            ' Commercial High follows the same name pattern, with High as the density word.
            Case TileType.Commercial_Stage1High_TopCenter : Return My.Resources.snes_Commercial_Stage1High_TopCenter
            Case TileType.Commercial_Stage1High_TopRight : Return My.Resources.snes_Commercial_Stage1High_TopRight
            Case TileType.Commercial_Stage2High_TopLeft : Return My.Resources.snes_Commercial_Stage2High_TopLeft
            Case TileType.Commercial_Stage2High_TopCenter : Return My.Resources.snes_Commercial_Stage2High_TopCenter
            Case TileType.Commercial_Stage2High_TopRight : Return My.Resources.snes_Commercial_Stage2High_TopRight
            Case TileType.Commercial_Stage3High_TopLeft : Return My.Resources.snes_Commercial_Stage3High_TopLeft
            Case TileType.Commercial_Stage3High_TopCenter : Return My.Resources.snes_Commercial_Stage3High_TopCenter
            Case TileType.Commercial_Stage3High_TopRight : Return My.Resources.snes_Commercial_Stage3High_TopRight
            Case TileType.Commercial_Stage4High_TopLeft : Return My.Resources.snes_Commercial_Stage4High_TopLeft
            Case TileType.Commercial_Stage4High_TopCenter : Return My.Resources.snes_Commercial_Stage4High_TopCenter
            Case TileType.Commercial_Stage4High_TopRight : Return My.Resources.snes_Commercial_Stage4High_TopRight
            ' Stage5 High's top row, lines thirteen to fifteen of this group.
            Case TileType.Commercial_Stage5High_TopLeft : Return My.Resources.snes_Commercial_Stage5High_TopLeft
            Case TileType.Commercial_Stage5High_TopCenter : Return My.Resources.snes_Commercial_Stage5High_TopCenter
            Case TileType.Commercial_Stage5High_TopRight : Return My.Resources.snes_Commercial_Stage5High_TopRight

            Case TileType.Commercial_Stage1High_CenterLeft : Return My.Resources.snes_Commercial_Stage1High_CenterLeft
            Case TileType.Commercial_Stage1High_Center : Return My.Resources.snes_Commercial_Stage1High_Center
            Case TileType.Commercial_Stage1High_CenterRight : Return My.Resources.snes_Commercial_Stage1High_CenterRight
            Case TileType.Commercial_Stage2High_CenterLeft : Return My.Resources.snes_Commercial_Stage2High_CenterLeft
            Case TileType.Commercial_Stage2High_Center : Return My.Resources.snes_Commercial_Stage2High_Center
            Case TileType.Commercial_Stage2High_CenterRight : Return My.Resources.snes_Commercial_Stage2High_CenterRight
            Case TileType.Commercial_Stage3High_CenterLeft : Return My.Resources.snes_Commercial_Stage3High_CenterLeft
            Case TileType.Commercial_Stage3High_Center : Return My.Resources.snes_Commercial_Stage3High_Center
            Case TileType.Commercial_Stage3High_CenterRight : Return My.Resources.snes_Commercial_Stage3High_CenterRight
            Case TileType.Commercial_Stage4High_CenterLeft : Return My.Resources.snes_Commercial_Stage4High_CenterLeft
            Case TileType.Commercial_Stage4High_Center : Return My.Resources.snes_Commercial_Stage4High_Center
            Case TileType.Commercial_Stage4High_CenterRight : Return My.Resources.snes_Commercial_Stage4High_CenterRight
            Case TileType.Commercial_Stage5High_CenterLeft : Return My.Resources.snes_Commercial_Stage5High_CenterLeft
            Case TileType.Commercial_Stage5High_Center : Return My.Resources.snes_Commercial_Stage5High_Center
            Case TileType.Commercial_Stage5High_CenterRight : Return My.Resources.snes_Commercial_Stage5High_CenterRight

            ' Commercial High's Bottom row group starts here.
            Case TileType.Commercial_Stage1High_BottomLeft : Return My.Resources.snes_Commercial_Stage1High_BottomLeft
            Case TileType.Commercial_Stage1High_BottomCenter : Return My.Resources.snes_Commercial_Stage1High_BottomCenter
            Case TileType.Commercial_Stage1High_BottomRight : Return My.Resources.snes_Commercial_Stage1High_BottomRight
            Case TileType.Commercial_Stage2High_BottomLeft : Return My.Resources.snes_Commercial_Stage2High_BottomLeft
            Case TileType.Commercial_Stage2High_BottomCenter : Return My.Resources.snes_Commercial_Stage2High_BottomCenter
            Case TileType.Commercial_Stage2High_BottomRight : Return My.Resources.snes_Commercial_Stage2High_BottomRight
            Case TileType.Commercial_Stage3High_BottomLeft : Return My.Resources.snes_Commercial_Stage3High_BottomLeft
            Case TileType.Commercial_Stage3High_BottomCenter : Return My.Resources.snes_Commercial_Stage3High_BottomCenter
            Case TileType.Commercial_Stage3High_BottomRight : Return My.Resources.snes_Commercial_Stage3High_BottomRight
            Case TileType.Commercial_Stage4High_BottomLeft : Return My.Resources.snes_Commercial_Stage4High_BottomLeft
            Case TileType.Commercial_Stage4High_BottomCenter : Return My.Resources.snes_Commercial_Stage4High_BottomCenter
            Case TileType.Commercial_Stage4High_BottomRight : Return My.Resources.snes_Commercial_Stage4High_BottomRight
            Case TileType.Commercial_Stage5High_BottomLeft : Return My.Resources.snes_Commercial_Stage5High_BottomLeft
            Case TileType.Commercial_Stage5High_BottomCenter : Return My.Resources.snes_Commercial_Stage5High_BottomCenter
            ' This closes the staged commercial blocks: four densities of forty-five Cases give
            ' one hundred eighty. With the nine undeveloped pieces, the commercial section has one
            ' hundred eighty-nine Cases.
            Case TileType.Commercial_Stage5High_BottomRight : Return My.Resources.snes_Commercial_Stage5High_BottomRight


            'The Industrial Zone
            Case TileType.Industrial_Undeveloped_TopLeft : Return My.Resources.snes_Industrial_Undeveloped_TopLeft
            ' The undeveloped industrial zone has the same nine positions as the residential and
            ' commercial ones.
            Case TileType.Industrial_Undeveloped_TopCenter : Return My.Resources.snes_Industrial_Undeveloped_TopCenter
            ' The undeveloped industrial pieces map by name to snes_Industrial_Undeveloped_
            ' resources.
            Case TileType.Industrial_Undeveloped_TopRight : Return My.Resources.snes_Industrial_Undeveloped_TopRight
            Case TileType.Industrial_Undeveloped_CenterLeft : Return My.Resources.snes_Industrial_Undeveloped_CenterLeft
            Case TileType.Industrial_Undeveloped_Center : Return My.Resources.snes_Industrial_Undeveloped_Center
            Case TileType.Industrial_Undeveloped_CenterRight : Return My.Resources.snes_Industrial_Undeveloped_CenterRight
            Case TileType.Industrial_Undeveloped_BottomLeft : Return My.Resources.snes_Industrial_Undeveloped_BottomLeft
            Case TileType.Industrial_Undeveloped_BottomCenter : Return My.Resources.snes_Industrial_Undeveloped_BottomCenter
            ' BottomRight closes the nine undeveloped industrial pieces.
            Case TileType.Industrial_Undeveloped_BottomRight : Return My.Resources.snes_Industrial_Undeveloped_BottomRight

            ' Industrial has only Low and High densities with four stages each. No Mid or Upper
            ' industrial types exist in this set.
            Case TileType.Industrial_Stage1Low_TopLeft : Return My.Resources.snes_Industrial_Stage1Low_TopLeft
            ' Industrial Low uses the residential layout: four stages and twelve lines per row
            ' group. Stage3's top row therefore again takes lines seven to nine of the Top group.
            Case TileType.Industrial_Stage1Low_TopCenter : Return My.Resources.snes_Industrial_Stage1Low_TopCenter
            Case TileType.Industrial_Stage1Low_TopRight : Return My.Resources.snes_Industrial_Stage1Low_TopRight
            Case TileType.Industrial_Stage2Low_TopLeft : Return My.Resources.snes_Industrial_Stage2Low_TopLeft
            Case TileType.Industrial_Stage2Low_TopCenter : Return My.Resources.snes_Industrial_Stage2Low_TopCenter
            Case TileType.Industrial_Stage2Low_TopRight : Return My.Resources.snes_Industrial_Stage2Low_TopRight
            Case TileType.Industrial_Stage3Low_TopLeft : Return My.Resources.snes_Industrial_Stage3Low_TopLeft
            Case TileType.Industrial_Stage3Low_TopCenter : Return My.Resources.snes_Industrial_Stage3Low_TopCenter
            Case TileType.Industrial_Stage3Low_TopRight : Return My.Resources.snes_Industrial_Stage3Low_TopRight
            Case TileType.Industrial_Stage4Low_TopLeft : Return My.Resources.snes_Industrial_Stage4Low_TopLeft
            Case TileType.Industrial_Stage4Low_TopCenter : Return My.Resources.snes_Industrial_Stage4Low_TopCenter
            Case TileType.Industrial_Stage4Low_TopRight : Return My.Resources.snes_Industrial_Stage4Low_TopRight

            ' Industrial Low's Center row group starts here.
            Case TileType.Industrial_Stage1Low_CenterLeft : Return My.Resources.snes_Industrial_Stage1Low_CenterLeft
            Case TileType.Industrial_Stage1Low_Center : Return My.Resources.snes_Industrial_Stage1Low_Center
            Case TileType.Industrial_Stage1Low_CenterRight : Return My.Resources.snes_Industrial_Stage1Low_CenterRight
            Case TileType.Industrial_Stage2Low_CenterLeft : Return My.Resources.snes_Industrial_Stage2Low_CenterLeft
            Case TileType.Industrial_Stage2Low_Center : Return My.Resources.snes_Industrial_Stage2Low_Center
            Case TileType.Industrial_Stage2Low_CenterRight : Return My.Resources.snes_Industrial_Stage2Low_CenterRight
            Case TileType.Industrial_Stage3Low_CenterLeft : Return My.Resources.snes_Industrial_Stage3Low_CenterLeft
            Case TileType.Industrial_Stage3Low_Center : Return My.Resources.snes_Industrial_Stage3Low_Center
            Case TileType.Industrial_Stage3Low_CenterRight : Return My.Resources.snes_Industrial_Stage3Low_CenterRight
            Case TileType.Industrial_Stage4Low_CenterLeft : Return My.Resources.snes_Industrial_Stage4Low_CenterLeft
            Case TileType.Industrial_Stage4Low_Center : Return My.Resources.snes_Industrial_Stage4Low_Center
            Case TileType.Industrial_Stage4Low_CenterRight : Return My.Resources.snes_Industrial_Stage4Low_CenterRight

            ' Industrial Low's Bottom row group starts here.
            Case TileType.Industrial_Stage1Low_BottomLeft : Return My.Resources.snes_Industrial_Stage1Low_BottomLeft
            Case TileType.Industrial_Stage1Low_BottomCenter : Return My.Resources.snes_Industrial_Stage1Low_BottomCenter
            Case TileType.Industrial_Stage1Low_BottomRight : Return My.Resources.snes_Industrial_Stage1Low_BottomRight
            Case TileType.Industrial_Stage2Low_BottomLeft : Return My.Resources.snes_Industrial_Stage2Low_BottomLeft
            Case TileType.Industrial_Stage2Low_BottomCenter : Return My.Resources.snes_Industrial_Stage2Low_BottomCenter
            Case TileType.Industrial_Stage2Low_BottomRight : Return My.Resources.snes_Industrial_Stage2Low_BottomRight
            Case TileType.Industrial_Stage3Low_BottomLeft : Return My.Resources.snes_Industrial_Stage3Low_BottomLeft
            Case TileType.Industrial_Stage3Low_BottomCenter : Return My.Resources.snes_Industrial_Stage3Low_BottomCenter
            Case TileType.Industrial_Stage3Low_BottomRight : Return My.Resources.snes_Industrial_Stage3Low_BottomRight
            Case TileType.Industrial_Stage4Low_BottomLeft : Return My.Resources.snes_Industrial_Stage4Low_BottomLeft
            Case TileType.Industrial_Stage4Low_BottomCenter : Return My.Resources.snes_Industrial_Stage4Low_BottomCenter
            ' This entry closes industrial Low at thirty-six Cases.
            Case TileType.Industrial_Stage4Low_BottomRight : Return My.Resources.snes_Industrial_Stage4Low_BottomRight

            ' The industrial High block follows the same row grouping as the Low block above: Top
            ' for four stages, then Center, then Bottom.
            Case TileType.Industrial_Stage1High_TopLeft : Return My.Resources.snes_Industrial_Stage1High_TopLeft
            ' Industrial High follows Low directly, with the same twelve-line row groups and High
            ' as the density word on both sides.
            Case TileType.Industrial_Stage1High_TopCenter : Return My.Resources.snes_Industrial_Stage1High_TopCenter
            Case TileType.Industrial_Stage1High_TopRight : Return My.Resources.snes_Industrial_Stage1High_TopRight
            Case TileType.Industrial_Stage2High_TopLeft : Return My.Resources.snes_Industrial_Stage2High_TopLeft
            Case TileType.Industrial_Stage2High_TopCenter : Return My.Resources.snes_Industrial_Stage2High_TopCenter
            Case TileType.Industrial_Stage2High_TopRight : Return My.Resources.snes_Industrial_Stage2High_TopRight
            Case TileType.Industrial_Stage3High_TopLeft : Return My.Resources.snes_Industrial_Stage3High_TopLeft
            Case TileType.Industrial_Stage3High_TopCenter : Return My.Resources.snes_Industrial_Stage3High_TopCenter
            Case TileType.Industrial_Stage3High_TopRight : Return My.Resources.snes_Industrial_Stage3High_TopRight
            Case TileType.Industrial_Stage4High_TopLeft : Return My.Resources.snes_Industrial_Stage4High_TopLeft
            Case TileType.Industrial_Stage4High_TopCenter : Return My.Resources.snes_Industrial_Stage4High_TopCenter
            Case TileType.Industrial_Stage4High_TopRight : Return My.Resources.snes_Industrial_Stage4High_TopRight

            ' Industrial High's Center row group starts here.
            Case TileType.Industrial_Stage1High_CenterLeft : Return My.Resources.snes_Industrial_Stage1High_CenterLeft
            Case TileType.Industrial_Stage1High_Center : Return My.Resources.snes_Industrial_Stage1High_Center
            Case TileType.Industrial_Stage1High_CenterRight : Return My.Resources.snes_Industrial_Stage1High_CenterRight
            Case TileType.Industrial_Stage2High_CenterLeft : Return My.Resources.snes_Industrial_Stage2High_CenterLeft
            Case TileType.Industrial_Stage2High_Center : Return My.Resources.snes_Industrial_Stage2High_Center
            Case TileType.Industrial_Stage2High_CenterRight : Return My.Resources.snes_Industrial_Stage2High_CenterRight
            Case TileType.Industrial_Stage3High_CenterLeft : Return My.Resources.snes_Industrial_Stage3High_CenterLeft
            Case TileType.Industrial_Stage3High_Center : Return My.Resources.snes_Industrial_Stage3High_Center
            Case TileType.Industrial_Stage3High_CenterRight : Return My.Resources.snes_Industrial_Stage3High_CenterRight
            Case TileType.Industrial_Stage4High_CenterLeft : Return My.Resources.snes_Industrial_Stage4High_CenterLeft
            Case TileType.Industrial_Stage4High_Center : Return My.Resources.snes_Industrial_Stage4High_Center
            Case TileType.Industrial_Stage4High_CenterRight : Return My.Resources.snes_Industrial_Stage4High_CenterRight

            ' Industrial High's Bottom row group starts here.
            Case TileType.Industrial_Stage1High_BottomLeft : Return My.Resources.snes_Industrial_Stage1High_BottomLeft
            Case TileType.Industrial_Stage1High_BottomCenter : Return My.Resources.snes_Industrial_Stage1High_BottomCenter
            Case TileType.Industrial_Stage1High_BottomRight : Return My.Resources.snes_Industrial_Stage1High_BottomRight
            Case TileType.Industrial_Stage2High_BottomLeft : Return My.Resources.snes_Industrial_Stage2High_BottomLeft
            Case TileType.Industrial_Stage2High_BottomCenter : Return My.Resources.snes_Industrial_Stage2High_BottomCenter
            Case TileType.Industrial_Stage2High_BottomRight : Return My.Resources.snes_Industrial_Stage2High_BottomRight
            Case TileType.Industrial_Stage3High_BottomLeft : Return My.Resources.snes_Industrial_Stage3High_BottomLeft
            Case TileType.Industrial_Stage3High_BottomCenter : Return My.Resources.snes_Industrial_Stage3High_BottomCenter
            Case TileType.Industrial_Stage3High_BottomRight : Return My.Resources.snes_Industrial_Stage3High_BottomRight
            Case TileType.Industrial_Stage4High_BottomLeft : Return My.Resources.snes_Industrial_Stage4High_BottomLeft
            Case TileType.Industrial_Stage4High_BottomCenter : Return My.Resources.snes_Industrial_Stage4High_BottomCenter
            ' This closes the industrial section at eighty-one Cases: nine undeveloped pieces and
            ' two densities of thirty-six.
            Case TileType.Industrial_Stage4High_BottomRight : Return My.Resources.snes_Industrial_Stage4High_BottomRight

            ' The resources for this building are named PoliceDept, not PoliceStation like the
            ' tile types, so a search on one name will not find the other.
            Case TileType.PoliceStation_TopLeft : Return My.Resources.snes_PoliceDept_TopLeft
            ' Each PoliceStation position maps to the PoliceDept resource with the same position
            ' suffix. Only the building part of the name differs between the two sides.
            Case TileType.PoliceStation_TopCenter : Return My.Resources.snes_PoliceDept_TopCenter
            Case TileType.PoliceStation_TopRight : Return My.Resources.snes_PoliceDept_TopRight
            Case TileType.PoliceStation_CenterLeft : Return My.Resources.snes_PoliceDept_CenterLeft
            ' The police station's middle tile maps to snes_PoliceDept_Center.
            Case TileType.PoliceStation_Center : Return My.Resources.snes_PoliceDept_Center
            Case TileType.PoliceStation_CenterRight : Return My.Resources.snes_PoliceDept_CenterRight
            Case TileType.PoliceStation_BottomLeft : Return My.Resources.snes_PoliceDept_BottomLeft
            Case TileType.PoliceStation_BottomCenter : Return My.Resources.snes_PoliceDept_BottomCenter
            ' BottomRight closes the nine police station pieces.
            Case TileType.PoliceStation_BottomRight : Return My.Resources.snes_PoliceDept_BottomRight

            ' The resources for this building are named FireDept, not FireDepartment like the tile
            ' types.
            Case TileType.FireDepartment_TopLeft : Return My.Resources.snes_FireDept_TopLeft
            ' Each FireDepartment position maps to the FireDept resource with the same position
            ' suffix.
            Case TileType.FireDepartment_TopCenter : Return My.Resources.snes_FireDept_TopCenter
            Case TileType.FireDepartment_TopRight : Return My.Resources.snes_FireDept_TopRight
            Case TileType.FireDepartment_CenterLeft : Return My.Resources.snes_FireDept_CenterLeft
            Case TileType.FireDepartment_Center : Return My.Resources.snes_FireDept_Center
            Case TileType.FireDepartment_CenterRight : Return My.Resources.snes_FireDept_CenterRight
            Case TileType.FireDepartment_BottomLeft : Return My.Resources.snes_FireDept_BottomLeft
            Case TileType.FireDepartment_BottomCenter : Return My.Resources.snes_FireDept_BottomCenter
            ' BottomRight closes the nine fire department pieces. The single burning tile, Fire,
            ' is a different type, listed after the rails.
            Case TileType.FireDepartment_BottomRight : Return My.Resources.snes_FireDept_BottomRight

            ' The open stadium is four tiles by four. Its rows are Top, Upper, Lower and Bottom,
            ' and its columns are Left, CenterL, CenterR and Right, giving sixteen entries. The
            ' seaport, the two plants and the domed stadium use the same names.
            Case TileType.StadiumOpen_TopLeft : Return My.Resources.snes_StadiumOpen_TopLeft
            ' The two inner columns are told apart by the L and R suffixes: TopCenterL is the
            ' second column of the top row, and TopCenterR is the third.
            Case TileType.StadiumOpen_TopCenterL : Return My.Resources.snes_StadiumOpen_TopCenterL
            Case TileType.StadiumOpen_TopCenterR : Return My.Resources.snes_StadiumOpen_TopCenterR
            Case TileType.StadiumOpen_TopRight : Return My.Resources.snes_StadiumOpen_TopRight
            Case TileType.StadiumOpen_UpperLeft : Return My.Resources.snes_StadiumOpen_UpperLeft
            ' Upper is the second of the four rows, so UpperCenterL is row two, column two.
            Case TileType.StadiumOpen_UpperCenterL : Return My.Resources.snes_StadiumOpen_UpperCenterL
            Case TileType.StadiumOpen_UpperCenterR : Return My.Resources.snes_StadiumOpen_UpperCenterR
            Case TileType.StadiumOpen_UpperRight : Return My.Resources.snes_StadiumOpen_UpperRight
            Case TileType.StadiumOpen_LowerLeft : Return My.Resources.snes_StadiumOpen_LowerLeft
            Case TileType.StadiumOpen_LowerCenterL : Return My.Resources.snes_StadiumOpen_LowerCenterL
            Case TileType.StadiumOpen_LowerCenterR : Return My.Resources.snes_StadiumOpen_LowerCenterR
            Case TileType.StadiumOpen_LowerRight : Return My.Resources.snes_StadiumOpen_LowerRight
            Case TileType.StadiumOpen_BottomLeft : Return My.Resources.snes_StadiumOpen_BottomLeft
            Case TileType.StadiumOpen_BottomCenterL : Return My.Resources.snes_StadiumOpen_BottomCenterL
            Case TileType.StadiumOpen_BottomCenterR : Return My.Resources.snes_StadiumOpen_BottomCenterR
            ' BottomRight is the sixteenth and last open stadium piece.
            Case TileType.StadiumOpen_BottomRight : Return My.Resources.snes_StadiumOpen_BottomRight

            ' The seaport uses the four-by-four naming of the stadium: four rows, with two center
            ' columns marked L and R.
            Case TileType.Seaport_TopLeft : Return My.Resources.snes_Seaport_TopLeft
            ' This is the second column of the seaport's top row. Every seaport position name
            ' matches the open stadium's; only the building part changes.
            Case TileType.Seaport_TopCenterL : Return My.Resources.snes_Seaport_TopCenterL
            Case TileType.Seaport_TopCenterR : Return My.Resources.snes_Seaport_TopCenterR
            Case TileType.Seaport_TopRight : Return My.Resources.snes_Seaport_TopRight
            Case TileType.Seaport_UpperLeft : Return My.Resources.snes_Seaport_UpperLeft
            Case TileType.Seaport_UpperCenterL : Return My.Resources.snes_Seaport_UpperCenterL
            Case TileType.Seaport_UpperCenterR : Return My.Resources.snes_Seaport_UpperCenterR
            Case TileType.Seaport_UpperRight : Return My.Resources.snes_Seaport_UpperRight
            Case TileType.Seaport_LowerLeft : Return My.Resources.snes_Seaport_LowerLeft
            Case TileType.Seaport_LowerCenterL : Return My.Resources.snes_Seaport_LowerCenterL
            Case TileType.Seaport_LowerCenterR : Return My.Resources.snes_Seaport_LowerCenterR
            Case TileType.Seaport_LowerRight : Return My.Resources.snes_Seaport_LowerRight
            Case TileType.Seaport_BottomLeft : Return My.Resources.snes_Seaport_BottomLeft
            Case TileType.Seaport_BottomCenterL : Return My.Resources.snes_Seaport_BottomCenterL
            Case TileType.Seaport_BottomCenterR : Return My.Resources.snes_Seaport_BottomCenterR
            ' BottomRight closes the sixteen seaport pieces.
            Case TileType.Seaport_BottomRight : Return My.Resources.snes_Seaport_BottomRight

            ' The nuclear plant uses the same sixteen four-by-four positions.
            Case TileType.NuclearPlant_TopLeft : Return My.Resources.snes_NuclearPlant_TopLeft
            ' The nuclear plant positions map by name to snes_NuclearPlant_ resources.
            Case TileType.NuclearPlant_TopCenterL : Return My.Resources.snes_NuclearPlant_TopCenterL
            Case TileType.NuclearPlant_TopCenterR : Return My.Resources.snes_NuclearPlant_TopCenterR
            Case TileType.NuclearPlant_TopRight : Return My.Resources.snes_NuclearPlant_TopRight
            Case TileType.NuclearPlant_UpperLeft : Return My.Resources.snes_NuclearPlant_UpperLeft
            Case TileType.NuclearPlant_UpperCenterL : Return My.Resources.snes_NuclearPlant_UpperCenterL
            Case TileType.NuclearPlant_UpperCenterR : Return My.Resources.snes_NuclearPlant_UpperCenterR
            Case TileType.NuclearPlant_UpperRight : Return My.Resources.snes_NuclearPlant_UpperRight
            Case TileType.NuclearPlant_LowerLeft : Return My.Resources.snes_NuclearPlant_LowerLeft
            Case TileType.NuclearPlant_LowerCenterL : Return My.Resources.snes_NuclearPlant_LowerCenterL
            Case TileType.NuclearPlant_LowerCenterR : Return My.Resources.snes_NuclearPlant_LowerCenterR
            Case TileType.NuclearPlant_LowerRight : Return My.Resources.snes_NuclearPlant_LowerRight
            Case TileType.NuclearPlant_BottomLeft : Return My.Resources.snes_NuclearPlant_BottomLeft
            Case TileType.NuclearPlant_BottomCenterL : Return My.Resources.snes_NuclearPlant_BottomCenterL
            Case TileType.NuclearPlant_BottomCenterR : Return My.Resources.snes_NuclearPlant_BottomCenterR
            ' BottomRight closes the sixteen nuclear plant pieces.
            Case TileType.NuclearPlant_BottomRight : Return My.Resources.snes_NuclearPlant_BottomRight

            ' The coal plant uses the same sixteen four-by-four positions as the nuclear plant.
            Case TileType.CoalPlant_TopLeft : Return My.Resources.snes_CoalPlant_TopLeft
            ' The coal plant positions map by name to snes_CoalPlant_ resources.
            Case TileType.CoalPlant_TopCenterL : Return My.Resources.snes_CoalPlant_TopCenterL
            Case TileType.CoalPlant_TopCenterR : Return My.Resources.snes_CoalPlant_TopCenterR
            Case TileType.CoalPlant_TopRight : Return My.Resources.snes_CoalPlant_TopRight
            Case TileType.CoalPlant_UpperLeft : Return My.Resources.snes_CoalPlant_UpperLeft
            Case TileType.CoalPlant_UpperCenterL : Return My.Resources.snes_CoalPlant_UpperCenterL
            Case TileType.CoalPlant_UpperCenterR : Return My.Resources.snes_CoalPlant_UpperCenterR
            Case TileType.CoalPlant_UpperRight : Return My.Resources.snes_CoalPlant_UpperRight
            Case TileType.CoalPlant_LowerLeft : Return My.Resources.snes_CoalPlant_LowerLeft
            Case TileType.CoalPlant_LowerCenterL : Return My.Resources.snes_CoalPlant_LowerCenterL
            Case TileType.CoalPlant_LowerCenterR : Return My.Resources.snes_CoalPlant_LowerCenterR
            Case TileType.CoalPlant_LowerRight : Return My.Resources.snes_CoalPlant_LowerRight
            Case TileType.CoalPlant_BottomLeft : Return My.Resources.snes_CoalPlant_BottomLeft
            Case TileType.CoalPlant_BottomCenterL : Return My.Resources.snes_CoalPlant_BottomCenterL
            Case TileType.CoalPlant_BottomCenterR : Return My.Resources.snes_CoalPlant_BottomCenterR
            ' BottomRight closes the sixteen coal plant pieces.
            Case TileType.CoalPlant_BottomRight : Return My.Resources.snes_CoalPlant_BottomRight

            ' The airport is six tiles by six, thirty-six entries. Its rows are named Top, 2nd,
            ' 3rd, 4th, 5th and Bottom. The outer columns are Left and Right, but the four inner
            ' columns are numbered 2 to 5. The corners use TopLeft, TopRight, BottomLeft and
            ' BottomRight, so the names do not follow one pattern.
            Case TileType.Airport_TopLeft : Return My.Resources.snes_Airport_TopLeft
            ' TopRow2 is the second column of the top row. The numbers 2 to 5 count columns, not
            ' rows.
            Case TileType.Airport_TopRow2 : Return My.Resources.snes_Airport_TopRow2
            Case TileType.Airport_TopRow3 : Return My.Resources.snes_Airport_TopRow3
            Case TileType.Airport_TopRow4 : Return My.Resources.snes_Airport_TopRow4
            Case TileType.Airport_TopRow5 : Return My.Resources.snes_Airport_TopRow5
            ' TopRight closes the six-piece top row of the airport.
            Case TileType.Airport_TopRight : Return My.Resources.snes_Airport_TopRight

            ' The inner rows of the airport use ordinal prefixes, and their inner columns run from
            ' 2 to 5.
            Case TileType.Airport_2ndRowLeft : Return My.Resources.snes_Airport_2ndRowLeft
            ' 2ndRow2 is row two, column two. Although the position part starts with a digit, the
            ' member name as a whole starts with a letter, so it is a valid VB identifier.
            Case TileType.Airport_2ndRow2 : Return My.Resources.snes_Airport_2ndRow2
            Case TileType.Airport_2ndRow3 : Return My.Resources.snes_Airport_2ndRow3
            Case TileType.Airport_2ndRow4 : Return My.Resources.snes_Airport_2ndRow4
            Case TileType.Airport_2ndRow5 : Return My.Resources.snes_Airport_2ndRow5
            Case TileType.Airport_2ndRowRight : Return My.Resources.snes_Airport_2ndRowRight

            ' The third row follows the second row's pattern: Left, then columns 2 to 5, then
            ' Right.
            Case TileType.Airport_3rdRowLeft : Return My.Resources.snes_Airport_3rdRowLeft
            Case TileType.Airport_3rdRow2 : Return My.Resources.snes_Airport_3rdRow2
            Case TileType.Airport_3rdRow3 : Return My.Resources.snes_Airport_3rdRow3
            Case TileType.Airport_3rdRow4 : Return My.Resources.snes_Airport_3rdRow4
            Case TileType.Airport_3rdRow5 : Return My.Resources.snes_Airport_3rdRow5
            Case TileType.Airport_3rdRowRight : Return My.Resources.snes_Airport_3rdRowRight

            Case TileType.Airport_4thRowLeft : Return My.Resources.snes_Airport_4thRowLeft
            Case TileType.Airport_4thRow2 : Return My.Resources.snes_Airport_4thRow2
            Case TileType.Airport_4thRow3 : Return My.Resources.snes_Airport_4thRow3
            Case TileType.Airport_4thRow4 : Return My.Resources.snes_Airport_4thRow4
            Case TileType.Airport_4thRow5 : Return My.Resources.snes_Airport_4thRow5
            ' 4thRowRight closes row four and is the twenty-fourth airport piece.
            Case TileType.Airport_4thRowRight : Return My.Resources.snes_Airport_4thRowRight

            Case TileType.Airport_5thRowLeft : Return My.Resources.snes_Airport_5thRowLeft
            Case TileType.Airport_5thRow2 : Return My.Resources.snes_Airport_5thRow2
            Case TileType.Airport_5thRow3 : Return My.Resources.snes_Airport_5thRow3
            Case TileType.Airport_5thRow4 : Return My.Resources.snes_Airport_5thRow4
            Case TileType.Airport_5thRow5 : Return My.Resources.snes_Airport_5thRow5
            ' 5thRowRight closes row five and is the thirtieth airport piece.
            Case TileType.Airport_5thRowRight : Return My.Resources.snes_Airport_5thRowRight

            ' The bottom row mirrors the top row: BottomLeft and BottomRight at the ends,
            ' BottomRow2 to BottomRow5 between them.
            Case TileType.Airport_BottomLeft : Return My.Resources.snes_Airport_BottomLeft
            ' BottomRow2 is the second column of the bottom row.
            Case TileType.Airport_BottomRow2 : Return My.Resources.snes_Airport_BottomRow2
            Case TileType.Airport_BottomRow3 : Return My.Resources.snes_Airport_BottomRow3
            Case TileType.Airport_BottomRow4 : Return My.Resources.snes_Airport_BottomRow4
            Case TileType.Airport_BottomRow5 : Return My.Resources.snes_Airport_BottomRow5
            ' BottomRight is the thirty-sixth and last airport piece.
            Case TileType.Airport_BottomRight : Return My.Resources.snes_Airport_BottomRight

            ' The tile types count Stage1 to Stage4, while the resources count Lv1 to Lv4. Each
            ' StageN must stay paired with LvN, or a house will show the picture for the wrong
            ' growth step.
            Case TileType.MayorsHouse_Stage1_TopLeft : Return My.Resources.snes_MayorsHouse_Lv1_TopLeft
            ' The position part of the name passes through unchanged, and only Stage becomes Lv.
            ' MayorsHouse_Stage1_TopCenter therefore gives snes_MayorsHouse_Lv1_TopCenter.
            Case TileType.MayorsHouse_Stage1_TopCenter : Return My.Resources.snes_MayorsHouse_Lv1_TopCenter
            Case TileType.MayorsHouse_Stage1_TopRight : Return My.Resources.snes_MayorsHouse_Lv1_TopRight
            Case TileType.MayorsHouse_Stage2_TopLeft : Return My.Resources.snes_MayorsHouse_Lv2_TopLeft
            Case TileType.MayorsHouse_Stage2_TopCenter : Return My.Resources.snes_MayorsHouse_Lv2_TopCenter
            Case TileType.MayorsHouse_Stage2_TopRight : Return My.Resources.snes_MayorsHouse_Lv2_TopRight
            Case TileType.MayorsHouse_Stage3_TopLeft : Return My.Resources.snes_MayorsHouse_Lv3_TopLeft
            Case TileType.MayorsHouse_Stage3_TopCenter : Return My.Resources.snes_MayorsHouse_Lv3_TopCenter
            Case TileType.MayorsHouse_Stage3_TopRight : Return My.Resources.snes_MayorsHouse_Lv3_TopRight
            ' This is Stage4's top row, paired with Lv4. The row groups here hold twelve lines
            ' each, as in the residential zones.
            Case TileType.MayorsHouse_Stage4_TopLeft : Return My.Resources.snes_MayorsHouse_Lv4_TopLeft
            Case TileType.MayorsHouse_Stage4_TopCenter : Return My.Resources.snes_MayorsHouse_Lv4_TopCenter
            Case TileType.MayorsHouse_Stage4_TopRight : Return My.Resources.snes_MayorsHouse_Lv4_TopRight

            ' The Center row group of the mayor's house starts here, running Stage1 to Stage4.
            Case TileType.MayorsHouse_Stage1_CenterLeft : Return My.Resources.snes_MayorsHouse_Lv1_CenterLeft
            Case TileType.MayorsHouse_Stage1_Center : Return My.Resources.snes_MayorsHouse_Lv1_Center
            Case TileType.MayorsHouse_Stage1_CenterRight : Return My.Resources.snes_MayorsHouse_Lv1_CenterRight
            Case TileType.MayorsHouse_Stage2_CenterLeft : Return My.Resources.snes_MayorsHouse_Lv2_CenterLeft
            Case TileType.MayorsHouse_Stage2_Center : Return My.Resources.snes_MayorsHouse_Lv2_Center
            Case TileType.MayorsHouse_Stage2_CenterRight : Return My.Resources.snes_MayorsHouse_Lv2_CenterRight
            Case TileType.MayorsHouse_Stage3_CenterLeft : Return My.Resources.snes_MayorsHouse_Lv3_CenterLeft
            Case TileType.MayorsHouse_Stage3_Center : Return My.Resources.snes_MayorsHouse_Lv3_Center
            Case TileType.MayorsHouse_Stage3_CenterRight : Return My.Resources.snes_MayorsHouse_Lv3_CenterRight
            Case TileType.MayorsHouse_Stage4_CenterLeft : Return My.Resources.snes_MayorsHouse_Lv4_CenterLeft
            Case TileType.MayorsHouse_Stage4_Center : Return My.Resources.snes_MayorsHouse_Lv4_Center
            Case TileType.MayorsHouse_Stage4_CenterRight : Return My.Resources.snes_MayorsHouse_Lv4_CenterRight

            ' The Bottom row group of the mayor's house starts here.
            Case TileType.MayorsHouse_Stage1_BottomLeft : Return My.Resources.snes_MayorsHouse_Lv1_BottomLeft
            Case TileType.MayorsHouse_Stage1_BottomCenter : Return My.Resources.snes_MayorsHouse_Lv1_BottomCenter
            Case TileType.MayorsHouse_Stage1_BottomRight : Return My.Resources.snes_MayorsHouse_Lv1_BottomRight
            Case TileType.MayorsHouse_Stage2_BottomLeft : Return My.Resources.snes_MayorsHouse_Lv2_BottomLeft
            Case TileType.MayorsHouse_Stage2_BottomCenter : Return My.Resources.snes_MayorsHouse_Lv2_BottomCenter
            Case TileType.MayorsHouse_Stage2_BottomRight : Return My.Resources.snes_MayorsHouse_Lv2_BottomRight
            Case TileType.MayorsHouse_Stage3_BottomLeft : Return My.Resources.snes_MayorsHouse_Lv3_BottomLeft
            Case TileType.MayorsHouse_Stage3_BottomCenter : Return My.Resources.snes_MayorsHouse_Lv3_BottomCenter
            Case TileType.MayorsHouse_Stage3_BottomRight : Return My.Resources.snes_MayorsHouse_Lv3_BottomRight
            Case TileType.MayorsHouse_Stage4_BottomLeft : Return My.Resources.snes_MayorsHouse_Lv4_BottomLeft
            Case TileType.MayorsHouse_Stage4_BottomCenter : Return My.Resources.snes_MayorsHouse_Lv4_BottomCenter
            ' This entry closes the mayor's house at thirty-six Cases: four stages times nine
            ' pieces.
            Case TileType.MayorsHouse_Stage4_BottomRight : Return My.Resources.snes_MayorsHouse_Lv4_BottomRight

            ' The bank and the special buildings after it are each a three-by-three block with the
            ' nine standard position names, one resource per position.
            Case TileType.Bank_TopLeft : Return My.Resources.snes_Bank_TopLeft
            ' The bank positions map by name to snes_Bank_ resources.
            Case TileType.Bank_TopCenter : Return My.Resources.snes_Bank_TopCenter
            Case TileType.Bank_TopRight : Return My.Resources.snes_Bank_TopRight
            Case TileType.Bank_CenterLeft : Return My.Resources.snes_Bank_CenterLeft
            Case TileType.Bank_Center : Return My.Resources.snes_Bank_Center
            Case TileType.Bank_CenterRight : Return My.Resources.snes_Bank_CenterRight
            Case TileType.Bank_BottomLeft : Return My.Resources.snes_Bank_BottomLeft
            Case TileType.Bank_BottomCenter : Return My.Resources.snes_Bank_BottomCenter
            ' BottomRight closes the nine bank pieces.
            Case TileType.Bank_BottomRight : Return My.Resources.snes_Bank_BottomRight

            ' The amusement park positions map by name to snes_AmusementPark_ resources, in the
            ' same nine-position order as the bank.
            Case TileType.AmusementPark_TopLeft : Return My.Resources.snes_AmusementPark_TopLeft
            Case TileType.AmusementPark_TopCenter : Return My.Resources.snes_AmusementPark_TopCenter
            Case TileType.AmusementPark_TopRight : Return My.Resources.snes_AmusementPark_TopRight
            Case TileType.AmusementPark_CenterLeft : Return My.Resources.snes_AmusementPark_CenterLeft
            Case TileType.AmusementPark_Center : Return My.Resources.snes_AmusementPark_Center
            Case TileType.AmusementPark_CenterRight : Return My.Resources.snes_AmusementPark_CenterRight
            Case TileType.AmusementPark_BottomLeft : Return My.Resources.snes_AmusementPark_BottomLeft
            Case TileType.AmusementPark_BottomCenter : Return My.Resources.snes_AmusementPark_BottomCenter
            Case TileType.AmusementPark_BottomRight : Return My.Resources.snes_AmusementPark_BottomRight

            ' The zoo positions map by name to snes_Zoo_ resources.
            Case TileType.Zoo_TopLeft : Return My.Resources.snes_Zoo_TopLeft
            Case TileType.Zoo_TopCenter : Return My.Resources.snes_Zoo_TopCenter
            Case TileType.Zoo_TopRight : Return My.Resources.snes_Zoo_TopRight
            Case TileType.Zoo_CenterLeft : Return My.Resources.snes_Zoo_CenterLeft
            Case TileType.Zoo_Center : Return My.Resources.snes_Zoo_Center
            Case TileType.Zoo_CenterRight : Return My.Resources.snes_Zoo_CenterRight
            Case TileType.Zoo_BottomLeft : Return My.Resources.snes_Zoo_BottomLeft
            Case TileType.Zoo_BottomCenter : Return My.Resources.snes_Zoo_BottomCenter
            Case TileType.Zoo_BottomRight : Return My.Resources.snes_Zoo_BottomRight

            ' The casino positions map by name to snes_Casino_ resources.
            Case TileType.Casino_TopLeft : Return My.Resources.snes_Casino_TopLeft
            Case TileType.Casino_TopCenter : Return My.Resources.snes_Casino_TopCenter
            Case TileType.Casino_TopRight : Return My.Resources.snes_Casino_TopRight
            Case TileType.Casino_CenterLeft : Return My.Resources.snes_Casino_CenterLeft
            Case TileType.Casino_Center : Return My.Resources.snes_Casino_Center
            Case TileType.Casino_CenterRight : Return My.Resources.snes_Casino_CenterRight
            Case TileType.Casino_BottomLeft : Return My.Resources.snes_Casino_BottomLeft
            Case TileType.Casino_BottomCenter : Return My.Resources.snes_Casino_BottomCenter
            Case TileType.Casino_BottomRight : Return My.Resources.snes_Casino_BottomRight

            ' PoliceHQ is a separate building from PoliceStation above. Its resources keep the
            ' PoliceHQ name rather than switching to PoliceDept.
            Case TileType.PoliceHQ_TopLeft : Return My.Resources.snes_PoliceHQ_TopLeft
            Case TileType.PoliceHQ_TopCenter : Return My.Resources.snes_PoliceHQ_TopCenter
            Case TileType.PoliceHQ_TopRight : Return My.Resources.snes_PoliceHQ_TopRight
            Case TileType.PoliceHQ_CenterLeft : Return My.Resources.snes_PoliceHQ_CenterLeft
            Case TileType.PoliceHQ_Center : Return My.Resources.snes_PoliceHQ_Center
            Case TileType.PoliceHQ_CenterRight : Return My.Resources.snes_PoliceHQ_CenterRight
            Case TileType.PoliceHQ_BottomLeft : Return My.Resources.snes_PoliceHQ_BottomLeft
            Case TileType.PoliceHQ_BottomCenter : Return My.Resources.snes_PoliceHQ_BottomCenter
            Case TileType.PoliceHQ_BottomRight : Return My.Resources.snes_PoliceHQ_BottomRight

            ' FireHQ likewise keeps its own name in the resources, snes_FireHQ_, unlike
            ' FireDepartment, whose resources are named FireDept.
            Case TileType.FireHQ_TopLeft : Return My.Resources.snes_FireHQ_TopLeft
            Case TileType.FireHQ_TopCenter : Return My.Resources.snes_FireHQ_TopCenter
            Case TileType.FireHQ_TopRight : Return My.Resources.snes_FireHQ_TopRight
            Case TileType.FireHQ_CenterLeft : Return My.Resources.snes_FireHQ_CenterLeft
            Case TileType.FireHQ_Center : Return My.Resources.snes_FireHQ_Center
            Case TileType.FireHQ_CenterRight : Return My.Resources.snes_FireHQ_CenterRight
            Case TileType.FireHQ_BottomLeft : Return My.Resources.snes_FireHQ_BottomLeft
            Case TileType.FireHQ_BottomCenter : Return My.Resources.snes_FireHQ_BottomCenter
            Case TileType.FireHQ_BottomRight : Return My.Resources.snes_FireHQ_BottomRight

            ' The fountain positions map by name to snes_Fountain_ resources.
            Case TileType.Fountain_TopLeft : Return My.Resources.snes_Fountain_TopLeft
            Case TileType.Fountain_TopCenter : Return My.Resources.snes_Fountain_TopCenter
            Case TileType.Fountain_TopRight : Return My.Resources.snes_Fountain_TopRight
            Case TileType.Fountain_CenterLeft : Return My.Resources.snes_Fountain_CenterLeft
            Case TileType.Fountain_Center : Return My.Resources.snes_Fountain_Center
            Case TileType.Fountain_CenterRight : Return My.Resources.snes_Fountain_CenterRight
            Case TileType.Fountain_BottomLeft : Return My.Resources.snes_Fountain_BottomLeft
            Case TileType.Fountain_BottomCenter : Return My.Resources.snes_Fountain_BottomCenter
            Case TileType.Fountain_BottomRight : Return My.Resources.snes_Fountain_BottomRight

            ' The statue's nine positions map to resources whose building part matches the member
            ' name exactly.
            Case TileType.MarioStatue_TopLeft : Return My.Resources.snes_MarioStatue_TopLeft
            Case TileType.MarioStatue_TopCenter : Return My.Resources.snes_MarioStatue_TopCenter
            Case TileType.MarioStatue_TopRight : Return My.Resources.snes_MarioStatue_TopRight
            Case TileType.MarioStatue_CenterLeft : Return My.Resources.snes_MarioStatue_CenterLeft
            Case TileType.MarioStatue_Center : Return My.Resources.snes_MarioStatue_Center
            Case TileType.MarioStatue_CenterRight : Return My.Resources.snes_MarioStatue_CenterRight
            Case TileType.MarioStatue_BottomLeft : Return My.Resources.snes_MarioStatue_BottomLeft
            Case TileType.MarioStatue_BottomCenter : Return My.Resources.snes_MarioStatue_BottomCenter
            Case TileType.MarioStatue_BottomRight : Return My.Resources.snes_MarioStatue_BottomRight

            ' The expo positions map by name to snes_Expo_ resources.
            Case TileType.Expo_TopLeft : Return My.Resources.snes_Expo_TopLeft
            Case TileType.Expo_TopCenter : Return My.Resources.snes_Expo_TopCenter
            Case TileType.Expo_TopRight : Return My.Resources.snes_Expo_TopRight
            Case TileType.Expo_CenterLeft : Return My.Resources.snes_Expo_CenterLeft
            Case TileType.Expo_Center : Return My.Resources.snes_Expo_Center
            Case TileType.Expo_CenterRight : Return My.Resources.snes_Expo_CenterRight
            Case TileType.Expo_BottomLeft : Return My.Resources.snes_Expo_BottomLeft
            Case TileType.Expo_BottomCenter : Return My.Resources.snes_Expo_BottomCenter
            Case TileType.Expo_BottomRight : Return My.Resources.snes_Expo_BottomRight

            ' The windmill positions map by name to snes_Windmill_ resources.
            Case TileType.Windmill_TopLeft : Return My.Resources.snes_Windmill_TopLeft
            Case TileType.Windmill_TopCenter : Return My.Resources.snes_Windmill_TopCenter
            Case TileType.Windmill_TopRight : Return My.Resources.snes_Windmill_TopRight
            Case TileType.Windmill_CenterLeft : Return My.Resources.snes_Windmill_CenterLeft
            Case TileType.Windmill_Center : Return My.Resources.snes_Windmill_Center
            Case TileType.Windmill_CenterRight : Return My.Resources.snes_Windmill_CenterRight
            Case TileType.Windmill_BottomLeft : Return My.Resources.snes_Windmill_BottomLeft
            Case TileType.Windmill_BottomCenter : Return My.Resources.snes_Windmill_BottomCenter
            Case TileType.Windmill_BottomRight : Return My.Resources.snes_Windmill_BottomRight

            ' The library positions map by name to snes_Library_ resources.
            Case TileType.Library_TopLeft : Return My.Resources.snes_Library_TopLeft
            Case TileType.Library_TopCenter : Return My.Resources.snes_Library_TopCenter
            Case TileType.Library_TopRight : Return My.Resources.snes_Library_TopRight
            Case TileType.Library_CenterLeft : Return My.Resources.snes_Library_CenterLeft
            Case TileType.Library_Center : Return My.Resources.snes_Library_Center
            Case TileType.Library_CenterRight : Return My.Resources.snes_Library_CenterRight
            Case TileType.Library_BottomLeft : Return My.Resources.snes_Library_BottomLeft
            Case TileType.Library_BottomCenter : Return My.Resources.snes_Library_BottomCenter
            ' BottomRight closes the library. It is the last of the eleven nine-piece buildings
            ' from the bank onwards, which make ninety-nine Cases in all.
            Case TileType.Library_BottomRight : Return My.Resources.snes_Library_BottomRight


            ' The large park is a nine-piece building, unlike the single-tile small park.
            Case TileType.LargePark_TopLeft : Return My.Resources.snes_LargePark_TopLeft
            ' The large park positions map by name to snes_LargePark_ resources.
            Case TileType.LargePark_TopCenter : Return My.Resources.snes_LargePark_TopCenter
            Case TileType.LargePark_TopRight : Return My.Resources.snes_LargePark_TopRight
            Case TileType.LargePark_CenterLeft : Return My.Resources.snes_LargePark_CenterLeft
            Case TileType.LargePark_Center : Return My.Resources.snes_LargePark_Center
            Case TileType.LargePark_CenterRight : Return My.Resources.snes_LargePark_CenterRight
            Case TileType.LargePark_BottomLeft : Return My.Resources.snes_LargePark_BottomLeft
            Case TileType.LargePark_BottomCenter : Return My.Resources.snes_LargePark_BottomCenter
            Case TileType.LargePark_BottomRight : Return My.Resources.snes_LargePark_BottomRight

            ' The train station is a nine-piece building, listed apart from the rail tiles.
            Case TileType.TrainStation_TopLeft : Return My.Resources.snes_TrainStation_TopLeft
            ' The train station positions map by name to snes_TrainStation_ resources.
            Case TileType.TrainStation_TopCenter : Return My.Resources.snes_TrainStation_TopCenter
            Case TileType.TrainStation_TopRight : Return My.Resources.snes_TrainStation_TopRight
            Case TileType.TrainStation_CenterLeft : Return My.Resources.snes_TrainStation_CenterLeft
            Case TileType.TrainStation_Center : Return My.Resources.snes_TrainStation_Center
            Case TileType.TrainStation_CenterRight : Return My.Resources.snes_TrainStation_CenterRight
            Case TileType.TrainStation_BottomLeft : Return My.Resources.snes_TrainStation_BottomLeft
            Case TileType.TrainStation_BottomCenter : Return My.Resources.snes_TrainStation_BottomCenter
            Case TileType.TrainStation_BottomRight : Return My.Resources.snes_TrainStation_BottomRight

            ' Each open drawbridge variant, A and B, is a single tile.
            Case TileType.Road_DrawbridgeClear_A : Return My.Resources.snes_Road_DrawbridgeClear_A
            ' This is the B variant of the open drawbridge. As with the water tiles, the value the
            ' caller stores decides whether A or B is drawn.
            Case TileType.Road_DrawbridgeClear_B : Return My.Resources.snes_Road_DrawbridgeClear_B

            ' The east-west drawbridge has four pieces, a two-by-two block named by corner.
            Case TileType.Road_DrawbridgeEW_TopLeft : Return My.Resources.snes_Road_DrawbridgeEW_TopLeft
            ' The east-west pieces are listed column by column: the left column top then bottom,
            ' then the right column. As with the north-south pieces, the order has no effect on
            ' the lookup.
            Case TileType.Road_DrawbridgeEW_BottomLeft : Return My.Resources.snes_Road_DrawbridgeEW_BottomLeft
            Case TileType.Road_DrawbridgeEW_TopRight : Return My.Resources.snes_Road_DrawbridgeEW_TopRight
            ' BottomRight closes the four east-west drawbridge pieces.
            Case TileType.Road_DrawbridgeEW_BottomRight : Return My.Resources.snes_Road_DrawbridgeEW_BottomRight

            ' The north-south drawbridge has the same four corner pieces. They are listed bottom
            ' row first, which makes no difference to the lookup.
            Case TileType.Road_DrawbridgeNS_BottomLeft : Return My.Resources.snes_Road_DrawbridgeNS_BottomLeft
            ' The north-south drawbridge pieces map by name, with the position suffix passing
            ' through unchanged.
            Case TileType.Road_DrawbridgeNS_BottomRight : Return My.Resources.snes_Road_DrawbridgeNS_BottomRight
            Case TileType.Road_DrawbridgeNS_TopLeft : Return My.Resources.snes_Road_DrawbridgeNS_TopLeft
            Case TileType.Road_DrawbridgeNS_TopRight : Return My.Resources.snes_Road_DrawbridgeNS_TopRight

            ' Fallout and flooded land are single tiles with no variants or positions.
            Case TileType.Fallout : Return My.Resources.snes_Fallout
            ' Flooded land maps by name to snes_FloodedLand.
            Case TileType.FloodedLand : Return My.Resources.snes_FloodedLand

            ' The domed stadium has its own sixteen images and shares none with the open stadium
            ' above, though the position names are the same.
            Case TileType.StadiumDomed_TopLeft : Return My.Resources.snes_StadiumDomed_TopLeft
            ' The domed stadium uses the L and R suffixes of the open stadium, so
            ' StadiumDomed_TopCenterL is row one, column two.
            Case TileType.StadiumDomed_TopCenterL : Return My.Resources.snes_StadiumDomed_TopCenterL
            Case TileType.StadiumDomed_TopCenterR : Return My.Resources.snes_StadiumDomed_TopCenterR
            Case TileType.StadiumDomed_TopRight : Return My.Resources.snes_StadiumDomed_TopRight
            Case TileType.StadiumDomed_UpperLeft : Return My.Resources.snes_StadiumDomed_UpperLeft
            Case TileType.StadiumDomed_UpperCenterL : Return My.Resources.snes_StadiumDomed_UpperCenterL
            Case TileType.StadiumDomed_UpperCenterR : Return My.Resources.snes_StadiumDomed_UpperCenterR
            Case TileType.StadiumDomed_UpperRight : Return My.Resources.snes_StadiumDomed_UpperRight
            Case TileType.StadiumDomed_LowerLeft : Return My.Resources.snes_StadiumDomed_LowerLeft
            Case TileType.StadiumDomed_LowerCenterL : Return My.Resources.snes_StadiumDomed_LowerCenterL
            Case TileType.StadiumDomed_LowerCenterR : Return My.Resources.snes_StadiumDomed_LowerCenterR
            Case TileType.StadiumDomed_LowerRight : Return My.Resources.snes_StadiumDomed_LowerRight
            Case TileType.StadiumDomed_BottomLeft : Return My.Resources.snes_StadiumDomed_BottomLeft
            Case TileType.StadiumDomed_BottomCenterL : Return My.Resources.snes_StadiumDomed_BottomCenterL
            Case TileType.StadiumDomed_BottomCenterR : Return My.Resources.snes_StadiumDomed_BottomCenterR
            ' BottomRight closes the sixteen domed stadium pieces.
            Case TileType.StadiumDomed_BottomRight : Return My.Resources.snes_StadiumDomed_BottomRight

            ' These resources use the short prefix snes_R_ rather than snes_Residential_, so they
            ' sort apart from the other residential images in the resource list.
            Case TileType.Residential_TopEW_WestHalf_TopLeft : Return My.Resources.snes_R_TopEW_WestHalf_TopLeft
            ' Only the prefix changes; everything after Residential_ passes through.
            ' Residential_TopEW_WestHalf_TopCenter therefore gives
            ' snes_R_TopEW_WestHalf_TopCenter, and a search for snes_Residential_TopEW finds
            ' nothing.
            Case TileType.Residential_TopEW_WestHalf_TopCenter : Return My.Resources.snes_R_TopEW_WestHalf_TopCenter
            Case TileType.Residential_TopEW_WestHalf_TopRight : Return My.Resources.snes_R_TopEW_WestHalf_TopRight
            Case TileType.Residential_TopEW_WestHalf_CenterLeft : Return My.Resources.snes_R_TopEW_WestHalf_CenterLeft
            Case TileType.Residential_TopEW_WestHalf_Center : Return My.Resources.snes_R_TopEW_WestHalf_Center
            Case TileType.Residential_TopEW_WestHalf_CenterRight : Return My.Resources.snes_R_TopEW_WestHalf_CenterRight
            Case TileType.Residential_TopEW_WestHalf_BottomLeft : Return My.Resources.snes_R_TopEW_WestHalf_BottomLeft
            Case TileType.Residential_TopEW_WestHalf_BottomCenter : Return My.Resources.snes_R_TopEW_WestHalf_BottomCenter
            Case TileType.Residential_TopEW_WestHalf_BottomRight : Return My.Resources.snes_R_TopEW_WestHalf_BottomRight
            ' The nine EastHalf pieces follow the nine WestHalf pieces, in the same position
            ' order.
            Case TileType.Residential_TopEW_EastHalf_TopLeft : Return My.Resources.snes_R_TopEW_EastHalf_TopLeft
            Case TileType.Residential_TopEW_EastHalf_TopCenter : Return My.Resources.snes_R_TopEW_EastHalf_TopCenter
            Case TileType.Residential_TopEW_EastHalf_TopRight : Return My.Resources.snes_R_TopEW_EastHalf_TopRight
            Case TileType.Residential_TopEW_EastHalf_CenterLeft : Return My.Resources.snes_R_TopEW_EastHalf_CenterLeft
            Case TileType.Residential_TopEW_EastHalf_Center : Return My.Resources.snes_R_TopEW_EastHalf_Center
            Case TileType.Residential_TopEW_EastHalf_CenterRight : Return My.Resources.snes_R_TopEW_EastHalf_CenterRight
            Case TileType.Residential_TopEW_EastHalf_BottomLeft : Return My.Resources.snes_R_TopEW_EastHalf_BottomLeft
            Case TileType.Residential_TopEW_EastHalf_BottomCenter : Return My.Resources.snes_R_TopEW_EastHalf_BottomCenter
            Case TileType.Residential_TopEW_EastHalf_BottomRight : Return My.Resources.snes_R_TopEW_EastHalf_BottomRight
            ' The TopNS entries pair NorthHalf with SouthHalf, just as TopEW pairs WestHalf with
            ' EastHalf.
            Case TileType.Residential_TopNS_NorthHalf_TopLeft : Return My.Resources.snes_R_TopNS_NorthHalf_TopLeft
            Case TileType.Residential_TopNS_NorthHalf_TopCenter : Return My.Resources.snes_R_TopNS_NorthHalf_TopCenter
            Case TileType.Residential_TopNS_NorthHalf_TopRight : Return My.Resources.snes_R_TopNS_NorthHalf_TopRight
            Case TileType.Residential_TopNS_NorthHalf_CenterLeft : Return My.Resources.snes_R_TopNS_NorthHalf_CenterLeft
            Case TileType.Residential_TopNS_NorthHalf_Center : Return My.Resources.snes_R_TopNS_NorthHalf_Center
            Case TileType.Residential_TopNS_NorthHalf_CenterRight : Return My.Resources.snes_R_TopNS_NorthHalf_CenterRight
            Case TileType.Residential_TopNS_NorthHalf_BottomLeft : Return My.Resources.snes_R_TopNS_NorthHalf_BottomLeft
            Case TileType.Residential_TopNS_NorthHalf_BottomCenter : Return My.Resources.snes_R_TopNS_NorthHalf_BottomCenter
            Case TileType.Residential_TopNS_NorthHalf_BottomRight : Return My.Resources.snes_R_TopNS_NorthHalf_BottomRight
            ' The nine SouthHalf pieces follow the NorthHalf ones, in the same position order.
            Case TileType.Residential_TopNS_SouthHalf_TopLeft : Return My.Resources.snes_R_TopNS_SouthHalf_TopLeft
            Case TileType.Residential_TopNS_SouthHalf_TopCenter : Return My.Resources.snes_R_TopNS_SouthHalf_TopCenter
            Case TileType.Residential_TopNS_SouthHalf_TopRight : Return My.Resources.snes_R_TopNS_SouthHalf_TopRight
            Case TileType.Residential_TopNS_SouthHalf_CenterLeft : Return My.Resources.snes_R_TopNS_SouthHalf_CenterLeft
            Case TileType.Residential_TopNS_SouthHalf_Center : Return My.Resources.snes_R_TopNS_SouthHalf_Center
            Case TileType.Residential_TopNS_SouthHalf_CenterRight : Return My.Resources.snes_R_TopNS_SouthHalf_CenterRight
            Case TileType.Residential_TopNS_SouthHalf_BottomLeft : Return My.Resources.snes_R_TopNS_SouthHalf_BottomLeft
            Case TileType.Residential_TopNS_SouthHalf_BottomCenter : Return My.Resources.snes_R_TopNS_SouthHalf_BottomCenter
            ' This closes the R_ block at thirty-six Cases: four halves of nine positions each.
            Case TileType.Residential_TopNS_SouthHalf_BottomRight : Return My.Resources.snes_R_TopNS_SouthHalf_BottomRight

            ' These resources use the short prefix snes_C_ rather than snes_Commercial_. Otherwise
            ' this block repeats the nine-position, four-half layout of the residential block
            ' above.
            Case TileType.Commercial_TopEW_WestHalf_TopLeft : Return My.Resources.snes_C_TopEW_WestHalf_TopLeft
            ' As in the residential block, everything after Commercial_ passes through to the
            ' resource name. Commercial_TopEW_WestHalf_TopCenter therefore gives
            ' snes_C_TopEW_WestHalf_TopCenter.
            Case TileType.Commercial_TopEW_WestHalf_TopCenter : Return My.Resources.snes_C_TopEW_WestHalf_TopCenter
            Case TileType.Commercial_TopEW_WestHalf_TopRight : Return My.Resources.snes_C_TopEW_WestHalf_TopRight
            Case TileType.Commercial_TopEW_WestHalf_CenterLeft : Return My.Resources.snes_C_TopEW_WestHalf_CenterLeft
            Case TileType.Commercial_TopEW_WestHalf_Center : Return My.Resources.snes_C_TopEW_WestHalf_Center
            Case TileType.Commercial_TopEW_WestHalf_CenterRight : Return My.Resources.snes_C_TopEW_WestHalf_CenterRight
            Case TileType.Commercial_TopEW_WestHalf_BottomLeft : Return My.Resources.snes_C_TopEW_WestHalf_BottomLeft
            Case TileType.Commercial_TopEW_WestHalf_BottomCenter : Return My.Resources.snes_C_TopEW_WestHalf_BottomCenter
            Case TileType.Commercial_TopEW_WestHalf_BottomRight : Return My.Resources.snes_C_TopEW_WestHalf_BottomRight
            ' The commercial EastHalf pieces follow WestHalf, in the same position order.
            Case TileType.Commercial_TopEW_EastHalf_TopLeft : Return My.Resources.snes_C_TopEW_EastHalf_TopLeft
            Case TileType.Commercial_TopEW_EastHalf_TopCenter : Return My.Resources.snes_C_TopEW_EastHalf_TopCenter
            Case TileType.Commercial_TopEW_EastHalf_TopRight : Return My.Resources.snes_C_TopEW_EastHalf_TopRight
            Case TileType.Commercial_TopEW_EastHalf_CenterLeft : Return My.Resources.snes_C_TopEW_EastHalf_CenterLeft
            Case TileType.Commercial_TopEW_EastHalf_Center : Return My.Resources.snes_C_TopEW_EastHalf_Center
            Case TileType.Commercial_TopEW_EastHalf_CenterRight : Return My.Resources.snes_C_TopEW_EastHalf_CenterRight
            Case TileType.Commercial_TopEW_EastHalf_BottomLeft : Return My.Resources.snes_C_TopEW_EastHalf_BottomLeft
            Case TileType.Commercial_TopEW_EastHalf_BottomCenter : Return My.Resources.snes_C_TopEW_EastHalf_BottomCenter
            Case TileType.Commercial_TopEW_EastHalf_BottomRight : Return My.Resources.snes_C_TopEW_EastHalf_BottomRight
            ' The commercial NorthHalf pieces start the TopNS pair.
            Case TileType.Commercial_TopNS_NorthHalf_TopLeft : Return My.Resources.snes_C_TopNS_NorthHalf_TopLeft
            Case TileType.Commercial_TopNS_NorthHalf_TopCenter : Return My.Resources.snes_C_TopNS_NorthHalf_TopCenter
            Case TileType.Commercial_TopNS_NorthHalf_TopRight : Return My.Resources.snes_C_TopNS_NorthHalf_TopRight
            Case TileType.Commercial_TopNS_NorthHalf_CenterLeft : Return My.Resources.snes_C_TopNS_NorthHalf_CenterLeft
            Case TileType.Commercial_TopNS_NorthHalf_Center : Return My.Resources.snes_C_TopNS_NorthHalf_Center
            Case TileType.Commercial_TopNS_NorthHalf_CenterRight : Return My.Resources.snes_C_TopNS_NorthHalf_CenterRight
            Case TileType.Commercial_TopNS_NorthHalf_BottomLeft : Return My.Resources.snes_C_TopNS_NorthHalf_BottomLeft
            Case TileType.Commercial_TopNS_NorthHalf_BottomCenter : Return My.Resources.snes_C_TopNS_NorthHalf_BottomCenter
            Case TileType.Commercial_TopNS_NorthHalf_BottomRight : Return My.Resources.snes_C_TopNS_NorthHalf_BottomRight
            ' The commercial SouthHalf pieces close the TopNS pair.
            Case TileType.Commercial_TopNS_SouthHalf_TopLeft : Return My.Resources.snes_C_TopNS_SouthHalf_TopLeft
            Case TileType.Commercial_TopNS_SouthHalf_TopCenter : Return My.Resources.snes_C_TopNS_SouthHalf_TopCenter
            Case TileType.Commercial_TopNS_SouthHalf_TopRight : Return My.Resources.snes_C_TopNS_SouthHalf_TopRight
            Case TileType.Commercial_TopNS_SouthHalf_CenterLeft : Return My.Resources.snes_C_TopNS_SouthHalf_CenterLeft
            Case TileType.Commercial_TopNS_SouthHalf_Center : Return My.Resources.snes_C_TopNS_SouthHalf_Center
            Case TileType.Commercial_TopNS_SouthHalf_CenterRight : Return My.Resources.snes_C_TopNS_SouthHalf_CenterRight
            Case TileType.Commercial_TopNS_SouthHalf_BottomLeft : Return My.Resources.snes_C_TopNS_SouthHalf_BottomLeft
            Case TileType.Commercial_TopNS_SouthHalf_BottomCenter : Return My.Resources.snes_C_TopNS_SouthHalf_BottomCenter
            ' This is the last named Case; any other value goes on to Case Else. Every Case above
            ' and Case Else below returns, so no path reaches End Function, where a VB function
            ' with no Return would otherwise hand back Nothing.
            Case TileType.Commercial_TopNS_SouthHalf_BottomRight : Return My.Resources.snes_C_TopNS_SouthHalf_BottomRight

            ' This is the fallback for tile types with no picture in this set. A new Bitmap is
            ' built on every call, so each unknown tile drawn allocates another one, and the
            ' caller owns it. Its size is fixed here and does not follow the size of the resource
            ' images, so a change to the tile size of the set has to be made here as well.
            Case Else : Return New Bitmap(16, 16)
        End Select
    End Function
#End Region

End Class
