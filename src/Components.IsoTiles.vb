Imports System.Math
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Public Class Components

#Region "Isometric Image Retrieval"
    ''' <summary>
    ''' Returns the isometric sprite for one tile type. VB tests the Cases from top to bottom and
    ''' takes the first match. If two TileType members ever share the same numeric value, the
    ''' earlier Case wins for both and the later one can never be reached. Most branches return the
    ''' resource named iso_ followed by the member name. Where several members share one sprite, the
    ''' comments below say so. An unrecognised value does not raise an error; it gets the blank
    ''' sprite from Case Else.
    ''' </summary>
    Friend Shared Function GetIsoTileImage(ByVal typ As TileType) As System.Drawing.Bitmap
        ' Select Case compares the enum value of typ with each Case constant in turn, and every
        ' branch returns at once, so exactly one branch runs per call and nothing after End Select
        ' runs. The method reads no fields and changes nothing, so the result depends only on typ,
        ' and calls may come in any order or number. Being Shared, it is called on the class
        ' itself and needs no Components instance. Each resource name is a property of
        ' My.Resources, so a Case that names a missing resource fails to compile rather than
        ' failing at run time.
        Select Case typ
            ' EmptyLand is the first value tested, and it returns its own iso_EmptyLand sprite.
            ' That sprite is a different image from the transparent bitmap built in Case Else. A
            ' caller that wants bare ground must pass EmptyLand; an unmatched value draws as empty
            ' space, not as ground.
            Case TileType.EmptyLand : Return My.Resources.iso_EmptyLand
            ' Open water and coast pieces each come in an A set and a B set. The coast members are
            ' named by compass side or corner in the order NW, N, NE, W, E, SW, S, SE. There is no
            ' centre member among them.
            Case TileType.Water_NoCoast_A : Return My.Resources.iso_Water_NoCoast_A
            ' Water_NoCoast_B returns a sprite of its own, so open water has at least two
            ' different looks, A and B, that a map can mix.
            Case TileType.Water_NoCoast_B : Return My.Resources.iso_Water_NoCoast_B
            ' Water_NoCoast_C has no resource of its own in this method and returns
            ' iso_Water_NoCoast_A, so a C tile and an A tile draw the same. Giving C its own look
            ' needs a new resource and a change to just this Case. The A Case above stays as it
            ' is.
            Case TileType.Water_NoCoast_C : Return My.Resources.iso_Water_NoCoast_A
            ' Each coast member returns the resource whose name ends with the same suffix as the
            ' member, for example Water_CoastNW_A gives iso_Water_CoastNW_A. Renaming a member or
            ' a resource means changing both sides of the line, or the build breaks.
            Case TileType.Water_CoastNW_A : Return My.Resources.iso_Water_CoastNW_A
            Case TileType.Water_CoastN_A : Return My.Resources.iso_Water_CoastN_A
            ' NE is the third of the eight coast members. NW, N and NE are the three northern
            ' names, and each returns its own resource, so the three sides of a northern shore are
            ' drawn from three different images.
            Case TileType.Water_CoastNE_A : Return My.Resources.iso_Water_CoastNE_A
            Case TileType.Water_CoastW_A : Return My.Resources.iso_Water_CoastW_A
            Case TileType.Water_CoastE_A : Return My.Resources.iso_Water_CoastE_A
            ' SW begins the three southern names, SW, S and SE, which close the A set at eight
            ' members. W and E sit between the northern three and the southern three in the listed
            ' order.
            Case TileType.Water_CoastSW_A : Return My.Resources.iso_Water_CoastSW_A
            Case TileType.Water_CoastS_A : Return My.Resources.iso_Water_CoastS_A
            Case TileType.Water_CoastSE_A : Return My.Resources.iso_Water_CoastSE_A
            ' The B coast set lists the eight directions in the same order as the A set, each with
            ' its own B sprite.
            Case TileType.Water_CoastNW_B : Return My.Resources.iso_Water_CoastNW_B
            ' The B set is tested only after all eight A members. Every Case names a different
            ' member, so this order does not change which sprite is returned.
            Case TileType.Water_CoastN_B : Return My.Resources.iso_Water_CoastN_B
            Case TileType.Water_CoastNE_B : Return My.Resources.iso_Water_CoastNE_B
            Case TileType.Water_CoastW_B : Return My.Resources.iso_Water_CoastW_B
            Case TileType.Water_CoastE_B : Return My.Resources.iso_Water_CoastE_B
            Case TileType.Water_CoastSW_B : Return My.Resources.iso_Water_CoastSW_B
            Case TileType.Water_CoastS_B : Return My.Resources.iso_Water_CoastS_B
            ' Coast SE B ends the water group. Counting the three open-water Cases and the sixteen
            ' coast Cases gives 19 water members, of which 18 return distinct resources, because
            ' the C member shares the A sprite.
            Case TileType.Water_CoastSE_B : Return My.Resources.iso_Water_CoastSE_B
            ' Forest members are listed in three-by-three reading order: NW, N, NE, W, NoEdge, E,
            ' SW, S, SE, with NoEdge in the middle. The A set is followed by a B set in the same
            ' order.
            Case TileType.Forest_EdgeNW_A : Return My.Resources.iso_Forest_EdgeNW_A
            Case TileType.Forest_EdgeN_A : Return My.Resources.iso_Forest_EdgeN_A
            Case TileType.Forest_EdgeNE_A : Return My.Resources.iso_Forest_EdgeNE_A
            Case TileType.Forest_EdgeW_A : Return My.Resources.iso_Forest_EdgeW_A
            ' NoEdge_A is the only A forest member without a compass edge in its name. NoEdge_A
            ' and NoEdge_B return separate sprites, so the forest interior has two looks, as open
            ' water does.
            Case TileType.Forest_NoEdge_A : Return My.Resources.iso_Forest_NoEdge_A
            Case TileType.Forest_EdgeE_A : Return My.Resources.iso_Forest_EdgeE_A
            Case TileType.Forest_EdgeSW_A : Return My.Resources.iso_Forest_EdgeSW_A
            Case TileType.Forest_EdgeS_A : Return My.Resources.iso_Forest_EdgeS_A
            Case TileType.Forest_EdgeSE_A : Return My.Resources.iso_Forest_EdgeSE_A
            ' The B forest set starts here with EdgeNW_B, right after EdgeSE_A. The forest group
            ' has 18 Cases in all, two sets of nine, and each maps to a different resource.
            Case TileType.Forest_EdgeNW_B : Return My.Resources.iso_Forest_EdgeNW_B
            Case TileType.Forest_EdgeN_B : Return My.Resources.iso_Forest_EdgeN_B
            Case TileType.Forest_EdgeNE_B : Return My.Resources.iso_Forest_EdgeNE_B
            Case TileType.Forest_EdgeW_B : Return My.Resources.iso_Forest_EdgeW_B
            Case TileType.Forest_NoEdge_B : Return My.Resources.iso_Forest_NoEdge_B
            Case TileType.Forest_EdgeE_B : Return My.Resources.iso_Forest_EdgeE_B
            Case TileType.Forest_EdgeSW_B : Return My.Resources.iso_Forest_EdgeSW_B
            Case TileType.Forest_EdgeS_B : Return My.Resources.iso_Forest_EdgeS_B
            ' EdgeSE_B closes the forest group. Unlike the rubble below, no two forest members
            ' share a sprite, so editing one forest resource changes exactly one member.
            Case TileType.Forest_EdgeSE_B : Return My.Resources.iso_Forest_EdgeSE_B
            ' The two small-park members are single tiles: one with a tree and one without.
            Case TileType.SmallPark_NoTree : Return My.Resources.iso_SmallPark_NoTree
            Case TileType.SmallPark_Tree : Return My.Resources.iso_SmallPark_Tree
            ' All eight rubble members, A through H, return the one iso_Rubble sprite, so the
            ' letter makes no visible difference here. Replacing iso_Rubble changes every rubble
            ' tile at once. Giving one letter its own look needs its own resource and a change to
            ' just that Case.
            Case TileType.Rubble_A : Return My.Resources.iso_Rubble
            Case TileType.Rubble_B : Return My.Resources.iso_Rubble
            Case TileType.Rubble_C : Return My.Resources.iso_Rubble
            Case TileType.Rubble_D : Return My.Resources.iso_Rubble
            Case TileType.Rubble_E : Return My.Resources.iso_Rubble
            Case TileType.Rubble_F : Return My.Resources.iso_Rubble
            Case TileType.Rubble_G : Return My.Resources.iso_Rubble
            Case TileType.Rubble_H : Return My.Resources.iso_Rubble
            ' Road pieces come in 15 shapes: two straights over water, two plain straights, four
            ' corners, four tees, one four-way crossing and two straights carrying a power line.
            ' The same 15 shapes repeat below for LowTraffic and again for HighTraffic, giving 45
            ' road Cases in all.
            Case TileType.Road_LineEW_Water : Return My.Resources.iso_Road_LineEW_Water
            Case TileType.Road_LineNS_Water : Return My.Resources.iso_Road_LineNS_Water
            Case TileType.Road_LineEW : Return My.Resources.iso_Road_LineEW
            Case TileType.Road_LineNS : Return My.Resources.iso_Road_LineNS
            ' Corners are listed SW, NW, NE, SE. With north at the top, that walks clockwise from
            ' the lower left: SW to NW is up the west side, NW to NE is across the top, and NE to
            ' SE is down the east side.
            Case TileType.Road_CornerSW : Return My.Resources.iso_Road_CornerSW
            Case TileType.Road_CornerNW : Return My.Resources.iso_Road_CornerNW
            Case TileType.Road_CornerNE : Return My.Resources.iso_Road_CornerNE
            Case TileType.Road_CornerSE : Return My.Resources.iso_Road_CornerSE
            ' Tees are listed S, W, N, E, the same clockwise walk as the corners, starting from
            ' the south. The four corners and four tees give eight distinct resources, and all
            ' three traffic levels reuse them.
            Case TileType.Road_TeeS : Return My.Resources.iso_Road_TeeS
            Case TileType.Road_TeeW : Return My.Resources.iso_Road_TeeW
            Case TileType.Road_TeeN : Return My.Resources.iso_Road_TeeN
            Case TileType.Road_TeeE : Return My.Resources.iso_Road_TeeE
            ' The crossing is the thirteenth of the 15 plain road shapes, and only the two
            ' power-line straights follow it in this block. Its resource is shared with the
            ' LowTraffic and HighTraffic crossings below.
            Case TileType.Road_4WayCross : Return My.Resources.iso_Road_4WayCross
            ' The power-line straights are the 14th and 15th plain road shapes. The plain block
            ' therefore runs from the EW water straight at its top to the NS power-line straight
            ' on the next line.
            Case TileType.Road_LineEW_PowerLine : Return My.Resources.iso_Road_LineEW_PowerLine
            Case TileType.Road_LineNS_PowerLine : Return My.Resources.iso_Road_LineNS_PowerLine
            ' From here to the end of the HighTraffic block, each traffic variant returns exactly
            ' the sprite of the matching plain road, including the water and power-line pieces.
            ' Traffic level is therefore not visible in this view. For example, Road_CornerSW,
            ' Road_CornerSW_LowTraffic and Road_CornerSW_HighTraffic all return iso_Road_CornerSW.
            Case TileType.Road_LineEW_Water_LowTraffic : Return My.Resources.iso_Road_LineEW_Water
            Case TileType.Road_LineNS_Water_LowTraffic : Return My.Resources.iso_Road_LineNS_Water
            Case TileType.Road_LineEW_LowTraffic : Return My.Resources.iso_Road_LineEW
            Case TileType.Road_LineNS_LowTraffic : Return My.Resources.iso_Road_LineNS
            ' The LowTraffic block lists its shapes in the same order as the plain block, so the
            ' n-th LowTraffic Case returns the n-th plain resource. For example, CornerSW is fifth
            ' in both lists and returns iso_Road_CornerSW, after the two water straights and the
            ' two land straights.
            Case TileType.Road_CornerSW_LowTraffic : Return My.Resources.iso_Road_CornerSW
            Case TileType.Road_CornerNW_LowTraffic : Return My.Resources.iso_Road_CornerNW
            Case TileType.Road_CornerNE_LowTraffic : Return My.Resources.iso_Road_CornerNE
            Case TileType.Road_CornerSE_LowTraffic : Return My.Resources.iso_Road_CornerSE
            Case TileType.Road_TeeS_LowTraffic : Return My.Resources.iso_Road_TeeS
            Case TileType.Road_TeeW_LowTraffic : Return My.Resources.iso_Road_TeeW
            Case TileType.Road_TeeN_LowTraffic : Return My.Resources.iso_Road_TeeN
            Case TileType.Road_TeeE_LowTraffic : Return My.Resources.iso_Road_TeeE
            ' The crossing is thirteenth in the LowTraffic list, as it is in the plain list, and
            ' it returns the same iso_Road_4WayCross resource.
            Case TileType.Road_4WayCross_LowTraffic : Return My.Resources.iso_Road_4WayCross
            ' The power-line road straights keep the power-line sprite at each traffic level, so a
            ' LowTraffic EW road with a power line draws exactly like the plain one.
            Case TileType.Road_LineEW_PowerLine_LowTraffic : Return My.Resources.iso_Road_LineEW_PowerLine
            Case TileType.Road_LineNS_PowerLine_LowTraffic : Return My.Resources.iso_Road_LineNS_PowerLine
            ' The HighTraffic block mirrors the LowTraffic block: 15 members, each mapped back to
            ' its plain-road sprite. The three road blocks must stay in step. A shape added only
            ' to the plain block would leave its traffic variants falling through to the blank
            ' sprite.
            Case TileType.Road_LineEW_Water_HighTraffic : Return My.Resources.iso_Road_LineEW_Water
            Case TileType.Road_LineNS_Water_HighTraffic : Return My.Resources.iso_Road_LineNS_Water
            Case TileType.Road_LineEW_HighTraffic : Return My.Resources.iso_Road_LineEW
            Case TileType.Road_LineNS_HighTraffic : Return My.Resources.iso_Road_LineNS
            Case TileType.Road_CornerSW_HighTraffic : Return My.Resources.iso_Road_CornerSW
            Case TileType.Road_CornerNW_HighTraffic : Return My.Resources.iso_Road_CornerNW
            Case TileType.Road_CornerNE_HighTraffic : Return My.Resources.iso_Road_CornerNE
            Case TileType.Road_CornerSE_HighTraffic : Return My.Resources.iso_Road_CornerSE
            Case TileType.Road_TeeS_HighTraffic : Return My.Resources.iso_Road_TeeS
            Case TileType.Road_TeeW_HighTraffic : Return My.Resources.iso_Road_TeeW
            ' Worked case: TeeN is eleventh in this block. The order runs two water straights, two
            ' land straights, four corners and then TeeS, TeeW, TeeN, so TeeN_HighTraffic returns
            ' iso_Road_TeeN, as the plain and LowTraffic TeeN do.
            Case TileType.Road_TeeN_HighTraffic : Return My.Resources.iso_Road_TeeN
            Case TileType.Road_TeeE_HighTraffic : Return My.Resources.iso_Road_TeeE
            Case TileType.Road_4WayCross_HighTraffic : Return My.Resources.iso_Road_4WayCross
            Case TileType.Road_LineEW_PowerLine_HighTraffic : Return My.Resources.iso_Road_LineEW_PowerLine
            ' This is the last of the 45 traffic-level road Cases. The Road_Drawbridge members are
            ' not in these three blocks; they are matched much further down, after the landmarks,
            ' and have no traffic variants.
            Case TileType.Road_LineNS_PowerLine_HighTraffic : Return My.Resources.iso_Road_LineNS_PowerLine
            ' Power lines have 13 pieces: two straights over water, two plain straights, four
            ' corners, four tees and the crossing. Road-with-power-line straights sit in the Road
            ' blocks above, and rail-with-power-line straights in the Rail block below. A combined
            ' tile is therefore found under whichever network comes first in its member name.
            Case TileType.PowerLine_LineEW_Water : Return My.Resources.iso_PowerLine_LineEW_Water
            Case TileType.PowerLine_LineNS_Water : Return My.Resources.iso_PowerLine_LineNS_Water
            Case TileType.PowerLine_LineEW : Return My.Resources.iso_PowerLine_LineEW
            Case TileType.PowerLine_LineNS : Return My.Resources.iso_PowerLine_LineNS
            Case TileType.PowerLine_CornerSW : Return My.Resources.iso_PowerLine_CornerSW
            Case TileType.PowerLine_CornerNW : Return My.Resources.iso_PowerLine_CornerNW
            Case TileType.PowerLine_CornerNE : Return My.Resources.iso_PowerLine_CornerNE
            Case TileType.PowerLine_CornerSE : Return My.Resources.iso_PowerLine_CornerSE
            ' Each of the 13 power-line members returns a resource of its own. Nothing in this
            ' block is shared and there are no traffic variants, so editing one power-line image
            ' changes only one member.
            Case TileType.PowerLine_TeeS : Return My.Resources.iso_PowerLine_TeeS
            Case TileType.PowerLine_TeeW : Return My.Resources.iso_PowerLine_TeeW
            Case TileType.PowerLine_TeeN : Return My.Resources.iso_PowerLine_TeeN
            Case TileType.PowerLine_TeeE : Return My.Resources.iso_PowerLine_TeeE
            Case TileType.PowerLine_4WayCross : Return My.Resources.iso_PowerLine_4WayCross
            ' Rail has 17 pieces. It has the same 13 shapes as the power-line set, plus the two
            ' power-line straights listed first and the two road straights listed last.
            Case TileType.Rail_LineEW_PowerLine : Return My.Resources.iso_Rail_LineEW_PowerLine
            Case TileType.Rail_LineNS_PowerLine : Return My.Resources.iso_Rail_LineNS_PowerLine
            ' From the EW water straight to the crossing, rail follows the 13 power-line Cases one
            ' for one. For example, Rail_TeeW is tenth in that run, as PowerLine_TeeW is tenth in
            ' its block.
            Case TileType.Rail_LineEW_Water : Return My.Resources.iso_Rail_LineEW_Water
            Case TileType.Rail_LineNS_Water : Return My.Resources.iso_Rail_LineNS_Water
            Case TileType.Rail_LineEW : Return My.Resources.iso_Rail_LineEW
            Case TileType.Rail_LineNS : Return My.Resources.iso_Rail_LineNS
            Case TileType.Rail_CornerSW : Return My.Resources.iso_Rail_CornerSW
            Case TileType.Rail_CornerNW : Return My.Resources.iso_Rail_CornerNW
            Case TileType.Rail_CornerNE : Return My.Resources.iso_Rail_CornerNE
            Case TileType.Rail_CornerSE : Return My.Resources.iso_Rail_CornerSE
            Case TileType.Rail_TeeS : Return My.Resources.iso_Rail_TeeS
            Case TileType.Rail_TeeW : Return My.Resources.iso_Rail_TeeW
            Case TileType.Rail_TeeN : Return My.Resources.iso_Rail_TeeN
            Case TileType.Rail_TeeE : Return My.Resources.iso_Rail_TeeE
            Case TileType.Rail_4WayCross : Return My.Resources.iso_Rail_4WayCross
            ' The two Road-suffixed rail straights are the only rail-and-road pieces in this
            ' method, because no Road_ member carries rail. Each of the 17 rail members returns a
            ' distinct resource, and rail has no traffic variants.
            Case TileType.Rail_LineEW_Road : Return My.Resources.iso_Rail_LineEW_Road
            Case TileType.Rail_LineNS_Road : Return My.Resources.iso_Rail_LineNS_Road
            ' Fire is a single tile with one sprite. Fallout and FloodedLand, further down, are
            ' also single tiles.
            Case TileType.Fire : Return My.Resources.iso_Fire
            ' Three-by-three structures use nine members: TopLeft, TopCenter, TopRight,
            ' CenterLeft, Center, CenterRight, BottomLeft, BottomCenter and BottomRight. Each
            ' position returns its own sprite. The undeveloped residential lot comes first, then
            ' the Stage0 houses, then the developed stages.
            Case TileType.Residential_Undeveloped_TopLeft : Return My.Resources.iso_Residential_Undeveloped_TopLeft
            Case TileType.Residential_Undeveloped_TopCenter : Return My.Resources.iso_Residential_Undeveloped_TopCenter
            Case TileType.Residential_Undeveloped_TopRight : Return My.Resources.iso_Residential_Undeveloped_TopRight
            Case TileType.Residential_Undeveloped_CenterLeft : Return My.Resources.iso_Residential_Undeveloped_CenterLeft
            ' Center is position 5, the only one of the nine whose eight neighbouring cells all
            ' lie inside the same three-by-three block.
            Case TileType.Residential_Undeveloped_Center : Return My.Resources.iso_Residential_Undeveloped_Center
            Case TileType.Residential_Undeveloped_CenterRight : Return My.Resources.iso_Residential_Undeveloped_CenterRight
            Case TileType.Residential_Undeveloped_BottomLeft : Return My.Resources.iso_Residential_Undeveloped_BottomLeft
            Case TileType.Residential_Undeveloped_BottomCenter : Return My.Resources.iso_Residential_Undeveloped_BottomCenter
            ' BottomRight closes the undeveloped residential lot. All nine positions return
            ' different resources, so the lot is drawn as nine separate images, not one image
            ' repeated nine times.
            Case TileType.Residential_Undeveloped_BottomRight : Return My.Resources.iso_Residential_Undeveloped_BottomRight
            ' Stage0 houses are single tiles, unlike every other residential entry. Four density
            ' names (Low, Mid, Upper, High) times three variants (A, B, C) gives 12 members, each
            ' with its own sprite.
            Case TileType.Residential_Stage0LowHouse_A : Return My.Resources.iso_Residential_Stage0LowHouse_A
            Case TileType.Residential_Stage0LowHouse_B : Return My.Resources.iso_Residential_Stage0LowHouse_B
            Case TileType.Residential_Stage0LowHouse_C : Return My.Resources.iso_Residential_Stage0LowHouse_C
            ' Within each density the letters run A, B, C. So a Stage0 member's place is 3 ×
            ' density + letter + 1, counting Low as 0 and A as 0. For Stage0MidHouse_C that gives
            ' 3 × 1 + 2 + 1 = 6.
            Case TileType.Residential_Stage0MidHouse_A : Return My.Resources.iso_Residential_Stage0MidHouse_A
            Case TileType.Residential_Stage0MidHouse_B : Return My.Resources.iso_Residential_Stage0MidHouse_B
            Case TileType.Residential_Stage0MidHouse_C : Return My.Resources.iso_Residential_Stage0MidHouse_C
            Case TileType.Residential_Stage0UpperHouse_A : Return My.Resources.iso_Residential_Stage0UpperHouse_A
            Case TileType.Residential_Stage0UpperHouse_B : Return My.Resources.iso_Residential_Stage0UpperHouse_B
            Case TileType.Residential_Stage0UpperHouse_C : Return My.Resources.iso_Residential_Stage0UpperHouse_C
            ' By the same count, Stage0HighHouse_A is 3 × 3 + 0 + 1 = 10, the tenth of the 12
            ' Stage0 members, and Stage0HighHouse_C is the twelfth.
            Case TileType.Residential_Stage0HighHouse_A : Return My.Resources.iso_Residential_Stage0HighHouse_A
            Case TileType.Residential_Stage0HighHouse_B : Return My.Resources.iso_Residential_Stage0HighHouse_B
            Case TileType.Residential_Stage0HighHouse_C : Return My.Resources.iso_Residential_Stage0HighHouse_C
            ' Developed residential runs Stage1 to Stage4 for each of Low, Mid, Upper and High,
            ' grouped by density first: all four Low stages, then Mid, then Upper, then High. That
            ' gives 4 × 4 × 9 = 144 Cases.
            Case TileType.Residential_Stage1Low_TopLeft : Return My.Resources.iso_Residential_Stage1Low_TopLeft
            Case TileType.Residential_Stage1Low_TopCenter : Return My.Resources.iso_Residential_Stage1Low_TopCenter
            Case TileType.Residential_Stage1Low_TopRight : Return My.Resources.iso_Residential_Stage1Low_TopRight
            Case TileType.Residential_Stage1Low_CenterLeft : Return My.Resources.iso_Residential_Stage1Low_CenterLeft
            Case TileType.Residential_Stage1Low_Center : Return My.Resources.iso_Residential_Stage1Low_Center
            Case TileType.Residential_Stage1Low_CenterRight : Return My.Resources.iso_Residential_Stage1Low_CenterRight
            Case TileType.Residential_Stage1Low_BottomLeft : Return My.Resources.iso_Residential_Stage1Low_BottomLeft
            Case TileType.Residential_Stage1Low_BottomCenter : Return My.Resources.iso_Residential_Stage1Low_BottomCenter
            Case TileType.Residential_Stage1Low_BottomRight : Return My.Resources.iso_Residential_Stage1Low_BottomRight
            ' Stage2Low_TopLeft is 0 + 9 × 1 + 1 = 10. Each stage has its own nine resources, so
            ' swapping a Stage1 name for the Stage2 name at the same position returns a different
            ' sprite at every one of the nine positions.
            Case TileType.Residential_Stage2Low_TopLeft : Return My.Resources.iso_Residential_Stage2Low_TopLeft
            Case TileType.Residential_Stage2Low_TopCenter : Return My.Resources.iso_Residential_Stage2Low_TopCenter
            Case TileType.Residential_Stage2Low_TopRight : Return My.Resources.iso_Residential_Stage2Low_TopRight
            Case TileType.Residential_Stage2Low_CenterLeft : Return My.Resources.iso_Residential_Stage2Low_CenterLeft
            Case TileType.Residential_Stage2Low_Center : Return My.Resources.iso_Residential_Stage2Low_Center
            Case TileType.Residential_Stage2Low_CenterRight : Return My.Resources.iso_Residential_Stage2Low_CenterRight
            Case TileType.Residential_Stage2Low_BottomLeft : Return My.Resources.iso_Residential_Stage2Low_BottomLeft
            Case TileType.Residential_Stage2Low_BottomCenter : Return My.Resources.iso_Residential_Stage2Low_BottomCenter
            Case TileType.Residential_Stage2Low_BottomRight : Return My.Resources.iso_Residential_Stage2Low_BottomRight
            ' Stage3Low_TopLeft is 0 + 9 × 2 + 1 = 19 in the developed residential run.
            Case TileType.Residential_Stage3Low_TopLeft : Return My.Resources.iso_Residential_Stage3Low_TopLeft
            Case TileType.Residential_Stage3Low_TopCenter : Return My.Resources.iso_Residential_Stage3Low_TopCenter
            Case TileType.Residential_Stage3Low_TopRight : Return My.Resources.iso_Residential_Stage3Low_TopRight
            Case TileType.Residential_Stage3Low_CenterLeft : Return My.Resources.iso_Residential_Stage3Low_CenterLeft
            Case TileType.Residential_Stage3Low_Center : Return My.Resources.iso_Residential_Stage3Low_Center
            Case TileType.Residential_Stage3Low_CenterRight : Return My.Resources.iso_Residential_Stage3Low_CenterRight
            Case TileType.Residential_Stage3Low_BottomLeft : Return My.Resources.iso_Residential_Stage3Low_BottomLeft
            Case TileType.Residential_Stage3Low_BottomCenter : Return My.Resources.iso_Residential_Stage3Low_BottomCenter
            Case TileType.Residential_Stage3Low_BottomRight : Return My.Resources.iso_Residential_Stage3Low_BottomRight
            ' Stage4Low_TopLeft is 0 + 27 + 1 = 28. Stage4 is the last residential stage in this
            ' method; only commercial, below, has a Stage5.
            Case TileType.Residential_Stage4Low_TopLeft : Return My.Resources.iso_Residential_Stage4Low_TopLeft
            Case TileType.Residential_Stage4Low_TopCenter : Return My.Resources.iso_Residential_Stage4Low_TopCenter
            Case TileType.Residential_Stage4Low_TopRight : Return My.Resources.iso_Residential_Stage4Low_TopRight
            Case TileType.Residential_Stage4Low_CenterLeft : Return My.Resources.iso_Residential_Stage4Low_CenterLeft
            Case TileType.Residential_Stage4Low_Center : Return My.Resources.iso_Residential_Stage4Low_Center
            Case TileType.Residential_Stage4Low_CenterRight : Return My.Resources.iso_Residential_Stage4Low_CenterRight
            Case TileType.Residential_Stage4Low_BottomLeft : Return My.Resources.iso_Residential_Stage4Low_BottomLeft
            Case TileType.Residential_Stage4Low_BottomCenter : Return My.Resources.iso_Residential_Stage4Low_BottomCenter
            ' Stage4Low_BottomRight is 27 + 9 = 36, which ends the Low density. The next Case
            ' starts Mid, one density step of 36 further on.
            Case TileType.Residential_Stage4Low_BottomRight : Return My.Resources.iso_Residential_Stage4Low_BottomRight
            ' Stage1Mid_TopLeft is 36 × 1 + 0 + 1 = 37, the first Mid member.
            Case TileType.Residential_Stage1Mid_TopLeft : Return My.Resources.iso_Residential_Stage1Mid_TopLeft
            Case TileType.Residential_Stage1Mid_TopCenter : Return My.Resources.iso_Residential_Stage1Mid_TopCenter
            Case TileType.Residential_Stage1Mid_TopRight : Return My.Resources.iso_Residential_Stage1Mid_TopRight
            Case TileType.Residential_Stage1Mid_CenterLeft : Return My.Resources.iso_Residential_Stage1Mid_CenterLeft
            Case TileType.Residential_Stage1Mid_Center : Return My.Resources.iso_Residential_Stage1Mid_Center
            Case TileType.Residential_Stage1Mid_CenterRight : Return My.Resources.iso_Residential_Stage1Mid_CenterRight
            Case TileType.Residential_Stage1Mid_BottomLeft : Return My.Resources.iso_Residential_Stage1Mid_BottomLeft
            Case TileType.Residential_Stage1Mid_BottomCenter : Return My.Resources.iso_Residential_Stage1Mid_BottomCenter
            Case TileType.Residential_Stage1Mid_BottomRight : Return My.Resources.iso_Residential_Stage1Mid_BottomRight
            Case TileType.Residential_Stage2Mid_TopLeft : Return My.Resources.iso_Residential_Stage2Mid_TopLeft
            Case TileType.Residential_Stage2Mid_TopCenter : Return My.Resources.iso_Residential_Stage2Mid_TopCenter
            Case TileType.Residential_Stage2Mid_TopRight : Return My.Resources.iso_Residential_Stage2Mid_TopRight
            Case TileType.Residential_Stage2Mid_CenterLeft : Return My.Resources.iso_Residential_Stage2Mid_CenterLeft
            ' Worked case: Stage2Mid_Center is 36 + 9 + 5 = 50 in the developed residential run.
            Case TileType.Residential_Stage2Mid_Center : Return My.Resources.iso_Residential_Stage2Mid_Center
            Case TileType.Residential_Stage2Mid_CenterRight : Return My.Resources.iso_Residential_Stage2Mid_CenterRight
            Case TileType.Residential_Stage2Mid_BottomLeft : Return My.Resources.iso_Residential_Stage2Mid_BottomLeft
            Case TileType.Residential_Stage2Mid_BottomCenter : Return My.Resources.iso_Residential_Stage2Mid_BottomCenter
            Case TileType.Residential_Stage2Mid_BottomRight : Return My.Resources.iso_Residential_Stage2Mid_BottomRight
            Case TileType.Residential_Stage3Mid_TopLeft : Return My.Resources.iso_Residential_Stage3Mid_TopLeft
            Case TileType.Residential_Stage3Mid_TopCenter : Return My.Resources.iso_Residential_Stage3Mid_TopCenter
            Case TileType.Residential_Stage3Mid_TopRight : Return My.Resources.iso_Residential_Stage3Mid_TopRight
            Case TileType.Residential_Stage3Mid_CenterLeft : Return My.Resources.iso_Residential_Stage3Mid_CenterLeft
            ' Stage3Mid_Center is 36 + 18 + 5 = 59.
            Case TileType.Residential_Stage3Mid_Center : Return My.Resources.iso_Residential_Stage3Mid_Center
            Case TileType.Residential_Stage3Mid_CenterRight : Return My.Resources.iso_Residential_Stage3Mid_CenterRight
            Case TileType.Residential_Stage3Mid_BottomLeft : Return My.Resources.iso_Residential_Stage3Mid_BottomLeft
            Case TileType.Residential_Stage3Mid_BottomCenter : Return My.Resources.iso_Residential_Stage3Mid_BottomCenter
            Case TileType.Residential_Stage3Mid_BottomRight : Return My.Resources.iso_Residential_Stage3Mid_BottomRight
            Case TileType.Residential_Stage4Mid_TopLeft : Return My.Resources.iso_Residential_Stage4Mid_TopLeft
            Case TileType.Residential_Stage4Mid_TopCenter : Return My.Resources.iso_Residential_Stage4Mid_TopCenter
            Case TileType.Residential_Stage4Mid_TopRight : Return My.Resources.iso_Residential_Stage4Mid_TopRight
            Case TileType.Residential_Stage4Mid_CenterLeft : Return My.Resources.iso_Residential_Stage4Mid_CenterLeft
            Case TileType.Residential_Stage4Mid_Center : Return My.Resources.iso_Residential_Stage4Mid_Center
            Case TileType.Residential_Stage4Mid_CenterRight : Return My.Resources.iso_Residential_Stage4Mid_CenterRight
            Case TileType.Residential_Stage4Mid_BottomLeft : Return My.Resources.iso_Residential_Stage4Mid_BottomLeft
            Case TileType.Residential_Stage4Mid_BottomCenter : Return My.Resources.iso_Residential_Stage4Mid_BottomCenter
            Case TileType.Residential_Stage4Mid_BottomRight : Return My.Resources.iso_Residential_Stage4Mid_BottomRight
            ' Stage1Upper_TopLeft is 36 × 2 + 1 = 73, the first Upper member.
            Case TileType.Residential_Stage1Upper_TopLeft : Return My.Resources.iso_Residential_Stage1Upper_TopLeft
            Case TileType.Residential_Stage1Upper_TopCenter : Return My.Resources.iso_Residential_Stage1Upper_TopCenter
            Case TileType.Residential_Stage1Upper_TopRight : Return My.Resources.iso_Residential_Stage1Upper_TopRight
            Case TileType.Residential_Stage1Upper_CenterLeft : Return My.Resources.iso_Residential_Stage1Upper_CenterLeft
            Case TileType.Residential_Stage1Upper_Center : Return My.Resources.iso_Residential_Stage1Upper_Center
            Case TileType.Residential_Stage1Upper_CenterRight : Return My.Resources.iso_Residential_Stage1Upper_CenterRight
            Case TileType.Residential_Stage1Upper_BottomLeft : Return My.Resources.iso_Residential_Stage1Upper_BottomLeft
            Case TileType.Residential_Stage1Upper_BottomCenter : Return My.Resources.iso_Residential_Stage1Upper_BottomCenter
            Case TileType.Residential_Stage1Upper_BottomRight : Return My.Resources.iso_Residential_Stage1Upper_BottomRight
            Case TileType.Residential_Stage2Upper_TopLeft : Return My.Resources.iso_Residential_Stage2Upper_TopLeft
            Case TileType.Residential_Stage2Upper_TopCenter : Return My.Resources.iso_Residential_Stage2Upper_TopCenter
            Case TileType.Residential_Stage2Upper_TopRight : Return My.Resources.iso_Residential_Stage2Upper_TopRight
            Case TileType.Residential_Stage2Upper_CenterLeft : Return My.Resources.iso_Residential_Stage2Upper_CenterLeft
            Case TileType.Residential_Stage2Upper_Center : Return My.Resources.iso_Residential_Stage2Upper_Center
            Case TileType.Residential_Stage2Upper_CenterRight : Return My.Resources.iso_Residential_Stage2Upper_CenterRight
            Case TileType.Residential_Stage2Upper_BottomLeft : Return My.Resources.iso_Residential_Stage2Upper_BottomLeft
            Case TileType.Residential_Stage2Upper_BottomCenter : Return My.Resources.iso_Residential_Stage2Upper_BottomCenter
            Case TileType.Residential_Stage2Upper_BottomRight : Return My.Resources.iso_Residential_Stage2Upper_BottomRight
            ' Stage3Upper_TopLeft is 72 + 18 + 1 = 91.
            Case TileType.Residential_Stage3Upper_TopLeft : Return My.Resources.iso_Residential_Stage3Upper_TopLeft
            Case TileType.Residential_Stage3Upper_TopCenter : Return My.Resources.iso_Residential_Stage3Upper_TopCenter
            Case TileType.Residential_Stage3Upper_TopRight : Return My.Resources.iso_Residential_Stage3Upper_TopRight
            Case TileType.Residential_Stage3Upper_CenterLeft : Return My.Resources.iso_Residential_Stage3Upper_CenterLeft
            Case TileType.Residential_Stage3Upper_Center : Return My.Resources.iso_Residential_Stage3Upper_Center
            Case TileType.Residential_Stage3Upper_CenterRight : Return My.Resources.iso_Residential_Stage3Upper_CenterRight
            Case TileType.Residential_Stage3Upper_BottomLeft : Return My.Resources.iso_Residential_Stage3Upper_BottomLeft
            Case TileType.Residential_Stage3Upper_BottomCenter : Return My.Resources.iso_Residential_Stage3Upper_BottomCenter
            Case TileType.Residential_Stage3Upper_BottomRight : Return My.Resources.iso_Residential_Stage3Upper_BottomRight
            Case TileType.Residential_Stage4Upper_TopLeft : Return My.Resources.iso_Residential_Stage4Upper_TopLeft
            Case TileType.Residential_Stage4Upper_TopCenter : Return My.Resources.iso_Residential_Stage4Upper_TopCenter
            Case TileType.Residential_Stage4Upper_TopRight : Return My.Resources.iso_Residential_Stage4Upper_TopRight
            Case TileType.Residential_Stage4Upper_CenterLeft : Return My.Resources.iso_Residential_Stage4Upper_CenterLeft
            Case TileType.Residential_Stage4Upper_Center : Return My.Resources.iso_Residential_Stage4Upper_Center
            ' Stage4Upper_CenterRight is 72 + 27 + 6 = 105.
            Case TileType.Residential_Stage4Upper_CenterRight : Return My.Resources.iso_Residential_Stage4Upper_CenterRight
            Case TileType.Residential_Stage4Upper_BottomLeft : Return My.Resources.iso_Residential_Stage4Upper_BottomLeft
            Case TileType.Residential_Stage4Upper_BottomCenter : Return My.Resources.iso_Residential_Stage4Upper_BottomCenter
            Case TileType.Residential_Stage4Upper_BottomRight : Return My.Resources.iso_Residential_Stage4Upper_BottomRight
            ' Stage1High_TopLeft is 36 × 3 + 1 = 109, the first of the last 36 developed
            ' residential Cases.
            Case TileType.Residential_Stage1High_TopLeft : Return My.Resources.iso_Residential_Stage1High_TopLeft
            Case TileType.Residential_Stage1High_TopCenter : Return My.Resources.iso_Residential_Stage1High_TopCenter
            Case TileType.Residential_Stage1High_TopRight : Return My.Resources.iso_Residential_Stage1High_TopRight
            Case TileType.Residential_Stage1High_CenterLeft : Return My.Resources.iso_Residential_Stage1High_CenterLeft
            Case TileType.Residential_Stage1High_Center : Return My.Resources.iso_Residential_Stage1High_Center
            Case TileType.Residential_Stage1High_CenterRight : Return My.Resources.iso_Residential_Stage1High_CenterRight
            Case TileType.Residential_Stage1High_BottomLeft : Return My.Resources.iso_Residential_Stage1High_BottomLeft
            Case TileType.Residential_Stage1High_BottomCenter : Return My.Resources.iso_Residential_Stage1High_BottomCenter
            Case TileType.Residential_Stage1High_BottomRight : Return My.Resources.iso_Residential_Stage1High_BottomRight
            Case TileType.Residential_Stage2High_TopLeft : Return My.Resources.iso_Residential_Stage2High_TopLeft
            Case TileType.Residential_Stage2High_TopCenter : Return My.Resources.iso_Residential_Stage2High_TopCenter
            Case TileType.Residential_Stage2High_TopRight : Return My.Resources.iso_Residential_Stage2High_TopRight
            Case TileType.Residential_Stage2High_CenterLeft : Return My.Resources.iso_Residential_Stage2High_CenterLeft
            Case TileType.Residential_Stage2High_Center : Return My.Resources.iso_Residential_Stage2High_Center
            Case TileType.Residential_Stage2High_CenterRight : Return My.Resources.iso_Residential_Stage2High_CenterRight
            Case TileType.Residential_Stage2High_BottomLeft : Return My.Resources.iso_Residential_Stage2High_BottomLeft
            Case TileType.Residential_Stage2High_BottomCenter : Return My.Resources.iso_Residential_Stage2High_BottomCenter
            Case TileType.Residential_Stage2High_BottomRight : Return My.Resources.iso_Residential_Stage2High_BottomRight
            Case TileType.Residential_Stage3High_TopLeft : Return My.Resources.iso_Residential_Stage3High_TopLeft
            Case TileType.Residential_Stage3High_TopCenter : Return My.Resources.iso_Residential_Stage3High_TopCenter
            Case TileType.Residential_Stage3High_TopRight : Return My.Resources.iso_Residential_Stage3High_TopRight
            Case TileType.Residential_Stage3High_CenterLeft : Return My.Resources.iso_Residential_Stage3High_CenterLeft
            Case TileType.Residential_Stage3High_Center : Return My.Resources.iso_Residential_Stage3High_Center
            ' Stage3High_CenterRight is 108 + 18 + 6 = 132.
            Case TileType.Residential_Stage3High_CenterRight : Return My.Resources.iso_Residential_Stage3High_CenterRight
            Case TileType.Residential_Stage3High_BottomLeft : Return My.Resources.iso_Residential_Stage3High_BottomLeft
            Case TileType.Residential_Stage3High_BottomCenter : Return My.Resources.iso_Residential_Stage3High_BottomCenter
            Case TileType.Residential_Stage3High_BottomRight : Return My.Resources.iso_Residential_Stage3High_BottomRight
            Case TileType.Residential_Stage4High_TopLeft : Return My.Resources.iso_Residential_Stage4High_TopLeft
            Case TileType.Residential_Stage4High_TopCenter : Return My.Resources.iso_Residential_Stage4High_TopCenter
            Case TileType.Residential_Stage4High_TopRight : Return My.Resources.iso_Residential_Stage4High_TopRight
            Case TileType.Residential_Stage4High_CenterLeft : Return My.Resources.iso_Residential_Stage4High_CenterLeft
            Case TileType.Residential_Stage4High_Center : Return My.Resources.iso_Residential_Stage4High_Center
            Case TileType.Residential_Stage4High_CenterRight : Return My.Resources.iso_Residential_Stage4High_CenterRight
            Case TileType.Residential_Stage4High_BottomLeft : Return My.Resources.iso_Residential_Stage4High_BottomLeft
            Case TileType.Residential_Stage4High_BottomCenter : Return My.Resources.iso_Residential_Stage4High_BottomCenter
            ' Stage4High_BottomRight is 108 + 27 + 9 = 144, the last developed residential member.
            ' The count matches 4 densities × 4 stages × 9 positions.
            Case TileType.Residential_Stage4High_BottomRight : Return My.Resources.iso_Residential_Stage4High_BottomRight
            ' The school and the hospital use the Residential prefix but are fixed three-by-three
            ' structures, with one set of nine sprites each and no stages.
            Case TileType.Residential_School_TopLeft : Return My.Resources.iso_Residential_School_TopLeft
            Case TileType.Residential_School_TopCenter : Return My.Resources.iso_Residential_School_TopCenter
            Case TileType.Residential_School_TopRight : Return My.Resources.iso_Residential_School_TopRight
            Case TileType.Residential_School_CenterLeft : Return My.Resources.iso_Residential_School_CenterLeft
            Case TileType.Residential_School_Center : Return My.Resources.iso_Residential_School_Center
            Case TileType.Residential_School_CenterRight : Return My.Resources.iso_Residential_School_CenterRight
            Case TileType.Residential_School_BottomLeft : Return My.Resources.iso_Residential_School_BottomLeft
            Case TileType.Residential_School_BottomCenter : Return My.Resources.iso_Residential_School_BottomCenter
            Case TileType.Residential_School_BottomRight : Return My.Resources.iso_Residential_School_BottomRight
            ' The hospital positions follow the same nine-name order as the school, so the two
            ' blocks pair up position by position. Hospital_Center is fifth here, as School_Center
            ' is.
            Case TileType.Residential_Hospital_TopLeft : Return My.Resources.iso_Residential_Hospital_TopLeft
            Case TileType.Residential_Hospital_TopCenter : Return My.Resources.iso_Residential_Hospital_TopCenter
            Case TileType.Residential_Hospital_TopRight : Return My.Resources.iso_Residential_Hospital_TopRight
            Case TileType.Residential_Hospital_CenterLeft : Return My.Resources.iso_Residential_Hospital_CenterLeft
            Case TileType.Residential_Hospital_Center : Return My.Resources.iso_Residential_Hospital_Center
            Case TileType.Residential_Hospital_CenterRight : Return My.Resources.iso_Residential_Hospital_CenterRight
            Case TileType.Residential_Hospital_BottomLeft : Return My.Resources.iso_Residential_Hospital_BottomLeft
            Case TileType.Residential_Hospital_BottomCenter : Return My.Resources.iso_Residential_Hospital_BottomCenter
            Case TileType.Residential_Hospital_BottomRight : Return My.Resources.iso_Residential_Hospital_BottomRight
            ' Commercial has five growth stages, where residential and industrial have four.
            ' Stage1 to Stage5 for each of Low, Mid, Upper and High gives 5 × 4 × 9 = 180 Cases
            ' after the nine undeveloped members. They are grouped by density first: all five Low
            ' stages, then Mid, Upper and High.
            Case TileType.Commercial_Undeveloped_TopLeft : Return My.Resources.iso_Commercial_Undeveloped_TopLeft
            Case TileType.Commercial_Undeveloped_TopCenter : Return My.Resources.iso_Commercial_Undeveloped_TopCenter
            Case TileType.Commercial_Undeveloped_TopRight : Return My.Resources.iso_Commercial_Undeveloped_TopRight
            Case TileType.Commercial_Undeveloped_CenterLeft : Return My.Resources.iso_Commercial_Undeveloped_CenterLeft
            Case TileType.Commercial_Undeveloped_Center : Return My.Resources.iso_Commercial_Undeveloped_Center
            Case TileType.Commercial_Undeveloped_CenterRight : Return My.Resources.iso_Commercial_Undeveloped_CenterRight
            Case TileType.Commercial_Undeveloped_BottomLeft : Return My.Resources.iso_Commercial_Undeveloped_BottomLeft
            Case TileType.Commercial_Undeveloped_BottomCenter : Return My.Resources.iso_Commercial_Undeveloped_BottomCenter
            Case TileType.Commercial_Undeveloped_BottomRight : Return My.Resources.iso_Commercial_Undeveloped_BottomRight
            ' Commercial has five stages of nine per density, so a developed member's place among
            ' the 180 is 45 × density + 9 × (stage − 1) + position, counting Low as 0.
            ' Stage1Low_TopLeft is 1.
            Case TileType.Commercial_Stage1Low_TopLeft : Return My.Resources.iso_Commercial_Stage1Low_TopLeft
            Case TileType.Commercial_Stage1Low_TopCenter : Return My.Resources.iso_Commercial_Stage1Low_TopCenter
            Case TileType.Commercial_Stage1Low_TopRight : Return My.Resources.iso_Commercial_Stage1Low_TopRight
            Case TileType.Commercial_Stage1Low_CenterLeft : Return My.Resources.iso_Commercial_Stage1Low_CenterLeft
            Case TileType.Commercial_Stage1Low_Center : Return My.Resources.iso_Commercial_Stage1Low_Center
            Case TileType.Commercial_Stage1Low_CenterRight : Return My.Resources.iso_Commercial_Stage1Low_CenterRight
            Case TileType.Commercial_Stage1Low_BottomLeft : Return My.Resources.iso_Commercial_Stage1Low_BottomLeft
            Case TileType.Commercial_Stage1Low_BottomCenter : Return My.Resources.iso_Commercial_Stage1Low_BottomCenter
            Case TileType.Commercial_Stage1Low_BottomRight : Return My.Resources.iso_Commercial_Stage1Low_BottomRight
            Case TileType.Commercial_Stage2Low_TopLeft : Return My.Resources.iso_Commercial_Stage2Low_TopLeft
            Case TileType.Commercial_Stage2Low_TopCenter : Return My.Resources.iso_Commercial_Stage2Low_TopCenter
            Case TileType.Commercial_Stage2Low_TopRight : Return My.Resources.iso_Commercial_Stage2Low_TopRight
            Case TileType.Commercial_Stage2Low_CenterLeft : Return My.Resources.iso_Commercial_Stage2Low_CenterLeft
            Case TileType.Commercial_Stage2Low_Center : Return My.Resources.iso_Commercial_Stage2Low_Center
            Case TileType.Commercial_Stage2Low_CenterRight : Return My.Resources.iso_Commercial_Stage2Low_CenterRight
            Case TileType.Commercial_Stage2Low_BottomLeft : Return My.Resources.iso_Commercial_Stage2Low_BottomLeft
            Case TileType.Commercial_Stage2Low_BottomCenter : Return My.Resources.iso_Commercial_Stage2Low_BottomCenter
            Case TileType.Commercial_Stage2Low_BottomRight : Return My.Resources.iso_Commercial_Stage2Low_BottomRight
            Case TileType.Commercial_Stage3Low_TopLeft : Return My.Resources.iso_Commercial_Stage3Low_TopLeft
            Case TileType.Commercial_Stage3Low_TopCenter : Return My.Resources.iso_Commercial_Stage3Low_TopCenter
            Case TileType.Commercial_Stage3Low_TopRight : Return My.Resources.iso_Commercial_Stage3Low_TopRight
            Case TileType.Commercial_Stage3Low_CenterLeft : Return My.Resources.iso_Commercial_Stage3Low_CenterLeft
            Case TileType.Commercial_Stage3Low_Center : Return My.Resources.iso_Commercial_Stage3Low_Center
            Case TileType.Commercial_Stage3Low_CenterRight : Return My.Resources.iso_Commercial_Stage3Low_CenterRight
            Case TileType.Commercial_Stage3Low_BottomLeft : Return My.Resources.iso_Commercial_Stage3Low_BottomLeft
            Case TileType.Commercial_Stage3Low_BottomCenter : Return My.Resources.iso_Commercial_Stage3Low_BottomCenter
            Case TileType.Commercial_Stage3Low_BottomRight : Return My.Resources.iso_Commercial_Stage3Low_BottomRight
            ' Stage4Low_TopLeft is 0 + 27 + 1 = 28, the same place it holds in the residential
            ' run. The two runs differ only from Stage5 on.
            Case TileType.Commercial_Stage4Low_TopLeft : Return My.Resources.iso_Commercial_Stage4Low_TopLeft
            Case TileType.Commercial_Stage4Low_TopCenter : Return My.Resources.iso_Commercial_Stage4Low_TopCenter
            Case TileType.Commercial_Stage4Low_TopRight : Return My.Resources.iso_Commercial_Stage4Low_TopRight
            Case TileType.Commercial_Stage4Low_CenterLeft : Return My.Resources.iso_Commercial_Stage4Low_CenterLeft
            Case TileType.Commercial_Stage4Low_Center : Return My.Resources.iso_Commercial_Stage4Low_Center
            Case TileType.Commercial_Stage4Low_CenterRight : Return My.Resources.iso_Commercial_Stage4Low_CenterRight
            Case TileType.Commercial_Stage4Low_BottomLeft : Return My.Resources.iso_Commercial_Stage4Low_BottomLeft
            Case TileType.Commercial_Stage4Low_BottomCenter : Return My.Resources.iso_Commercial_Stage4Low_BottomCenter
            Case TileType.Commercial_Stage4Low_BottomRight : Return My.Resources.iso_Commercial_Stage4Low_BottomRight
            ' Stage5Low_TopLeft is 0 + 36 + 1 = 37. Stage5 has no residential or industrial
            ' counterpart in this method.
            Case TileType.Commercial_Stage5Low_TopLeft : Return My.Resources.iso_Commercial_Stage5Low_TopLeft
            Case TileType.Commercial_Stage5Low_TopCenter : Return My.Resources.iso_Commercial_Stage5Low_TopCenter
            Case TileType.Commercial_Stage5Low_TopRight : Return My.Resources.iso_Commercial_Stage5Low_TopRight
            Case TileType.Commercial_Stage5Low_CenterLeft : Return My.Resources.iso_Commercial_Stage5Low_CenterLeft
            Case TileType.Commercial_Stage5Low_Center : Return My.Resources.iso_Commercial_Stage5Low_Center
            Case TileType.Commercial_Stage5Low_CenterRight : Return My.Resources.iso_Commercial_Stage5Low_CenterRight
            Case TileType.Commercial_Stage5Low_BottomLeft : Return My.Resources.iso_Commercial_Stage5Low_BottomLeft
            Case TileType.Commercial_Stage5Low_BottomCenter : Return My.Resources.iso_Commercial_Stage5Low_BottomCenter
            Case TileType.Commercial_Stage5Low_BottomRight : Return My.Resources.iso_Commercial_Stage5Low_BottomRight
            ' Stage1Mid_TopLeft is 45 × 1 + 1 = 46. The step from one density to the next is 45
            ' here, not 36 as in residential, because of the extra stage.
            Case TileType.Commercial_Stage1Mid_TopLeft : Return My.Resources.iso_Commercial_Stage1Mid_TopLeft
            Case TileType.Commercial_Stage1Mid_TopCenter : Return My.Resources.iso_Commercial_Stage1Mid_TopCenter
            Case TileType.Commercial_Stage1Mid_TopRight : Return My.Resources.iso_Commercial_Stage1Mid_TopRight
            Case TileType.Commercial_Stage1Mid_CenterLeft : Return My.Resources.iso_Commercial_Stage1Mid_CenterLeft
            Case TileType.Commercial_Stage1Mid_Center : Return My.Resources.iso_Commercial_Stage1Mid_Center
            Case TileType.Commercial_Stage1Mid_CenterRight : Return My.Resources.iso_Commercial_Stage1Mid_CenterRight
            Case TileType.Commercial_Stage1Mid_BottomLeft : Return My.Resources.iso_Commercial_Stage1Mid_BottomLeft
            Case TileType.Commercial_Stage1Mid_BottomCenter : Return My.Resources.iso_Commercial_Stage1Mid_BottomCenter
            Case TileType.Commercial_Stage1Mid_BottomRight : Return My.Resources.iso_Commercial_Stage1Mid_BottomRight
            Case TileType.Commercial_Stage2Mid_TopLeft : Return My.Resources.iso_Commercial_Stage2Mid_TopLeft
            Case TileType.Commercial_Stage2Mid_TopCenter : Return My.Resources.iso_Commercial_Stage2Mid_TopCenter
            Case TileType.Commercial_Stage2Mid_TopRight : Return My.Resources.iso_Commercial_Stage2Mid_TopRight
            Case TileType.Commercial_Stage2Mid_CenterLeft : Return My.Resources.iso_Commercial_Stage2Mid_CenterLeft
            Case TileType.Commercial_Stage2Mid_Center : Return My.Resources.iso_Commercial_Stage2Mid_Center
            Case TileType.Commercial_Stage2Mid_CenterRight : Return My.Resources.iso_Commercial_Stage2Mid_CenterRight
            Case TileType.Commercial_Stage2Mid_BottomLeft : Return My.Resources.iso_Commercial_Stage2Mid_BottomLeft
            Case TileType.Commercial_Stage2Mid_BottomCenter : Return My.Resources.iso_Commercial_Stage2Mid_BottomCenter
            Case TileType.Commercial_Stage2Mid_BottomRight : Return My.Resources.iso_Commercial_Stage2Mid_BottomRight
            Case TileType.Commercial_Stage3Mid_TopLeft : Return My.Resources.iso_Commercial_Stage3Mid_TopLeft
            Case TileType.Commercial_Stage3Mid_TopCenter : Return My.Resources.iso_Commercial_Stage3Mid_TopCenter
            Case TileType.Commercial_Stage3Mid_TopRight : Return My.Resources.iso_Commercial_Stage3Mid_TopRight
            Case TileType.Commercial_Stage3Mid_CenterLeft : Return My.Resources.iso_Commercial_Stage3Mid_CenterLeft
            Case TileType.Commercial_Stage3Mid_Center : Return My.Resources.iso_Commercial_Stage3Mid_Center
            Case TileType.Commercial_Stage3Mid_CenterRight : Return My.Resources.iso_Commercial_Stage3Mid_CenterRight
            Case TileType.Commercial_Stage3Mid_BottomLeft : Return My.Resources.iso_Commercial_Stage3Mid_BottomLeft
            Case TileType.Commercial_Stage3Mid_BottomCenter : Return My.Resources.iso_Commercial_Stage3Mid_BottomCenter
            Case TileType.Commercial_Stage3Mid_BottomRight : Return My.Resources.iso_Commercial_Stage3Mid_BottomRight
            Case TileType.Commercial_Stage4Mid_TopLeft : Return My.Resources.iso_Commercial_Stage4Mid_TopLeft
            Case TileType.Commercial_Stage4Mid_TopCenter : Return My.Resources.iso_Commercial_Stage4Mid_TopCenter
            Case TileType.Commercial_Stage4Mid_TopRight : Return My.Resources.iso_Commercial_Stage4Mid_TopRight
            Case TileType.Commercial_Stage4Mid_CenterLeft : Return My.Resources.iso_Commercial_Stage4Mid_CenterLeft
            Case TileType.Commercial_Stage4Mid_Center : Return My.Resources.iso_Commercial_Stage4Mid_Center
            Case TileType.Commercial_Stage4Mid_CenterRight : Return My.Resources.iso_Commercial_Stage4Mid_CenterRight
            Case TileType.Commercial_Stage4Mid_BottomLeft : Return My.Resources.iso_Commercial_Stage4Mid_BottomLeft
            Case TileType.Commercial_Stage4Mid_BottomCenter : Return My.Resources.iso_Commercial_Stage4Mid_BottomCenter
            Case TileType.Commercial_Stage4Mid_BottomRight : Return My.Resources.iso_Commercial_Stage4Mid_BottomRight
            Case TileType.Commercial_Stage5Mid_TopLeft : Return My.Resources.iso_Commercial_Stage5Mid_TopLeft
            Case TileType.Commercial_Stage5Mid_TopCenter : Return My.Resources.iso_Commercial_Stage5Mid_TopCenter
            Case TileType.Commercial_Stage5Mid_TopRight : Return My.Resources.iso_Commercial_Stage5Mid_TopRight
            Case TileType.Commercial_Stage5Mid_CenterLeft : Return My.Resources.iso_Commercial_Stage5Mid_CenterLeft
            ' Worked case: Stage5Mid_Center is 45 + 36 + 5 = 86 in the commercial developed run.
            Case TileType.Commercial_Stage5Mid_Center : Return My.Resources.iso_Commercial_Stage5Mid_Center
            Case TileType.Commercial_Stage5Mid_CenterRight : Return My.Resources.iso_Commercial_Stage5Mid_CenterRight
            Case TileType.Commercial_Stage5Mid_BottomLeft : Return My.Resources.iso_Commercial_Stage5Mid_BottomLeft
            Case TileType.Commercial_Stage5Mid_BottomCenter : Return My.Resources.iso_Commercial_Stage5Mid_BottomCenter
            Case TileType.Commercial_Stage5Mid_BottomRight : Return My.Resources.iso_Commercial_Stage5Mid_BottomRight
            ' Stage1Upper_TopLeft is 45 × 2 + 1 = 91.
            Case TileType.Commercial_Stage1Upper_TopLeft : Return My.Resources.iso_Commercial_Stage1Upper_TopLeft
            Case TileType.Commercial_Stage1Upper_TopCenter : Return My.Resources.iso_Commercial_Stage1Upper_TopCenter
            Case TileType.Commercial_Stage1Upper_TopRight : Return My.Resources.iso_Commercial_Stage1Upper_TopRight
            Case TileType.Commercial_Stage1Upper_CenterLeft : Return My.Resources.iso_Commercial_Stage1Upper_CenterLeft
            Case TileType.Commercial_Stage1Upper_Center : Return My.Resources.iso_Commercial_Stage1Upper_Center
            Case TileType.Commercial_Stage1Upper_CenterRight : Return My.Resources.iso_Commercial_Stage1Upper_CenterRight
            Case TileType.Commercial_Stage1Upper_BottomLeft : Return My.Resources.iso_Commercial_Stage1Upper_BottomLeft
            Case TileType.Commercial_Stage1Upper_BottomCenter : Return My.Resources.iso_Commercial_Stage1Upper_BottomCenter
            Case TileType.Commercial_Stage1Upper_BottomRight : Return My.Resources.iso_Commercial_Stage1Upper_BottomRight
            Case TileType.Commercial_Stage2Upper_TopLeft : Return My.Resources.iso_Commercial_Stage2Upper_TopLeft
            Case TileType.Commercial_Stage2Upper_TopCenter : Return My.Resources.iso_Commercial_Stage2Upper_TopCenter
            Case TileType.Commercial_Stage2Upper_TopRight : Return My.Resources.iso_Commercial_Stage2Upper_TopRight
            Case TileType.Commercial_Stage2Upper_CenterLeft : Return My.Resources.iso_Commercial_Stage2Upper_CenterLeft
            Case TileType.Commercial_Stage2Upper_Center : Return My.Resources.iso_Commercial_Stage2Upper_Center
            Case TileType.Commercial_Stage2Upper_CenterRight : Return My.Resources.iso_Commercial_Stage2Upper_CenterRight
            Case TileType.Commercial_Stage2Upper_BottomLeft : Return My.Resources.iso_Commercial_Stage2Upper_BottomLeft
            Case TileType.Commercial_Stage2Upper_BottomCenter : Return My.Resources.iso_Commercial_Stage2Upper_BottomCenter
            Case TileType.Commercial_Stage2Upper_BottomRight : Return My.Resources.iso_Commercial_Stage2Upper_BottomRight
            Case TileType.Commercial_Stage3Upper_TopLeft : Return My.Resources.iso_Commercial_Stage3Upper_TopLeft
            Case TileType.Commercial_Stage3Upper_TopCenter : Return My.Resources.iso_Commercial_Stage3Upper_TopCenter
            Case TileType.Commercial_Stage3Upper_TopRight : Return My.Resources.iso_Commercial_Stage3Upper_TopRight
            Case TileType.Commercial_Stage3Upper_CenterLeft : Return My.Resources.iso_Commercial_Stage3Upper_CenterLeft
            Case TileType.Commercial_Stage3Upper_Center : Return My.Resources.iso_Commercial_Stage3Upper_Center
            ' Stage3Upper_CenterRight is 90 + 18 + 6 = 114.
            Case TileType.Commercial_Stage3Upper_CenterRight : Return My.Resources.iso_Commercial_Stage3Upper_CenterRight
            Case TileType.Commercial_Stage3Upper_BottomLeft : Return My.Resources.iso_Commercial_Stage3Upper_BottomLeft
            Case TileType.Commercial_Stage3Upper_BottomCenter : Return My.Resources.iso_Commercial_Stage3Upper_BottomCenter
            Case TileType.Commercial_Stage3Upper_BottomRight : Return My.Resources.iso_Commercial_Stage3Upper_BottomRight
            Case TileType.Commercial_Stage4Upper_TopLeft : Return My.Resources.iso_Commercial_Stage4Upper_TopLeft
            Case TileType.Commercial_Stage4Upper_TopCenter : Return My.Resources.iso_Commercial_Stage4Upper_TopCenter
            Case TileType.Commercial_Stage4Upper_TopRight : Return My.Resources.iso_Commercial_Stage4Upper_TopRight
            Case TileType.Commercial_Stage4Upper_CenterLeft : Return My.Resources.iso_Commercial_Stage4Upper_CenterLeft
            Case TileType.Commercial_Stage4Upper_Center : Return My.Resources.iso_Commercial_Stage4Upper_Center
            Case TileType.Commercial_Stage4Upper_CenterRight : Return My.Resources.iso_Commercial_Stage4Upper_CenterRight
            Case TileType.Commercial_Stage4Upper_BottomLeft : Return My.Resources.iso_Commercial_Stage4Upper_BottomLeft
            Case TileType.Commercial_Stage4Upper_BottomCenter : Return My.Resources.iso_Commercial_Stage4Upper_BottomCenter
            Case TileType.Commercial_Stage4Upper_BottomRight : Return My.Resources.iso_Commercial_Stage4Upper_BottomRight
            ' Stage5Upper_TopLeft is 90 + 36 + 1 = 127.
            Case TileType.Commercial_Stage5Upper_TopLeft : Return My.Resources.iso_Commercial_Stage5Upper_TopLeft
            Case TileType.Commercial_Stage5Upper_TopCenter : Return My.Resources.iso_Commercial_Stage5Upper_TopCenter
            Case TileType.Commercial_Stage5Upper_TopRight : Return My.Resources.iso_Commercial_Stage5Upper_TopRight
            Case TileType.Commercial_Stage5Upper_CenterLeft : Return My.Resources.iso_Commercial_Stage5Upper_CenterLeft
            Case TileType.Commercial_Stage5Upper_Center : Return My.Resources.iso_Commercial_Stage5Upper_Center
            Case TileType.Commercial_Stage5Upper_CenterRight : Return My.Resources.iso_Commercial_Stage5Upper_CenterRight
            Case TileType.Commercial_Stage5Upper_BottomLeft : Return My.Resources.iso_Commercial_Stage5Upper_BottomLeft
            Case TileType.Commercial_Stage5Upper_BottomCenter : Return My.Resources.iso_Commercial_Stage5Upper_BottomCenter
            Case TileType.Commercial_Stage5Upper_BottomRight : Return My.Resources.iso_Commercial_Stage5Upper_BottomRight
            ' Stage1High_TopLeft is 45 × 3 + 1 = 136, the first of the last 45 developed
            ' commercial Cases.
            Case TileType.Commercial_Stage1High_TopLeft : Return My.Resources.iso_Commercial_Stage1High_TopLeft
            Case TileType.Commercial_Stage1High_TopCenter : Return My.Resources.iso_Commercial_Stage1High_TopCenter
            Case TileType.Commercial_Stage1High_TopRight : Return My.Resources.iso_Commercial_Stage1High_TopRight
            Case TileType.Commercial_Stage1High_CenterLeft : Return My.Resources.iso_Commercial_Stage1High_CenterLeft
            Case TileType.Commercial_Stage1High_Center : Return My.Resources.iso_Commercial_Stage1High_Center
            Case TileType.Commercial_Stage1High_CenterRight : Return My.Resources.iso_Commercial_Stage1High_CenterRight
            Case TileType.Commercial_Stage1High_BottomLeft : Return My.Resources.iso_Commercial_Stage1High_BottomLeft
            Case TileType.Commercial_Stage1High_BottomCenter : Return My.Resources.iso_Commercial_Stage1High_BottomCenter
            Case TileType.Commercial_Stage1High_BottomRight : Return My.Resources.iso_Commercial_Stage1High_BottomRight
            Case TileType.Commercial_Stage2High_TopLeft : Return My.Resources.iso_Commercial_Stage2High_TopLeft
            Case TileType.Commercial_Stage2High_TopCenter : Return My.Resources.iso_Commercial_Stage2High_TopCenter
            Case TileType.Commercial_Stage2High_TopRight : Return My.Resources.iso_Commercial_Stage2High_TopRight
            Case TileType.Commercial_Stage2High_CenterLeft : Return My.Resources.iso_Commercial_Stage2High_CenterLeft
            Case TileType.Commercial_Stage2High_Center : Return My.Resources.iso_Commercial_Stage2High_Center
            Case TileType.Commercial_Stage2High_CenterRight : Return My.Resources.iso_Commercial_Stage2High_CenterRight
            Case TileType.Commercial_Stage2High_BottomLeft : Return My.Resources.iso_Commercial_Stage2High_BottomLeft
            Case TileType.Commercial_Stage2High_BottomCenter : Return My.Resources.iso_Commercial_Stage2High_BottomCenter
            Case TileType.Commercial_Stage2High_BottomRight : Return My.Resources.iso_Commercial_Stage2High_BottomRight
            Case TileType.Commercial_Stage3High_TopLeft : Return My.Resources.iso_Commercial_Stage3High_TopLeft
            Case TileType.Commercial_Stage3High_TopCenter : Return My.Resources.iso_Commercial_Stage3High_TopCenter
            Case TileType.Commercial_Stage3High_TopRight : Return My.Resources.iso_Commercial_Stage3High_TopRight
            Case TileType.Commercial_Stage3High_CenterLeft : Return My.Resources.iso_Commercial_Stage3High_CenterLeft
            ' Stage3High_Center is 135 + 18 + 5 = 158.
            Case TileType.Commercial_Stage3High_Center : Return My.Resources.iso_Commercial_Stage3High_Center
            Case TileType.Commercial_Stage3High_CenterRight : Return My.Resources.iso_Commercial_Stage3High_CenterRight
            Case TileType.Commercial_Stage3High_BottomLeft : Return My.Resources.iso_Commercial_Stage3High_BottomLeft
            Case TileType.Commercial_Stage3High_BottomCenter : Return My.Resources.iso_Commercial_Stage3High_BottomCenter
            Case TileType.Commercial_Stage3High_BottomRight : Return My.Resources.iso_Commercial_Stage3High_BottomRight
            Case TileType.Commercial_Stage4High_TopLeft : Return My.Resources.iso_Commercial_Stage4High_TopLeft
            Case TileType.Commercial_Stage4High_TopCenter : Return My.Resources.iso_Commercial_Stage4High_TopCenter
            Case TileType.Commercial_Stage4High_TopRight : Return My.Resources.iso_Commercial_Stage4High_TopRight
            Case TileType.Commercial_Stage4High_CenterLeft : Return My.Resources.iso_Commercial_Stage4High_CenterLeft
            Case TileType.Commercial_Stage4High_Center : Return My.Resources.iso_Commercial_Stage4High_Center
            Case TileType.Commercial_Stage4High_CenterRight : Return My.Resources.iso_Commercial_Stage4High_CenterRight
            Case TileType.Commercial_Stage4High_BottomLeft : Return My.Resources.iso_Commercial_Stage4High_BottomLeft
            Case TileType.Commercial_Stage4High_BottomCenter : Return My.Resources.iso_Commercial_Stage4High_BottomCenter
            Case TileType.Commercial_Stage4High_BottomRight : Return My.Resources.iso_Commercial_Stage4High_BottomRight
            Case TileType.Commercial_Stage5High_TopLeft : Return My.Resources.iso_Commercial_Stage5High_TopLeft
            Case TileType.Commercial_Stage5High_TopCenter : Return My.Resources.iso_Commercial_Stage5High_TopCenter
            Case TileType.Commercial_Stage5High_TopRight : Return My.Resources.iso_Commercial_Stage5High_TopRight
            Case TileType.Commercial_Stage5High_CenterLeft : Return My.Resources.iso_Commercial_Stage5High_CenterLeft
            Case TileType.Commercial_Stage5High_Center : Return My.Resources.iso_Commercial_Stage5High_Center
            Case TileType.Commercial_Stage5High_CenterRight : Return My.Resources.iso_Commercial_Stage5High_CenterRight
            Case TileType.Commercial_Stage5High_BottomLeft : Return My.Resources.iso_Commercial_Stage5High_BottomLeft
            Case TileType.Commercial_Stage5High_BottomCenter : Return My.Resources.iso_Commercial_Stage5High_BottomCenter
            ' Stage5High_BottomRight is 135 + 36 + 9 = 180, the last developed commercial member.
            ' The count matches 4 × 5 × 9.
            Case TileType.Commercial_Stage5High_BottomRight : Return My.Resources.iso_Commercial_Stage5High_BottomRight
            ' Industrial has only two densities, Low and High, each with Stage1 to Stage4. That
            ' gives 2 × 4 × 9 = 72 Cases after the nine undeveloped members.
            Case TileType.Industrial_Undeveloped_TopLeft : Return My.Resources.iso_Industrial_Undeveloped_TopLeft
            Case TileType.Industrial_Undeveloped_TopCenter : Return My.Resources.iso_Industrial_Undeveloped_TopCenter
            Case TileType.Industrial_Undeveloped_TopRight : Return My.Resources.iso_Industrial_Undeveloped_TopRight
            Case TileType.Industrial_Undeveloped_CenterLeft : Return My.Resources.iso_Industrial_Undeveloped_CenterLeft
            Case TileType.Industrial_Undeveloped_Center : Return My.Resources.iso_Industrial_Undeveloped_Center
            Case TileType.Industrial_Undeveloped_CenterRight : Return My.Resources.iso_Industrial_Undeveloped_CenterRight
            Case TileType.Industrial_Undeveloped_BottomLeft : Return My.Resources.iso_Industrial_Undeveloped_BottomLeft
            Case TileType.Industrial_Undeveloped_BottomCenter : Return My.Resources.iso_Industrial_Undeveloped_BottomCenter
            Case TileType.Industrial_Undeveloped_BottomRight : Return My.Resources.iso_Industrial_Undeveloped_BottomRight
            Case TileType.Industrial_Stage1Low_TopLeft : Return My.Resources.iso_Industrial_Stage1Low_TopLeft
            Case TileType.Industrial_Stage1Low_TopCenter : Return My.Resources.iso_Industrial_Stage1Low_TopCenter
            Case TileType.Industrial_Stage1Low_TopRight : Return My.Resources.iso_Industrial_Stage1Low_TopRight
            Case TileType.Industrial_Stage1Low_CenterLeft : Return My.Resources.iso_Industrial_Stage1Low_CenterLeft
            Case TileType.Industrial_Stage1Low_Center : Return My.Resources.iso_Industrial_Stage1Low_Center
            Case TileType.Industrial_Stage1Low_CenterRight : Return My.Resources.iso_Industrial_Stage1Low_CenterRight
            Case TileType.Industrial_Stage1Low_BottomLeft : Return My.Resources.iso_Industrial_Stage1Low_BottomLeft
            Case TileType.Industrial_Stage1Low_BottomCenter : Return My.Resources.iso_Industrial_Stage1Low_BottomCenter
            Case TileType.Industrial_Stage1Low_BottomRight : Return My.Resources.iso_Industrial_Stage1Low_BottomRight
            Case TileType.Industrial_Stage2Low_TopLeft : Return My.Resources.iso_Industrial_Stage2Low_TopLeft
            Case TileType.Industrial_Stage2Low_TopCenter : Return My.Resources.iso_Industrial_Stage2Low_TopCenter
            Case TileType.Industrial_Stage2Low_TopRight : Return My.Resources.iso_Industrial_Stage2Low_TopRight
            Case TileType.Industrial_Stage2Low_CenterLeft : Return My.Resources.iso_Industrial_Stage2Low_CenterLeft
            Case TileType.Industrial_Stage2Low_Center : Return My.Resources.iso_Industrial_Stage2Low_Center
            Case TileType.Industrial_Stage2Low_CenterRight : Return My.Resources.iso_Industrial_Stage2Low_CenterRight
            Case TileType.Industrial_Stage2Low_BottomLeft : Return My.Resources.iso_Industrial_Stage2Low_BottomLeft
            Case TileType.Industrial_Stage2Low_BottomCenter : Return My.Resources.iso_Industrial_Stage2Low_BottomCenter
            Case TileType.Industrial_Stage2Low_BottomRight : Return My.Resources.iso_Industrial_Stage2Low_BottomRight
            Case TileType.Industrial_Stage3Low_TopLeft : Return My.Resources.iso_Industrial_Stage3Low_TopLeft
            Case TileType.Industrial_Stage3Low_TopCenter : Return My.Resources.iso_Industrial_Stage3Low_TopCenter
            Case TileType.Industrial_Stage3Low_TopRight : Return My.Resources.iso_Industrial_Stage3Low_TopRight
            Case TileType.Industrial_Stage3Low_CenterLeft : Return My.Resources.iso_Industrial_Stage3Low_CenterLeft
            Case TileType.Industrial_Stage3Low_Center : Return My.Resources.iso_Industrial_Stage3Low_Center
            ' Stage3Low_CenterRight is 0 + 18 + 6 = 24 in the developed industrial run.
            Case TileType.Industrial_Stage3Low_CenterRight : Return My.Resources.iso_Industrial_Stage3Low_CenterRight
            Case TileType.Industrial_Stage3Low_BottomLeft : Return My.Resources.iso_Industrial_Stage3Low_BottomLeft
            Case TileType.Industrial_Stage3Low_BottomCenter : Return My.Resources.iso_Industrial_Stage3Low_BottomCenter
            Case TileType.Industrial_Stage3Low_BottomRight : Return My.Resources.iso_Industrial_Stage3Low_BottomRight
            Case TileType.Industrial_Stage4Low_TopLeft : Return My.Resources.iso_Industrial_Stage4Low_TopLeft
            Case TileType.Industrial_Stage4Low_TopCenter : Return My.Resources.iso_Industrial_Stage4Low_TopCenter
            Case TileType.Industrial_Stage4Low_TopRight : Return My.Resources.iso_Industrial_Stage4Low_TopRight
            Case TileType.Industrial_Stage4Low_CenterLeft : Return My.Resources.iso_Industrial_Stage4Low_CenterLeft
            Case TileType.Industrial_Stage4Low_Center : Return My.Resources.iso_Industrial_Stage4Low_Center
            Case TileType.Industrial_Stage4Low_CenterRight : Return My.Resources.iso_Industrial_Stage4Low_CenterRight
            Case TileType.Industrial_Stage4Low_BottomLeft : Return My.Resources.iso_Industrial_Stage4Low_BottomLeft
            Case TileType.Industrial_Stage4Low_BottomCenter : Return My.Resources.iso_Industrial_Stage4Low_BottomCenter
            Case TileType.Industrial_Stage4Low_BottomRight : Return My.Resources.iso_Industrial_Stage4Low_BottomRight
            ' Stage1High_TopLeft is 36 + 0 + 1 = 37, directly after Stage4Low_BottomRight at 36.
            Case TileType.Industrial_Stage1High_TopLeft : Return My.Resources.iso_Industrial_Stage1High_TopLeft
            Case TileType.Industrial_Stage1High_TopCenter : Return My.Resources.iso_Industrial_Stage1High_TopCenter
            Case TileType.Industrial_Stage1High_TopRight : Return My.Resources.iso_Industrial_Stage1High_TopRight
            Case TileType.Industrial_Stage1High_CenterLeft : Return My.Resources.iso_Industrial_Stage1High_CenterLeft
            Case TileType.Industrial_Stage1High_Center : Return My.Resources.iso_Industrial_Stage1High_Center
            Case TileType.Industrial_Stage1High_CenterRight : Return My.Resources.iso_Industrial_Stage1High_CenterRight
            Case TileType.Industrial_Stage1High_BottomLeft : Return My.Resources.iso_Industrial_Stage1High_BottomLeft
            Case TileType.Industrial_Stage1High_BottomCenter : Return My.Resources.iso_Industrial_Stage1High_BottomCenter
            Case TileType.Industrial_Stage1High_BottomRight : Return My.Resources.iso_Industrial_Stage1High_BottomRight
            Case TileType.Industrial_Stage2High_TopLeft : Return My.Resources.iso_Industrial_Stage2High_TopLeft
            Case TileType.Industrial_Stage2High_TopCenter : Return My.Resources.iso_Industrial_Stage2High_TopCenter
            Case TileType.Industrial_Stage2High_TopRight : Return My.Resources.iso_Industrial_Stage2High_TopRight
            Case TileType.Industrial_Stage2High_CenterLeft : Return My.Resources.iso_Industrial_Stage2High_CenterLeft
            ' Stage2High_Center is 36 + 9 + 5 = 50.
            Case TileType.Industrial_Stage2High_Center : Return My.Resources.iso_Industrial_Stage2High_Center
            Case TileType.Industrial_Stage2High_CenterRight : Return My.Resources.iso_Industrial_Stage2High_CenterRight
            Case TileType.Industrial_Stage2High_BottomLeft : Return My.Resources.iso_Industrial_Stage2High_BottomLeft
            Case TileType.Industrial_Stage2High_BottomCenter : Return My.Resources.iso_Industrial_Stage2High_BottomCenter
            Case TileType.Industrial_Stage2High_BottomRight : Return My.Resources.iso_Industrial_Stage2High_BottomRight
            Case TileType.Industrial_Stage3High_TopLeft : Return My.Resources.iso_Industrial_Stage3High_TopLeft
            Case TileType.Industrial_Stage3High_TopCenter : Return My.Resources.iso_Industrial_Stage3High_TopCenter
            Case TileType.Industrial_Stage3High_TopRight : Return My.Resources.iso_Industrial_Stage3High_TopRight
            Case TileType.Industrial_Stage3High_CenterLeft : Return My.Resources.iso_Industrial_Stage3High_CenterLeft
            Case TileType.Industrial_Stage3High_Center : Return My.Resources.iso_Industrial_Stage3High_Center
            Case TileType.Industrial_Stage3High_CenterRight : Return My.Resources.iso_Industrial_Stage3High_CenterRight
            Case TileType.Industrial_Stage3High_BottomLeft : Return My.Resources.iso_Industrial_Stage3High_BottomLeft
            Case TileType.Industrial_Stage3High_BottomCenter : Return My.Resources.iso_Industrial_Stage3High_BottomCenter
            Case TileType.Industrial_Stage3High_BottomRight : Return My.Resources.iso_Industrial_Stage3High_BottomRight
            Case TileType.Industrial_Stage4High_TopLeft : Return My.Resources.iso_Industrial_Stage4High_TopLeft
            Case TileType.Industrial_Stage4High_TopCenter : Return My.Resources.iso_Industrial_Stage4High_TopCenter
            Case TileType.Industrial_Stage4High_TopRight : Return My.Resources.iso_Industrial_Stage4High_TopRight
            Case TileType.Industrial_Stage4High_CenterLeft : Return My.Resources.iso_Industrial_Stage4High_CenterLeft
            Case TileType.Industrial_Stage4High_Center : Return My.Resources.iso_Industrial_Stage4High_Center
            Case TileType.Industrial_Stage4High_CenterRight : Return My.Resources.iso_Industrial_Stage4High_CenterRight
            Case TileType.Industrial_Stage4High_BottomLeft : Return My.Resources.iso_Industrial_Stage4High_BottomLeft
            Case TileType.Industrial_Stage4High_BottomCenter : Return My.Resources.iso_Industrial_Stage4High_BottomCenter
            ' Stage4High_BottomRight is 36 + 27 + 9 = 72, the last industrial member. The count
            ' matches 2 densities × 4 stages × 9 positions.
            Case TileType.Industrial_Stage4High_BottomRight : Return My.Resources.iso_Industrial_Stage4High_BottomRight
            ' The police station and fire department are plain three-by-three structures, nine
            ' members each.
            Case TileType.PoliceStation_TopLeft : Return My.Resources.iso_PoliceStation_TopLeft
            Case TileType.PoliceStation_TopCenter : Return My.Resources.iso_PoliceStation_TopCenter
            Case TileType.PoliceStation_TopRight : Return My.Resources.iso_PoliceStation_TopRight
            Case TileType.PoliceStation_CenterLeft : Return My.Resources.iso_PoliceStation_CenterLeft
            Case TileType.PoliceStation_Center : Return My.Resources.iso_PoliceStation_Center
            Case TileType.PoliceStation_CenterRight : Return My.Resources.iso_PoliceStation_CenterRight
            Case TileType.PoliceStation_BottomLeft : Return My.Resources.iso_PoliceStation_BottomLeft
            Case TileType.PoliceStation_BottomCenter : Return My.Resources.iso_PoliceStation_BottomCenter
            Case TileType.PoliceStation_BottomRight : Return My.Resources.iso_PoliceStation_BottomRight
            ' FireDepartment and the FireHQ landmark below are likewise separate sets, and neither
            ' shares a resource with the single Fire tile.
            Case TileType.FireDepartment_TopLeft : Return My.Resources.iso_FireDepartment_TopLeft
            Case TileType.FireDepartment_TopCenter : Return My.Resources.iso_FireDepartment_TopCenter
            Case TileType.FireDepartment_TopRight : Return My.Resources.iso_FireDepartment_TopRight
            Case TileType.FireDepartment_CenterLeft : Return My.Resources.iso_FireDepartment_CenterLeft
            Case TileType.FireDepartment_Center : Return My.Resources.iso_FireDepartment_Center
            Case TileType.FireDepartment_CenterRight : Return My.Resources.iso_FireDepartment_CenterRight
            Case TileType.FireDepartment_BottomLeft : Return My.Resources.iso_FireDepartment_BottomLeft
            Case TileType.FireDepartment_BottomCenter : Return My.Resources.iso_FireDepartment_BottomCenter
            Case TileType.FireDepartment_BottomRight : Return My.Resources.iso_FireDepartment_BottomRight
            ' Four-by-four structures use their own naming. The rows are Top, Upper, Lower and
            ' Bottom. The columns are Left, CenterL, CenterR and Right. That gives 16 members per
            ' structure, for example StadiumOpen_UpperCenterL in the second row, second column.
            ' The open stadium, seaport, nuclear plant, coal plant and domed stadium all follow
            ' this pattern.
            Case TileType.StadiumOpen_TopLeft : Return My.Resources.iso_StadiumOpen_TopLeft
            Case TileType.StadiumOpen_TopCenterL : Return My.Resources.iso_StadiumOpen_TopCenterL
            Case TileType.StadiumOpen_TopCenterR : Return My.Resources.iso_StadiumOpen_TopCenterR
            Case TileType.StadiumOpen_TopRight : Return My.Resources.iso_StadiumOpen_TopRight
            Case TileType.StadiumOpen_UpperLeft : Return My.Resources.iso_StadiumOpen_UpperLeft
            Case TileType.StadiumOpen_UpperCenterL : Return My.Resources.iso_StadiumOpen_UpperCenterL
            Case TileType.StadiumOpen_UpperCenterR : Return My.Resources.iso_StadiumOpen_UpperCenterR
            Case TileType.StadiumOpen_UpperRight : Return My.Resources.iso_StadiumOpen_UpperRight
            Case TileType.StadiumOpen_LowerLeft : Return My.Resources.iso_StadiumOpen_LowerLeft
            Case TileType.StadiumOpen_LowerCenterL : Return My.Resources.iso_StadiumOpen_LowerCenterL
            Case TileType.StadiumOpen_LowerCenterR : Return My.Resources.iso_StadiumOpen_LowerCenterR
            Case TileType.StadiumOpen_LowerRight : Return My.Resources.iso_StadiumOpen_LowerRight
            Case TileType.StadiumOpen_BottomLeft : Return My.Resources.iso_StadiumOpen_BottomLeft
            Case TileType.StadiumOpen_BottomCenterL : Return My.Resources.iso_StadiumOpen_BottomCenterL
            Case TileType.StadiumOpen_BottomCenterR : Return My.Resources.iso_StadiumOpen_BottomCenterR
            Case TileType.StadiumOpen_BottomRight : Return My.Resources.iso_StadiumOpen_BottomRight
            ' The seaport follows the same row-by-row order. Seaport_BottomLeft is k = 13: (13 −
            ' 1) \ 4 + 1 = 4 and (13 − 1) Mod 4 + 1 = 1, so row 4, column 1.
            Case TileType.Seaport_TopLeft : Return My.Resources.iso_Seaport_TopLeft
            Case TileType.Seaport_TopCenterL : Return My.Resources.iso_Seaport_TopCenterL
            Case TileType.Seaport_TopCenterR : Return My.Resources.iso_Seaport_TopCenterR
            Case TileType.Seaport_TopRight : Return My.Resources.iso_Seaport_TopRight
            Case TileType.Seaport_UpperLeft : Return My.Resources.iso_Seaport_UpperLeft
            Case TileType.Seaport_UpperCenterL : Return My.Resources.iso_Seaport_UpperCenterL
            Case TileType.Seaport_UpperCenterR : Return My.Resources.iso_Seaport_UpperCenterR
            Case TileType.Seaport_UpperRight : Return My.Resources.iso_Seaport_UpperRight
            Case TileType.Seaport_LowerLeft : Return My.Resources.iso_Seaport_LowerLeft
            Case TileType.Seaport_LowerCenterL : Return My.Resources.iso_Seaport_LowerCenterL
            Case TileType.Seaport_LowerCenterR : Return My.Resources.iso_Seaport_LowerCenterR
            Case TileType.Seaport_LowerRight : Return My.Resources.iso_Seaport_LowerRight
            Case TileType.Seaport_BottomLeft : Return My.Resources.iso_Seaport_BottomLeft
            Case TileType.Seaport_BottomCenterL : Return My.Resources.iso_Seaport_BottomCenterL
            Case TileType.Seaport_BottomCenterR : Return My.Resources.iso_Seaport_BottomCenterR
            Case TileType.Seaport_BottomRight : Return My.Resources.iso_Seaport_BottomRight
            ' NuclearPlant_UpperRight is k = 8, which gives row 2, column 4.
            Case TileType.NuclearPlant_TopLeft : Return My.Resources.iso_NuclearPlant_TopLeft
            Case TileType.NuclearPlant_TopCenterL : Return My.Resources.iso_NuclearPlant_TopCenterL
            Case TileType.NuclearPlant_TopCenterR : Return My.Resources.iso_NuclearPlant_TopCenterR
            Case TileType.NuclearPlant_TopRight : Return My.Resources.iso_NuclearPlant_TopRight
            Case TileType.NuclearPlant_UpperLeft : Return My.Resources.iso_NuclearPlant_UpperLeft
            Case TileType.NuclearPlant_UpperCenterL : Return My.Resources.iso_NuclearPlant_UpperCenterL
            Case TileType.NuclearPlant_UpperCenterR : Return My.Resources.iso_NuclearPlant_UpperCenterR
            Case TileType.NuclearPlant_UpperRight : Return My.Resources.iso_NuclearPlant_UpperRight
            Case TileType.NuclearPlant_LowerLeft : Return My.Resources.iso_NuclearPlant_LowerLeft
            Case TileType.NuclearPlant_LowerCenterL : Return My.Resources.iso_NuclearPlant_LowerCenterL
            Case TileType.NuclearPlant_LowerCenterR : Return My.Resources.iso_NuclearPlant_LowerCenterR
            Case TileType.NuclearPlant_LowerRight : Return My.Resources.iso_NuclearPlant_LowerRight
            Case TileType.NuclearPlant_BottomLeft : Return My.Resources.iso_NuclearPlant_BottomLeft
            Case TileType.NuclearPlant_BottomCenterL : Return My.Resources.iso_NuclearPlant_BottomCenterL
            Case TileType.NuclearPlant_BottomCenterR : Return My.Resources.iso_NuclearPlant_BottomCenterR
            Case TileType.NuclearPlant_BottomRight : Return My.Resources.iso_NuclearPlant_BottomRight
            ' The two power plants are consecutive 16-member blocks, 32 Cases in all, and each
            ' member returns a distinct resource.
            Case TileType.CoalPlant_TopLeft : Return My.Resources.iso_CoalPlant_TopLeft
            Case TileType.CoalPlant_TopCenterL : Return My.Resources.iso_CoalPlant_TopCenterL
            Case TileType.CoalPlant_TopCenterR : Return My.Resources.iso_CoalPlant_TopCenterR
            Case TileType.CoalPlant_TopRight : Return My.Resources.iso_CoalPlant_TopRight
            Case TileType.CoalPlant_UpperLeft : Return My.Resources.iso_CoalPlant_UpperLeft
            Case TileType.CoalPlant_UpperCenterL : Return My.Resources.iso_CoalPlant_UpperCenterL
            Case TileType.CoalPlant_UpperCenterR : Return My.Resources.iso_CoalPlant_UpperCenterR
            Case TileType.CoalPlant_UpperRight : Return My.Resources.iso_CoalPlant_UpperRight
            Case TileType.CoalPlant_LowerLeft : Return My.Resources.iso_CoalPlant_LowerLeft
            Case TileType.CoalPlant_LowerCenterL : Return My.Resources.iso_CoalPlant_LowerCenterL
            Case TileType.CoalPlant_LowerCenterR : Return My.Resources.iso_CoalPlant_LowerCenterR
            Case TileType.CoalPlant_LowerRight : Return My.Resources.iso_CoalPlant_LowerRight
            Case TileType.CoalPlant_BottomLeft : Return My.Resources.iso_CoalPlant_BottomLeft
            Case TileType.CoalPlant_BottomCenterL : Return My.Resources.iso_CoalPlant_BottomCenterL
            Case TileType.CoalPlant_BottomCenterR : Return My.Resources.iso_CoalPlant_BottomCenterR
            ' CoalPlant_BottomRight ends the fourth four-by-four block in a row, 64 Cases in all.
            ' The domed stadium, the remaining four-by-four structure, is matched far below, after
            ' the drawbridge.
            Case TileType.CoalPlant_BottomRight : Return My.Resources.iso_CoalPlant_BottomRight
            ' The airport is the only six-by-six structure, with 36 members. The rows are Top,
            ' 2nd, 3rd, 4th, 5th and Bottom. The columns are Left, 2, 3, 4, 5 and Right. In the
            ' top and bottom rows the ends are named TopLeft, TopRight, BottomLeft and
            ' BottomRight, and the middle pieces are TopRow2 to TopRow5 and BottomRow2 to
            ' BottomRow5. The four middle rows use names like 2ndRowLeft, 2ndRow3 and 2ndRowRight.
            Case TileType.Airport_TopLeft : Return My.Resources.iso_Airport_TopLeft
            Case TileType.Airport_TopRow2 : Return My.Resources.iso_Airport_TopRow2
            Case TileType.Airport_TopRow3 : Return My.Resources.iso_Airport_TopRow3
            Case TileType.Airport_TopRow4 : Return My.Resources.iso_Airport_TopRow4
            Case TileType.Airport_TopRow5 : Return My.Resources.iso_Airport_TopRow5
            Case TileType.Airport_TopRight : Return My.Resources.iso_Airport_TopRight
            ' In the middle rows the digits 2 to 5 are column numbers. So 2ndRow2 is row 2, column
            ' 2, and 2ndRowLeft is row 2, column 1, at k = 7.
            Case TileType.Airport_2ndRowLeft : Return My.Resources.iso_Airport_2ndRowLeft
            Case TileType.Airport_2ndRow2 : Return My.Resources.iso_Airport_2ndRow2
            Case TileType.Airport_2ndRow3 : Return My.Resources.iso_Airport_2ndRow3
            Case TileType.Airport_2ndRow4 : Return My.Resources.iso_Airport_2ndRow4
            Case TileType.Airport_2ndRow5 : Return My.Resources.iso_Airport_2ndRow5
            Case TileType.Airport_2ndRowRight : Return My.Resources.iso_Airport_2ndRowRight
            Case TileType.Airport_3rdRowLeft : Return My.Resources.iso_Airport_3rdRowLeft
            Case TileType.Airport_3rdRow2 : Return My.Resources.iso_Airport_3rdRow2
            Case TileType.Airport_3rdRow3 : Return My.Resources.iso_Airport_3rdRow3
            Case TileType.Airport_3rdRow4 : Return My.Resources.iso_Airport_3rdRow4
            Case TileType.Airport_3rdRow5 : Return My.Resources.iso_Airport_3rdRow5
            Case TileType.Airport_3rdRowRight : Return My.Resources.iso_Airport_3rdRowRight
            ' 4thRowLeft is k = 19: 18 \ 6 + 1 = 4 and 18 Mod 6 + 1 = 1, so row 4, column 1.
            Case TileType.Airport_4thRowLeft : Return My.Resources.iso_Airport_4thRowLeft
            Case TileType.Airport_4thRow2 : Return My.Resources.iso_Airport_4thRow2
            Case TileType.Airport_4thRow3 : Return My.Resources.iso_Airport_4thRow3
            Case TileType.Airport_4thRow4 : Return My.Resources.iso_Airport_4thRow4
            Case TileType.Airport_4thRow5 : Return My.Resources.iso_Airport_4thRow5
            Case TileType.Airport_4thRowRight : Return My.Resources.iso_Airport_4thRowRight
            Case TileType.Airport_5thRowLeft : Return My.Resources.iso_Airport_5thRowLeft
            Case TileType.Airport_5thRow2 : Return My.Resources.iso_Airport_5thRow2
            Case TileType.Airport_5thRow3 : Return My.Resources.iso_Airport_5thRow3
            Case TileType.Airport_5thRow4 : Return My.Resources.iso_Airport_5thRow4
            Case TileType.Airport_5thRow5 : Return My.Resources.iso_Airport_5thRow5
            Case TileType.Airport_5thRowRight : Return My.Resources.iso_Airport_5thRowRight
            ' BottomLeft is k = 31: 30 \ 6 + 1 = 6 and 30 Mod 6 + 1 = 1, so row 6, column 1.
            Case TileType.Airport_BottomLeft : Return My.Resources.iso_Airport_BottomLeft
            Case TileType.Airport_BottomRow2 : Return My.Resources.iso_Airport_BottomRow2
            Case TileType.Airport_BottomRow3 : Return My.Resources.iso_Airport_BottomRow3
            Case TileType.Airport_BottomRow4 : Return My.Resources.iso_Airport_BottomRow4
            Case TileType.Airport_BottomRow5 : Return My.Resources.iso_Airport_BottomRow5
            ' BottomRight is k = 36, and all 36 airport members return distinct resources.
            Case TileType.Airport_BottomRight : Return My.Resources.iso_Airport_BottomRight
            ' The mayor's house has four stages, each a full three-by-three set with its own
            ' sprites, giving 36 Cases. Adding a stage means adding all nine positions, or the
            ' missing ones draw blank.
            Case TileType.MayorsHouse_Stage1_TopLeft : Return My.Resources.iso_MayorsHouse_Stage1_TopLeft
            Case TileType.MayorsHouse_Stage1_TopCenter : Return My.Resources.iso_MayorsHouse_Stage1_TopCenter
            Case TileType.MayorsHouse_Stage1_TopRight : Return My.Resources.iso_MayorsHouse_Stage1_TopRight
            Case TileType.MayorsHouse_Stage1_CenterLeft : Return My.Resources.iso_MayorsHouse_Stage1_CenterLeft
            Case TileType.MayorsHouse_Stage1_Center : Return My.Resources.iso_MayorsHouse_Stage1_Center
            Case TileType.MayorsHouse_Stage1_CenterRight : Return My.Resources.iso_MayorsHouse_Stage1_CenterRight
            Case TileType.MayorsHouse_Stage1_BottomLeft : Return My.Resources.iso_MayorsHouse_Stage1_BottomLeft
            Case TileType.MayorsHouse_Stage1_BottomCenter : Return My.Resources.iso_MayorsHouse_Stage1_BottomCenter
            Case TileType.MayorsHouse_Stage1_BottomRight : Return My.Resources.iso_MayorsHouse_Stage1_BottomRight
            ' Stage2 of the mayor's house begins at place 10, with its own nine resources.
            Case TileType.MayorsHouse_Stage2_TopLeft : Return My.Resources.iso_MayorsHouse_Stage2_TopLeft
            Case TileType.MayorsHouse_Stage2_TopCenter : Return My.Resources.iso_MayorsHouse_Stage2_TopCenter
            Case TileType.MayorsHouse_Stage2_TopRight : Return My.Resources.iso_MayorsHouse_Stage2_TopRight
            Case TileType.MayorsHouse_Stage2_CenterLeft : Return My.Resources.iso_MayorsHouse_Stage2_CenterLeft
            Case TileType.MayorsHouse_Stage2_Center : Return My.Resources.iso_MayorsHouse_Stage2_Center
            Case TileType.MayorsHouse_Stage2_CenterRight : Return My.Resources.iso_MayorsHouse_Stage2_CenterRight
            Case TileType.MayorsHouse_Stage2_BottomLeft : Return My.Resources.iso_MayorsHouse_Stage2_BottomLeft
            Case TileType.MayorsHouse_Stage2_BottomCenter : Return My.Resources.iso_MayorsHouse_Stage2_BottomCenter
            Case TileType.MayorsHouse_Stage2_BottomRight : Return My.Resources.iso_MayorsHouse_Stage2_BottomRight
            Case TileType.MayorsHouse_Stage3_TopLeft : Return My.Resources.iso_MayorsHouse_Stage3_TopLeft
            Case TileType.MayorsHouse_Stage3_TopCenter : Return My.Resources.iso_MayorsHouse_Stage3_TopCenter
            Case TileType.MayorsHouse_Stage3_TopRight : Return My.Resources.iso_MayorsHouse_Stage3_TopRight
            Case TileType.MayorsHouse_Stage3_CenterLeft : Return My.Resources.iso_MayorsHouse_Stage3_CenterLeft
            Case TileType.MayorsHouse_Stage3_Center : Return My.Resources.iso_MayorsHouse_Stage3_Center
            Case TileType.MayorsHouse_Stage3_CenterRight : Return My.Resources.iso_MayorsHouse_Stage3_CenterRight
            Case TileType.MayorsHouse_Stage3_BottomLeft : Return My.Resources.iso_MayorsHouse_Stage3_BottomLeft
            Case TileType.MayorsHouse_Stage3_BottomCenter : Return My.Resources.iso_MayorsHouse_Stage3_BottomCenter
            Case TileType.MayorsHouse_Stage3_BottomRight : Return My.Resources.iso_MayorsHouse_Stage3_BottomRight
            ' Stage4 begins at place 28 and ends at 36 with Stage4_BottomRight.
            Case TileType.MayorsHouse_Stage4_TopLeft : Return My.Resources.iso_MayorsHouse_Stage4_TopLeft
            Case TileType.MayorsHouse_Stage4_TopCenter : Return My.Resources.iso_MayorsHouse_Stage4_TopCenter
            Case TileType.MayorsHouse_Stage4_TopRight : Return My.Resources.iso_MayorsHouse_Stage4_TopRight
            Case TileType.MayorsHouse_Stage4_CenterLeft : Return My.Resources.iso_MayorsHouse_Stage4_CenterLeft
            Case TileType.MayorsHouse_Stage4_Center : Return My.Resources.iso_MayorsHouse_Stage4_Center
            Case TileType.MayorsHouse_Stage4_CenterRight : Return My.Resources.iso_MayorsHouse_Stage4_CenterRight
            Case TileType.MayorsHouse_Stage4_BottomLeft : Return My.Resources.iso_MayorsHouse_Stage4_BottomLeft
            Case TileType.MayorsHouse_Stage4_BottomCenter : Return My.Resources.iso_MayorsHouse_Stage4_BottomCenter
            Case TileType.MayorsHouse_Stage4_BottomRight : Return My.Resources.iso_MayorsHouse_Stage4_BottomRight
            ' From the bank through the train station, each landmark is a single three-by-three
            ' set of nine members. The order is Bank, AmusementPark, Zoo, Casino, PoliceHQ,
            ' FireHQ, Fountain, MarioStatue, Expo, Windmill, Library, LargePark, TrainStation.
            Case TileType.Bank_TopLeft : Return My.Resources.iso_Bank_TopLeft
            Case TileType.Bank_TopCenter : Return My.Resources.iso_Bank_TopCenter
            Case TileType.Bank_TopRight : Return My.Resources.iso_Bank_TopRight
            Case TileType.Bank_CenterLeft : Return My.Resources.iso_Bank_CenterLeft
            Case TileType.Bank_Center : Return My.Resources.iso_Bank_Center
            Case TileType.Bank_CenterRight : Return My.Resources.iso_Bank_CenterRight
            Case TileType.Bank_BottomLeft : Return My.Resources.iso_Bank_BottomLeft
            Case TileType.Bank_BottomCenter : Return My.Resources.iso_Bank_BottomCenter
            Case TileType.Bank_BottomRight : Return My.Resources.iso_Bank_BottomRight
            Case TileType.AmusementPark_TopLeft : Return My.Resources.iso_AmusementPark_TopLeft
            Case TileType.AmusementPark_TopCenter : Return My.Resources.iso_AmusementPark_TopCenter
            Case TileType.AmusementPark_TopRight : Return My.Resources.iso_AmusementPark_TopRight
            Case TileType.AmusementPark_CenterLeft : Return My.Resources.iso_AmusementPark_CenterLeft
            Case TileType.AmusementPark_Center : Return My.Resources.iso_AmusementPark_Center
            Case TileType.AmusementPark_CenterRight : Return My.Resources.iso_AmusementPark_CenterRight
            Case TileType.AmusementPark_BottomLeft : Return My.Resources.iso_AmusementPark_BottomLeft
            Case TileType.AmusementPark_BottomCenter : Return My.Resources.iso_AmusementPark_BottomCenter
            Case TileType.AmusementPark_BottomRight : Return My.Resources.iso_AmusementPark_BottomRight
            Case TileType.Zoo_TopLeft : Return My.Resources.iso_Zoo_TopLeft
            Case TileType.Zoo_TopCenter : Return My.Resources.iso_Zoo_TopCenter
            Case TileType.Zoo_TopRight : Return My.Resources.iso_Zoo_TopRight
            Case TileType.Zoo_CenterLeft : Return My.Resources.iso_Zoo_CenterLeft
            Case TileType.Zoo_Center : Return My.Resources.iso_Zoo_Center
            Case TileType.Zoo_CenterRight : Return My.Resources.iso_Zoo_CenterRight
            Case TileType.Zoo_BottomLeft : Return My.Resources.iso_Zoo_BottomLeft
            Case TileType.Zoo_BottomCenter : Return My.Resources.iso_Zoo_BottomCenter
            Case TileType.Zoo_BottomRight : Return My.Resources.iso_Zoo_BottomRight
            ' The n-th landmark in the listed order begins at place 9 × (n − 1) + 1 within this
            ' run. Casino, the fourth, begins at 28.
            Case TileType.Casino_TopLeft : Return My.Resources.iso_Casino_TopLeft
            Case TileType.Casino_TopCenter : Return My.Resources.iso_Casino_TopCenter
            Case TileType.Casino_TopRight : Return My.Resources.iso_Casino_TopRight
            Case TileType.Casino_CenterLeft : Return My.Resources.iso_Casino_CenterLeft
            Case TileType.Casino_Center : Return My.Resources.iso_Casino_Center
            Case TileType.Casino_CenterRight : Return My.Resources.iso_Casino_CenterRight
            Case TileType.Casino_BottomLeft : Return My.Resources.iso_Casino_BottomLeft
            Case TileType.Casino_BottomCenter : Return My.Resources.iso_Casino_BottomCenter
            Case TileType.Casino_BottomRight : Return My.Resources.iso_Casino_BottomRight
            ' PoliceHQ, the fifth landmark, begins at place 37.
            Case TileType.PoliceHQ_TopLeft : Return My.Resources.iso_PoliceHQ_TopLeft
            Case TileType.PoliceHQ_TopCenter : Return My.Resources.iso_PoliceHQ_TopCenter
            Case TileType.PoliceHQ_TopRight : Return My.Resources.iso_PoliceHQ_TopRight
            Case TileType.PoliceHQ_CenterLeft : Return My.Resources.iso_PoliceHQ_CenterLeft
            Case TileType.PoliceHQ_Center : Return My.Resources.iso_PoliceHQ_Center
            Case TileType.PoliceHQ_CenterRight : Return My.Resources.iso_PoliceHQ_CenterRight
            Case TileType.PoliceHQ_BottomLeft : Return My.Resources.iso_PoliceHQ_BottomLeft
            Case TileType.PoliceHQ_BottomCenter : Return My.Resources.iso_PoliceHQ_BottomCenter
            Case TileType.PoliceHQ_BottomRight : Return My.Resources.iso_PoliceHQ_BottomRight
            Case TileType.FireHQ_TopLeft : Return My.Resources.iso_FireHQ_TopLeft
            Case TileType.FireHQ_TopCenter : Return My.Resources.iso_FireHQ_TopCenter
            Case TileType.FireHQ_TopRight : Return My.Resources.iso_FireHQ_TopRight
            Case TileType.FireHQ_CenterLeft : Return My.Resources.iso_FireHQ_CenterLeft
            Case TileType.FireHQ_Center : Return My.Resources.iso_FireHQ_Center
            Case TileType.FireHQ_CenterRight : Return My.Resources.iso_FireHQ_CenterRight
            Case TileType.FireHQ_BottomLeft : Return My.Resources.iso_FireHQ_BottomLeft
            Case TileType.FireHQ_BottomCenter : Return My.Resources.iso_FireHQ_BottomCenter
            Case TileType.FireHQ_BottomRight : Return My.Resources.iso_FireHQ_BottomRight
            ' Fountain, the seventh landmark, begins at place 55, and the eighth begins at 64.
            Case TileType.Fountain_TopLeft : Return My.Resources.iso_Fountain_TopLeft
            Case TileType.Fountain_TopCenter : Return My.Resources.iso_Fountain_TopCenter
            Case TileType.Fountain_TopRight : Return My.Resources.iso_Fountain_TopRight
            Case TileType.Fountain_CenterLeft : Return My.Resources.iso_Fountain_CenterLeft
            Case TileType.Fountain_Center : Return My.Resources.iso_Fountain_Center
            Case TileType.Fountain_CenterRight : Return My.Resources.iso_Fountain_CenterRight
            Case TileType.Fountain_BottomLeft : Return My.Resources.iso_Fountain_BottomLeft
            Case TileType.Fountain_BottomCenter : Return My.Resources.iso_Fountain_BottomCenter
            Case TileType.Fountain_BottomRight : Return My.Resources.iso_Fountain_BottomRight
            Case TileType.MarioStatue_TopLeft : Return My.Resources.iso_MarioStatue_TopLeft
            Case TileType.MarioStatue_TopCenter : Return My.Resources.iso_MarioStatue_TopCenter
            Case TileType.MarioStatue_TopRight : Return My.Resources.iso_MarioStatue_TopRight
            Case TileType.MarioStatue_CenterLeft : Return My.Resources.iso_MarioStatue_CenterLeft
            Case TileType.MarioStatue_Center : Return My.Resources.iso_MarioStatue_Center
            Case TileType.MarioStatue_CenterRight : Return My.Resources.iso_MarioStatue_CenterRight
            Case TileType.MarioStatue_BottomLeft : Return My.Resources.iso_MarioStatue_BottomLeft
            Case TileType.MarioStatue_BottomCenter : Return My.Resources.iso_MarioStatue_BottomCenter
            Case TileType.MarioStatue_BottomRight : Return My.Resources.iso_MarioStatue_BottomRight
            Case TileType.Expo_TopLeft : Return My.Resources.iso_Expo_TopLeft
            Case TileType.Expo_TopCenter : Return My.Resources.iso_Expo_TopCenter
            Case TileType.Expo_TopRight : Return My.Resources.iso_Expo_TopRight
            Case TileType.Expo_CenterLeft : Return My.Resources.iso_Expo_CenterLeft
            Case TileType.Expo_Center : Return My.Resources.iso_Expo_Center
            Case TileType.Expo_CenterRight : Return My.Resources.iso_Expo_CenterRight
            Case TileType.Expo_BottomLeft : Return My.Resources.iso_Expo_BottomLeft
            Case TileType.Expo_BottomCenter : Return My.Resources.iso_Expo_BottomCenter
            Case TileType.Expo_BottomRight : Return My.Resources.iso_Expo_BottomRight
            Case TileType.Windmill_TopLeft : Return My.Resources.iso_Windmill_TopLeft
            Case TileType.Windmill_TopCenter : Return My.Resources.iso_Windmill_TopCenter
            Case TileType.Windmill_TopRight : Return My.Resources.iso_Windmill_TopRight
            Case TileType.Windmill_CenterLeft : Return My.Resources.iso_Windmill_CenterLeft
            Case TileType.Windmill_Center : Return My.Resources.iso_Windmill_Center
            Case TileType.Windmill_CenterRight : Return My.Resources.iso_Windmill_CenterRight
            Case TileType.Windmill_BottomLeft : Return My.Resources.iso_Windmill_BottomLeft
            Case TileType.Windmill_BottomCenter : Return My.Resources.iso_Windmill_BottomCenter
            Case TileType.Windmill_BottomRight : Return My.Resources.iso_Windmill_BottomRight
            ' Library, the eleventh landmark, begins at place 91.
            Case TileType.Library_TopLeft : Return My.Resources.iso_Library_TopLeft
            Case TileType.Library_TopCenter : Return My.Resources.iso_Library_TopCenter
            Case TileType.Library_TopRight : Return My.Resources.iso_Library_TopRight
            Case TileType.Library_CenterLeft : Return My.Resources.iso_Library_CenterLeft
            Case TileType.Library_Center : Return My.Resources.iso_Library_Center
            Case TileType.Library_CenterRight : Return My.Resources.iso_Library_CenterRight
            Case TileType.Library_BottomLeft : Return My.Resources.iso_Library_BottomLeft
            Case TileType.Library_BottomCenter : Return My.Resources.iso_Library_BottomCenter
            Case TileType.Library_BottomRight : Return My.Resources.iso_Library_BottomRight
            Case TileType.LargePark_TopLeft : Return My.Resources.iso_LargePark_TopLeft
            Case TileType.LargePark_TopCenter : Return My.Resources.iso_LargePark_TopCenter
            Case TileType.LargePark_TopRight : Return My.Resources.iso_LargePark_TopRight
            Case TileType.LargePark_CenterLeft : Return My.Resources.iso_LargePark_CenterLeft
            Case TileType.LargePark_Center : Return My.Resources.iso_LargePark_Center
            Case TileType.LargePark_CenterRight : Return My.Resources.iso_LargePark_CenterRight
            Case TileType.LargePark_BottomLeft : Return My.Resources.iso_LargePark_BottomLeft
            Case TileType.LargePark_BottomCenter : Return My.Resources.iso_LargePark_BottomCenter
            Case TileType.LargePark_BottomRight : Return My.Resources.iso_LargePark_BottomRight
            ' TrainStation, the thirteenth, begins at place 109 and ends at 117, the last landmark
            ' Case.
            Case TileType.TrainStation_TopLeft : Return My.Resources.iso_TrainStation_TopLeft
            Case TileType.TrainStation_TopCenter : Return My.Resources.iso_TrainStation_TopCenter
            Case TileType.TrainStation_TopRight : Return My.Resources.iso_TrainStation_TopRight
            Case TileType.TrainStation_CenterLeft : Return My.Resources.iso_TrainStation_CenterLeft
            Case TileType.TrainStation_Center : Return My.Resources.iso_TrainStation_Center
            Case TileType.TrainStation_CenterRight : Return My.Resources.iso_TrainStation_CenterRight
            Case TileType.TrainStation_BottomLeft : Return My.Resources.iso_TrainStation_BottomLeft
            Case TileType.TrainStation_BottomCenter : Return My.Resources.iso_TrainStation_BottomCenter
            Case TileType.TrainStation_BottomRight : Return My.Resources.iso_TrainStation_BottomRight
            ' The drawbridge has two Clear pieces, A and B, then four EW pieces and four NS pieces
            ' named by corner. The NS block lists its Bottom pieces before its Top pieces, while
            ' the EW block alternates Top and Bottom. This order has no effect, because each Case
            ' matches a different member.
            Case TileType.Road_DrawbridgeClear_A : Return My.Resources.iso_Road_DrawbridgeClear_A
            Case TileType.Road_DrawbridgeClear_B : Return My.Resources.iso_Road_DrawbridgeClear_B
            ' The EW pieces are listed column by column: the two Left pieces first, then the two
            ' Right pieces.
            Case TileType.Road_DrawbridgeEW_TopLeft : Return My.Resources.iso_Road_DrawbridgeEW_TopLeft
            Case TileType.Road_DrawbridgeEW_BottomLeft : Return My.Resources.iso_Road_DrawbridgeEW_BottomLeft
            Case TileType.Road_DrawbridgeEW_TopRight : Return My.Resources.iso_Road_DrawbridgeEW_TopRight
            Case TileType.Road_DrawbridgeEW_BottomRight : Return My.Resources.iso_Road_DrawbridgeEW_BottomRight
            ' Each of the eight directional drawbridge members returns its own resource, so the EW
            ' and NS pieces are drawn from separate images.
            Case TileType.Road_DrawbridgeNS_BottomLeft : Return My.Resources.iso_Road_DrawbridgeNS_BottomLeft
            Case TileType.Road_DrawbridgeNS_BottomRight : Return My.Resources.iso_Road_DrawbridgeNS_BottomRight
            Case TileType.Road_DrawbridgeNS_TopLeft : Return My.Resources.iso_Road_DrawbridgeNS_TopLeft
            Case TileType.Road_DrawbridgeNS_TopRight : Return My.Resources.iso_Road_DrawbridgeNS_TopRight
            ' Fallout and FloodedLand are single tiles, each with its own sprite.
            Case TileType.Fallout : Return My.Resources.iso_Fallout
            Case TileType.FloodedLand : Return My.Resources.iso_FloodedLand
            ' The domed stadium uses the same four-by-four naming as the open stadium but has its
            ' own 16 sprites, so the two stadiums can differ at every position.
            Case TileType.StadiumDomed_TopLeft : Return My.Resources.iso_StadiumDomed_TopLeft
            Case TileType.StadiumDomed_TopCenterL : Return My.Resources.iso_StadiumDomed_TopCenterL
            Case TileType.StadiumDomed_TopCenterR : Return My.Resources.iso_StadiumDomed_TopCenterR
            Case TileType.StadiumDomed_TopRight : Return My.Resources.iso_StadiumDomed_TopRight
            Case TileType.StadiumDomed_UpperLeft : Return My.Resources.iso_StadiumDomed_UpperLeft
            Case TileType.StadiumDomed_UpperCenterL : Return My.Resources.iso_StadiumDomed_UpperCenterL
            Case TileType.StadiumDomed_UpperCenterR : Return My.Resources.iso_StadiumDomed_UpperCenterR
            Case TileType.StadiumDomed_UpperRight : Return My.Resources.iso_StadiumDomed_UpperRight
            Case TileType.StadiumDomed_LowerLeft : Return My.Resources.iso_StadiumDomed_LowerLeft
            Case TileType.StadiumDomed_LowerCenterL : Return My.Resources.iso_StadiumDomed_LowerCenterL
            Case TileType.StadiumDomed_LowerCenterR : Return My.Resources.iso_StadiumDomed_LowerCenterR
            Case TileType.StadiumDomed_LowerRight : Return My.Resources.iso_StadiumDomed_LowerRight
            Case TileType.StadiumDomed_BottomLeft : Return My.Resources.iso_StadiumDomed_BottomLeft
            Case TileType.StadiumDomed_BottomCenterL : Return My.Resources.iso_StadiumDomed_BottomCenterL
            Case TileType.StadiumDomed_BottomCenterR : Return My.Resources.iso_StadiumDomed_BottomCenterR
            Case TileType.StadiumDomed_BottomRight : Return My.Resources.iso_StadiumDomed_BottomRight
            ' For both Residential and Commercial, the TopEW and TopNS groups each have two
            ' halves: WestHalf and EastHalf, or NorthHalf and SouthHalf. Each half is a full
            ' three-by-three set with its own sprites. That is 36 members per zone and 72 in
            ' total.
            Case TileType.Residential_TopEW_WestHalf_TopLeft : Return My.Resources.iso_Residential_TopEW_WestHalf_TopLeft
            Case TileType.Residential_TopEW_WestHalf_TopCenter : Return My.Resources.iso_Residential_TopEW_WestHalf_TopCenter
            Case TileType.Residential_TopEW_WestHalf_TopRight : Return My.Resources.iso_Residential_TopEW_WestHalf_TopRight
            Case TileType.Residential_TopEW_WestHalf_CenterLeft : Return My.Resources.iso_Residential_TopEW_WestHalf_CenterLeft
            Case TileType.Residential_TopEW_WestHalf_Center : Return My.Resources.iso_Residential_TopEW_WestHalf_Center
            Case TileType.Residential_TopEW_WestHalf_CenterRight : Return My.Resources.iso_Residential_TopEW_WestHalf_CenterRight
            Case TileType.Residential_TopEW_WestHalf_BottomLeft : Return My.Resources.iso_Residential_TopEW_WestHalf_BottomLeft
            Case TileType.Residential_TopEW_WestHalf_BottomCenter : Return My.Resources.iso_Residential_TopEW_WestHalf_BottomCenter
            Case TileType.Residential_TopEW_WestHalf_BottomRight : Return My.Resources.iso_Residential_TopEW_WestHalf_BottomRight
            Case TileType.Residential_TopEW_EastHalf_TopLeft : Return My.Resources.iso_Residential_TopEW_EastHalf_TopLeft
            Case TileType.Residential_TopEW_EastHalf_TopCenter : Return My.Resources.iso_Residential_TopEW_EastHalf_TopCenter
            Case TileType.Residential_TopEW_EastHalf_TopRight : Return My.Resources.iso_Residential_TopEW_EastHalf_TopRight
            Case TileType.Residential_TopEW_EastHalf_CenterLeft : Return My.Resources.iso_Residential_TopEW_EastHalf_CenterLeft
            Case TileType.Residential_TopEW_EastHalf_Center : Return My.Resources.iso_Residential_TopEW_EastHalf_Center
            Case TileType.Residential_TopEW_EastHalf_CenterRight : Return My.Resources.iso_Residential_TopEW_EastHalf_CenterRight
            Case TileType.Residential_TopEW_EastHalf_BottomLeft : Return My.Resources.iso_Residential_TopEW_EastHalf_BottomLeft
            Case TileType.Residential_TopEW_EastHalf_BottomCenter : Return My.Resources.iso_Residential_TopEW_EastHalf_BottomCenter
            Case TileType.Residential_TopEW_EastHalf_BottomRight : Return My.Resources.iso_Residential_TopEW_EastHalf_BottomRight
            ' The NorthHalf block starts at place 9 × 2 + 1 = 19 of the 36 residential TopEW and
            ' TopNS members.
            Case TileType.Residential_TopNS_NorthHalf_TopLeft : Return My.Resources.iso_Residential_TopNS_NorthHalf_TopLeft
            Case TileType.Residential_TopNS_NorthHalf_TopCenter : Return My.Resources.iso_Residential_TopNS_NorthHalf_TopCenter
            Case TileType.Residential_TopNS_NorthHalf_TopRight : Return My.Resources.iso_Residential_TopNS_NorthHalf_TopRight
            Case TileType.Residential_TopNS_NorthHalf_CenterLeft : Return My.Resources.iso_Residential_TopNS_NorthHalf_CenterLeft
            Case TileType.Residential_TopNS_NorthHalf_Center : Return My.Resources.iso_Residential_TopNS_NorthHalf_Center
            Case TileType.Residential_TopNS_NorthHalf_CenterRight : Return My.Resources.iso_Residential_TopNS_NorthHalf_CenterRight
            Case TileType.Residential_TopNS_NorthHalf_BottomLeft : Return My.Resources.iso_Residential_TopNS_NorthHalf_BottomLeft
            Case TileType.Residential_TopNS_NorthHalf_BottomCenter : Return My.Resources.iso_Residential_TopNS_NorthHalf_BottomCenter
            Case TileType.Residential_TopNS_NorthHalf_BottomRight : Return My.Resources.iso_Residential_TopNS_NorthHalf_BottomRight
            ' The SouthHalf block starts at place 28 and ends at 36 with SouthHalf_BottomRight.
            Case TileType.Residential_TopNS_SouthHalf_TopLeft : Return My.Resources.iso_Residential_TopNS_SouthHalf_TopLeft
            Case TileType.Residential_TopNS_SouthHalf_TopCenter : Return My.Resources.iso_Residential_TopNS_SouthHalf_TopCenter
            Case TileType.Residential_TopNS_SouthHalf_TopRight : Return My.Resources.iso_Residential_TopNS_SouthHalf_TopRight
            Case TileType.Residential_TopNS_SouthHalf_CenterLeft : Return My.Resources.iso_Residential_TopNS_SouthHalf_CenterLeft
            Case TileType.Residential_TopNS_SouthHalf_Center : Return My.Resources.iso_Residential_TopNS_SouthHalf_Center
            Case TileType.Residential_TopNS_SouthHalf_CenterRight : Return My.Resources.iso_Residential_TopNS_SouthHalf_CenterRight
            Case TileType.Residential_TopNS_SouthHalf_BottomLeft : Return My.Resources.iso_Residential_TopNS_SouthHalf_BottomLeft
            Case TileType.Residential_TopNS_SouthHalf_BottomCenter : Return My.Resources.iso_Residential_TopNS_SouthHalf_BottomCenter
            Case TileType.Residential_TopNS_SouthHalf_BottomRight : Return My.Resources.iso_Residential_TopNS_SouthHalf_BottomRight
            ' This Commercial set follows the same four-half, nine-position layout as the
            ' Residential set just above.
            Case TileType.Commercial_TopEW_WestHalf_TopLeft : Return My.Resources.iso_Commercial_TopEW_WestHalf_TopLeft
            Case TileType.Commercial_TopEW_WestHalf_TopCenter : Return My.Resources.iso_Commercial_TopEW_WestHalf_TopCenter
            Case TileType.Commercial_TopEW_WestHalf_TopRight : Return My.Resources.iso_Commercial_TopEW_WestHalf_TopRight
            Case TileType.Commercial_TopEW_WestHalf_CenterLeft : Return My.Resources.iso_Commercial_TopEW_WestHalf_CenterLeft
            Case TileType.Commercial_TopEW_WestHalf_Center : Return My.Resources.iso_Commercial_TopEW_WestHalf_Center
            Case TileType.Commercial_TopEW_WestHalf_CenterRight : Return My.Resources.iso_Commercial_TopEW_WestHalf_CenterRight
            Case TileType.Commercial_TopEW_WestHalf_BottomLeft : Return My.Resources.iso_Commercial_TopEW_WestHalf_BottomLeft
            Case TileType.Commercial_TopEW_WestHalf_BottomCenter : Return My.Resources.iso_Commercial_TopEW_WestHalf_BottomCenter
            Case TileType.Commercial_TopEW_WestHalf_BottomRight : Return My.Resources.iso_Commercial_TopEW_WestHalf_BottomRight
            Case TileType.Commercial_TopEW_EastHalf_TopLeft : Return My.Resources.iso_Commercial_TopEW_EastHalf_TopLeft
            Case TileType.Commercial_TopEW_EastHalf_TopCenter : Return My.Resources.iso_Commercial_TopEW_EastHalf_TopCenter
            Case TileType.Commercial_TopEW_EastHalf_TopRight : Return My.Resources.iso_Commercial_TopEW_EastHalf_TopRight
            Case TileType.Commercial_TopEW_EastHalf_CenterLeft : Return My.Resources.iso_Commercial_TopEW_EastHalf_CenterLeft
            Case TileType.Commercial_TopEW_EastHalf_Center : Return My.Resources.iso_Commercial_TopEW_EastHalf_Center
            Case TileType.Commercial_TopEW_EastHalf_CenterRight : Return My.Resources.iso_Commercial_TopEW_EastHalf_CenterRight
            Case TileType.Commercial_TopEW_EastHalf_BottomLeft : Return My.Resources.iso_Commercial_TopEW_EastHalf_BottomLeft
            Case TileType.Commercial_TopEW_EastHalf_BottomCenter : Return My.Resources.iso_Commercial_TopEW_EastHalf_BottomCenter
            Case TileType.Commercial_TopEW_EastHalf_BottomRight : Return My.Resources.iso_Commercial_TopEW_EastHalf_BottomRight
            ' Commercial_TopNS_NorthHalf_TopLeft is place 9 × 2 + 1 = 19 in the commercial block,
            ' the same place as its residential counterpart, so the two blocks line up Case for
            ' Case.
            Case TileType.Commercial_TopNS_NorthHalf_TopLeft : Return My.Resources.iso_Commercial_TopNS_NorthHalf_TopLeft
            Case TileType.Commercial_TopNS_NorthHalf_TopCenter : Return My.Resources.iso_Commercial_TopNS_NorthHalf_TopCenter
            Case TileType.Commercial_TopNS_NorthHalf_TopRight : Return My.Resources.iso_Commercial_TopNS_NorthHalf_TopRight
            Case TileType.Commercial_TopNS_NorthHalf_CenterLeft : Return My.Resources.iso_Commercial_TopNS_NorthHalf_CenterLeft
            Case TileType.Commercial_TopNS_NorthHalf_Center : Return My.Resources.iso_Commercial_TopNS_NorthHalf_Center
            Case TileType.Commercial_TopNS_NorthHalf_CenterRight : Return My.Resources.iso_Commercial_TopNS_NorthHalf_CenterRight
            Case TileType.Commercial_TopNS_NorthHalf_BottomLeft : Return My.Resources.iso_Commercial_TopNS_NorthHalf_BottomLeft
            Case TileType.Commercial_TopNS_NorthHalf_BottomCenter : Return My.Resources.iso_Commercial_TopNS_NorthHalf_BottomCenter
            Case TileType.Commercial_TopNS_NorthHalf_BottomRight : Return My.Resources.iso_Commercial_TopNS_NorthHalf_BottomRight
            Case TileType.Commercial_TopNS_SouthHalf_TopLeft : Return My.Resources.iso_Commercial_TopNS_SouthHalf_TopLeft
            Case TileType.Commercial_TopNS_SouthHalf_TopCenter : Return My.Resources.iso_Commercial_TopNS_SouthHalf_TopCenter
            Case TileType.Commercial_TopNS_SouthHalf_TopRight : Return My.Resources.iso_Commercial_TopNS_SouthHalf_TopRight
            Case TileType.Commercial_TopNS_SouthHalf_CenterLeft : Return My.Resources.iso_Commercial_TopNS_SouthHalf_CenterLeft
            Case TileType.Commercial_TopNS_SouthHalf_Center : Return My.Resources.iso_Commercial_TopNS_SouthHalf_Center
            Case TileType.Commercial_TopNS_SouthHalf_CenterRight : Return My.Resources.iso_Commercial_TopNS_SouthHalf_CenterRight
            Case TileType.Commercial_TopNS_SouthHalf_BottomLeft : Return My.Resources.iso_Commercial_TopNS_SouthHalf_BottomLeft
            Case TileType.Commercial_TopNS_SouthHalf_BottomCenter : Return My.Resources.iso_Commercial_TopNS_SouthHalf_BottomCenter
            ' This is the 36th member of the commercial block and the last named Case. Any value
            ' not matched by now falls through to Case Else.
            Case TileType.Commercial_TopNS_SouthHalf_BottomRight : Return My.Resources.iso_Commercial_TopNS_SouthHalf_BottomRight
            ' Every TileType value without its own Case lands here. That includes a newly added
            ' enum member and an integer cast to TileType that matches no named member. Without
            ' this branch, execution would run past End Select to End Function, and VB would
            ' return Nothing, giving callers a null image to draw. The blank bitmap is always 32
            ' pixels wide and 80 tall, whatever type was asked for. It is built fresh on each call
            ' rather than read from resources, and it uses the default 32-bit ARGB format, so its
            ' untouched pixels are fully transparent. A new tile type therefore draws as empty
            ' space, with no error, until a Case for it is added above.
            Case Else
                'Just return an empty sprite
                Return New System.Drawing.Bitmap(32, 80)
        End Select
    End Function

#End Region

End Class
