Imports System.Drawing.Imaging

Partial Public Class Components

#Region "Analysis"

    'This sub is used to assign the appropriate analysis tile to a given zone location on the map
    Friend Shared Function GetAnalysisTileImage(ByVal typ As TileType) As Bitmap
        ' Select Case tests the Case lines in order and takes the first match. Visual Basic does
        ' not reject a value listed twice, so a later duplicate of a value would never be reached.
        ' The Region blocks only group the cases and do not change how they match. Every Case
        ' returns at once, so nothing runs after a match.
        Select Case typ
#Region "Basic Terrain"
            ' All nineteen water kinds, open water and every coast direction in the A and B sets,
            ' use the one water picture, so coast shape is not shown.
            Case TileType.Water_NoCoast_A : Return My.Resources.als_Water
            ' The colon joins two statements on one line, so each line in this list is a whole
            ' Case block whose only statement is its Return. A second statement placed after the
            ' Return on the same line would never run, because control leaves the function at the
            ' Return.
            Case TileType.Water_NoCoast_B : Return My.Resources.als_Water
            ' Only open water has a C variant; the coast kinds come in A and B sets alone. That
            ' gives 3 open-water kinds plus 8 A coasts plus 8 B coasts, which makes the 19 water
            ' Cases. Because the function is Shared and reads no state, the same typ always takes
            ' the same branch.
            Case TileType.Water_NoCoast_C : Return My.Resources.als_Water
            ' The coast directions in each set run NW, N, NE, W, E, SW, S, SE, which is reading
            ' order around a centre that is left out. Every one of them returns als_Water, so
            ' reordering or regrouping these lines has no effect on any result.
            Case TileType.Water_CoastNW_A : Return My.Resources.als_Water
            Case TileType.Water_CoastN_A : Return My.Resources.als_Water
            Case TileType.Water_CoastNE_A : Return My.Resources.als_Water
            ' West and east coasts sit next to each other in the list, where the missing centre
            ' slot would be. Since the picture is the same, the gap in the sequence has no effect
            ' here.
            Case TileType.Water_CoastW_A : Return My.Resources.als_Water
            Case TileType.Water_CoastE_A : Return My.Resources.als_Water
            Case TileType.Water_CoastSW_A : Return My.Resources.als_Water
            Case TileType.Water_CoastS_A : Return My.Resources.als_Water
            ' CoastSE_A closes the A set of eight coasts. A coast kind left out of this list would
            ' not fall back to water. It would reach Case Else and show as an empty 8 by 8 image
            ' in the middle of the sea.
            Case TileType.Water_CoastSE_A : Return My.Resources.als_Water
            ' The B set repeats the A directions in the same order. To show coast shape, some of
            ' these sixteen coast Cases would have to point at new resources while the three
            ' open-water kinds stay on als_Water. No other part of the Select Case would need to
            ' change.
            Case TileType.Water_CoastNW_B : Return My.Resources.als_Water
            Case TileType.Water_CoastN_B : Return My.Resources.als_Water
            Case TileType.Water_CoastNE_B : Return My.Resources.als_Water
            ' As in the A set, CoastW_B is followed directly by CoastE_B. The two sets line up
            ' entry for entry, which makes a missing direction easy to spot by comparing them.
            Case TileType.Water_CoastW_B : Return My.Resources.als_Water
            Case TileType.Water_CoastE_B : Return My.Resources.als_Water
            Case TileType.Water_CoastSW_B : Return My.Resources.als_Water
            Case TileType.Water_CoastS_B : Return My.Resources.als_Water
            ' CoastSE_B is the last water kind in this region, but not the last Case that returns
            ' water. The two over-water power line kinds and all ten drawbridge kinds also return
            ' als_Water, so 19 + 2 + 10 = 31 Cases lead to this one resource.
            Case TileType.Water_CoastSE_B : Return My.Resources.als_Water

            ' Forest edge direction and the A/B set are dropped. All eighteen forest kinds, edge
            ' or interior, use the one forest picture.
            Case TileType.Forest_EdgeNW_A : Return My.Resources.als_Forest
            ' Each forest set runs NW, N, NE, W, then NoEdge, then E, SW, S, SE. That is the
            ' reading order of a 3 by 3 block with the interior kind in the middle slot. Water
            ' lists its no-coast kinds first instead. Because every forest Case returns the same
            ' picture, the order has no effect.
            Case TileType.Forest_EdgeN_A : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeNE_A : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeW_A : Return My.Resources.als_Forest
            ' Forest_NoEdge_A is fifth of the nine in the A set. Counting reading order from 0 as
            ' row times 3 plus column, that is index 1 × 3 + 1 = 4. Forest has no C variant, so
            ' the total is 9 + 9 = 18 Cases.
            Case TileType.Forest_NoEdge_A : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeE_A : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeSW_A : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeS_A : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeSE_A : Return My.Resources.als_Forest
            ' The B set starts here and mirrors the A set line for line. A forest kind missing
            ' from either set would reach Case Else, so a single empty 8 by 8 tile would appear
            ' inside an otherwise even forest area.
            Case TileType.Forest_EdgeNW_B : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeN_B : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeNE_B : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeW_B : Return My.Resources.als_Forest
            ' Forest_NoEdge_B keeps the middle slot in the B set. To give interior forest its own
            ' picture, only the two NoEdge Cases would have to change; the sixteen edge Cases
            ' could stay on als_Forest.
            Case TileType.Forest_NoEdge_B : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeE_B : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeSW_B : Return My.Resources.als_Forest
            Case TileType.Forest_EdgeS_B : Return My.Resources.als_Forest
            ' EdgeSE_B ends the forest kinds. All of them resolve to the single als_Forest
            ' property, so the outline of a forest in this view comes only from which neighbouring
            ' tiles are forest as well.
            Case TileType.Forest_EdgeSE_B : Return My.Resources.als_Forest

            ' A small park shows the same whether or not it has a tree.
            Case TileType.SmallPark_NoTree : Return My.Resources.als_SmallPark
            ' The small park returns als_SmallPark with or without its tree, so the tree variant
            ' makes no difference here. Each small park is a single tile with no position suffix.
            ' The large park further down is different: it takes nine Cases on the shared
            ' als_Present set.
            Case TileType.SmallPark_Tree : Return My.Resources.als_SmallPark
#End Region

#Region "Roads"
            ' Every road kind, including over water, under a power line and at every traffic
            ' level, uses the shared road/rail picture. That makes direction, corner, tee and
            ' crossing shape look alike here, and a road looks the same as a rail line. From here
            ' through the end of the region there are forty-five road kinds.
            Case TileType.Road_LineEW_Water : Return My.Resources.als_RoadRail
            ' Road_LineNS_Water pairs with Road_LineEW_Water just above. Both return the road/rail
            ' picture, so a plain road across water covers the water under it in this view.
            Case TileType.Road_LineNS_Water : Return My.Resources.als_RoadRail
            ' Plain EW and NS road lines differ only in direction. This view drops direction along
            ' with every other detail of road shape.
            Case TileType.Road_LineEW : Return My.Resources.als_RoadRail
            Case TileType.Road_LineNS : Return My.Resources.als_RoadRail
            ' The four corners are listed SW, NW, NE, SE. Because they share one picture, the
            ' order of these lines does not matter. The shape of a junction shows only through
            ' which neighbouring tiles are also road or rail.
            Case TileType.Road_CornerSW : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerNW : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerNE : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerSE : Return My.Resources.als_RoadRail
            ' The tees are listed S, W, N, E. Like the corners, all four return als_RoadRail, so a
            ' tee looks the same as a straight piece until its neighbours are taken into account.
            Case TileType.Road_TeeS : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeW : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeN : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeE : Return My.Resources.als_RoadRail
            ' The four-way crossing also returns als_RoadRail. A crossing tile therefore looks the
            ' same as a straight road tile, and only the road tiles on all four sides show that it
            ' is a crossing.
            Case TileType.Road_4WayCross : Return My.Resources.als_RoadRail
            ' A road under a power line is listed here as a road kind and shows as road. Power
            ' line kinds themselves appear only twice in this function, both over water, and those
            ' show as water.
            Case TileType.Road_LineEW_PowerLine : Return My.Resources.als_RoadRail
            Case TileType.Road_LineNS_PowerLine : Return My.Resources.als_RoadRail
            ' The low-traffic set repeats the plain road set kind for kind with the same picture,
            ' so traffic level is not shown.
            Case TileType.Road_LineEW_Water_LowTraffic : Return My.Resources.als_RoadRail
            ' Low-traffic roads over water follow the same rule as plain ones and show as road,
            ' not water. The low-traffic set keeps the order of the plain set, so the nth entry
            ' here corresponds to the nth entry there. That makes a missing kind easy to spot.
            Case TileType.Road_LineNS_Water_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_LineEW_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_LineNS_LowTraffic : Return My.Resources.als_RoadRail
            ' The low-traffic corners repeat the plain order SW, NW, NE, SE. Any of them left out
            ' would draw as an empty 8 by 8 square in the middle of a road network.
            Case TileType.Road_CornerSW_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerNW_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerNE_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerSE_LowTraffic : Return My.Resources.als_RoadRail
            ' The low-traffic tees also keep the S, W, N, E order of the plain set.
            Case TileType.Road_TeeS_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeW_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeN_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeE_LowTraffic : Return My.Resources.als_RoadRail
            ' The low-traffic four-way crossing sits in the same slot as the plain one, thirteenth
            ' of fifteen, just before the two power line kinds.
            Case TileType.Road_4WayCross_LowTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_LineEW_PowerLine_LowTraffic : Return My.Resources.als_RoadRail
            ' This ends the low-traffic set at fifteen Cases: 2 over water, 2 straight, 4 corners,
            ' 4 tees, 1 crossing and 2 under power lines. That is the same make-up as the plain
            ' set above it.
            Case TileType.Road_LineNS_PowerLine_LowTraffic : Return My.Resources.als_RoadRail
            ' The high-traffic set does the same. Fifteen plain, fifteen low-traffic and fifteen
            ' high-traffic kinds make up the forty-five road Cases.
            Case TileType.Road_LineEW_Water_HighTraffic : Return My.Resources.als_RoadRail
            ' High-traffic roads over water follow the plain rule too. To make traffic visible,
            ' the forty-five road Cases could be split into their three sets of fifteen, each set
            ' pointing at its own resource. Nothing else in this function depends on them.
            Case TileType.Road_LineNS_Water_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_LineEW_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_LineNS_HighTraffic : Return My.Resources.als_RoadRail
            ' The high-traffic corners begin here in the usual SW, NW, NE, SE order.
            Case TileType.Road_CornerSW_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerNW_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerNE_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_CornerSE_HighTraffic : Return My.Resources.als_RoadRail
            ' The high-traffic tees keep the S, W, N, E order used by the other two sets.
            Case TileType.Road_TeeS_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeW_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeN_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_TeeE_HighTraffic : Return My.Resources.als_RoadRail
            ' The high-traffic crossing is the thirteenth entry of its set, matching the crossings
            ' in the plain and low-traffic sets.
            Case TileType.Road_4WayCross_HighTraffic : Return My.Resources.als_RoadRail
            Case TileType.Road_LineEW_PowerLine_HighTraffic : Return My.Resources.als_RoadRail
            ' This is the last road Case in the Roads region: 15 plain, 15 low and 15 high, every
            ' one on als_RoadRail. Road kinds appear again under Draw Bridge, where they return
            ' als_Water instead.
            Case TileType.Road_LineNS_PowerLine_HighTraffic : Return My.Resources.als_RoadRail
#End Region

#Region "Power Lines"
            ' Only these two over-water power line kinds are listed, and they map to water, so a
            ' power line crossing water does not show in this view. Any other power line kind has
            ' no Case and falls through to the blank image.
            Case TileType.PowerLine_LineEW_Water : Return My.Resources.als_Water
            ' Only the two straight over-water directions are listed. This region has no corners,
            ' tees or crossings, so these two lines are all of it.
            Case TileType.PowerLine_LineNS_Water : Return My.Resources.als_Water
#End Region

#Region "Rail"
            ' Rail uses the same picture as road, including rail over water and rail under a power
            ' line, so the two networks appear as one in this view.
            Case TileType.Rail_LineEW_PowerLine : Return My.Resources.als_RoadRail
            ' Rail is listed with the power line kinds first, then water, then the plain shapes.
            ' That order differs from the roads. Select Case only needs each value to appear once,
            ' so the difference has no effect.
            Case TileType.Rail_LineNS_PowerLine : Return My.Resources.als_RoadRail
            ' Rail over water behaves like road over water: both return als_RoadRail, so the water
            ' below is not drawn in this view.
            Case TileType.Rail_LineEW_Water : Return My.Resources.als_RoadRail
            Case TileType.Rail_LineNS_Water : Return My.Resources.als_RoadRail
            ' The plain rail lines come after the power line and water kinds, but they lead to the
            ' same picture.
            Case TileType.Rail_LineEW : Return My.Resources.als_RoadRail
            Case TileType.Rail_LineNS : Return My.Resources.als_RoadRail
            ' The rail corners use the road order SW, NW, NE, SE. A rail corner and a road corner
            ' at the same spot would look identical here.
            Case TileType.Rail_CornerSW : Return My.Resources.als_RoadRail
            Case TileType.Rail_CornerNW : Return My.Resources.als_RoadRail
            Case TileType.Rail_CornerNE : Return My.Resources.als_RoadRail
            Case TileType.Rail_CornerSE : Return My.Resources.als_RoadRail
            ' The rail tees keep the S, W, N, E order of the road tees.
            Case TileType.Rail_TeeS : Return My.Resources.als_RoadRail
            Case TileType.Rail_TeeW : Return My.Resources.als_RoadRail
            Case TileType.Rail_TeeN : Return My.Resources.als_RoadRail
            Case TileType.Rail_TeeE : Return My.Resources.als_RoadRail
            ' With the crossing, rail has fifteen kinds of the same make-up as a road set: 2 under
            ' power lines, 2 over water, 2 straight, 4 corners, 4 tees and 1 crossing.
            Case TileType.Rail_4WayCross : Return My.Resources.als_RoadRail
            ' A rail line crossing a road maps to the same shared picture, so the crossing point
            ' is not marked.
            Case TileType.Rail_LineEW_Road : Return My.Resources.als_RoadRail
            ' With the two road-crossing kinds, rail has seventeen Cases. Rail has no traffic
            ' levels in this list, so it is not repeated three times the way road is.
            Case TileType.Rail_LineNS_Road : Return My.Resources.als_RoadRail
#End Region

#Region "Residential"
            ' Unlike terrain and roads, a 3 by 3 zone block gives each of its nine positions its
            ' own picture, so the block is drawn as one larger image. The names give row then
            ' column, from TopLeft to BottomRight. Pointing a Case at the wrong position's
            ' resource scrambles the block rather than just recolouring one tile.
            Case TileType.Residential_Undeveloped_TopLeft : Return My.Resources.als_Residential_Undeveloped_TopLeft
            ' Counting positions from 0 in reading order as row times 3 plus column, TopCenter is
            ' 0 × 3 + 1 = 1 and BottomRight is 2 × 3 + 2 = 8. Every nine-image set below lists its
            ' positions in this same order.
            Case TileType.Residential_Undeveloped_TopCenter : Return My.Resources.als_Residential_Undeveloped_TopCenter
            ' TopRight is index 0 × 3 + 2 = 2, the end of the first row.
            Case TileType.Residential_Undeveloped_TopRight : Return My.Resources.als_Residential_Undeveloped_TopRight
            ' CenterLeft starts the middle row at index 1 × 3 + 0 = 3.
            Case TileType.Residential_Undeveloped_CenterLeft : Return My.Resources.als_Residential_Undeveloped_CenterLeft
            ' Center is index 4. It is the only position whose four neighbours all belong to the
            ' same block.
            Case TileType.Residential_Undeveloped_Center : Return My.Resources.als_Residential_Undeveloped_Center
            Case TileType.Residential_Undeveloped_CenterRight : Return My.Resources.als_Residential_Undeveloped_CenterRight
            ' BottomLeft starts the last row at index 2 × 3 + 0 = 6.
            Case TileType.Residential_Undeveloped_BottomLeft : Return My.Resources.als_Residential_Undeveloped_BottomLeft
            Case TileType.Residential_Undeveloped_BottomCenter : Return My.Resources.als_Residential_Undeveloped_BottomCenter
            ' BottomRight, index 8, closes the undeveloped set. These nine resources are all
            ' distinct, so an undeveloped block keeps its 3 by 3 layout in this view even though
            ' nothing is built on it.
            Case TileType.Residential_Undeveloped_BottomRight : Return My.Resources.als_Residential_Undeveloped_BottomRight

            ' Stage 0 houses are single tiles with no position part. All twelve kinds, across Low,
            ' Mid, Upper and High and the A, B and C variants, use the one house picture.
            Case TileType.Residential_Stage0LowHouse_A : Return My.Resources.als_Residential_House
            ' Stage 0 houses are the only residential kinds with no position. Each adds one Case,
            ' where a staged density adds nine. Three variants at each of four densities give 3 ×
            ' 4 = 12 Cases.
            Case TileType.Residential_Stage0LowHouse_B : Return My.Resources.als_Residential_House
            Case TileType.Residential_Stage0LowHouse_C : Return My.Resources.als_Residential_House
            ' The Mid houses repeat the A, B, C pattern. They also return als_Residential_House,
            ' so density does not show at stage 0.
            Case TileType.Residential_Stage0MidHouse_A : Return My.Resources.als_Residential_House
            Case TileType.Residential_Stage0MidHouse_B : Return My.Resources.als_Residential_House
            Case TileType.Residential_Stage0MidHouse_C : Return My.Resources.als_Residential_House
            ' The Upper houses follow the same three-variant pattern on the same picture.
            Case TileType.Residential_Stage0UpperHouse_A : Return My.Resources.als_Residential_House
            Case TileType.Residential_Stage0UpperHouse_B : Return My.Resources.als_Residential_House
            Case TileType.Residential_Stage0UpperHouse_C : Return My.Resources.als_Residential_House
            ' The High houses are the last density at stage 0. Changing als_Residential_House
            ' would change all twelve house kinds at once.
            Case TileType.Residential_Stage0HighHouse_A : Return My.Resources.als_Residential_House
            Case TileType.Residential_Stage0HighHouse_B : Return My.Resources.als_Residential_House
            ' Adding up the undeveloped set, these 12 houses, the 144 staged Cases and the 18
            ' school and hospital Cases gives 9 + 12 + 144 + 18 = 183 residential Cases.
            Case TileType.Residential_Stage0HighHouse_C : Return My.Resources.als_Residential_House

            ' From stage 1 up, each residential stage and density pair has its own nine-image set.
            ' Residential runs stages 1 to 4 at four densities, so there are sixteen sets of nine,
            ' or 144 Cases. For each set, the nine resources must follow the same position order
            ' as the tile names.
            Case TileType.Residential_Stage1Low_TopLeft : Return My.Resources.als_Residential_Stage1Low_TopLeft
            ' Inside every staged set the resource name is the tile name with als_ in front. For
            ' example, Residential_Stage1Low_TopCenter leads to
            ' als_Residential_Stage1Low_TopCenter. A line that points at a wrong but existing
            ' resource still compiles, so comparing the two names is how to catch a slip.
            Case TileType.Residential_Stage1Low_TopCenter : Return My.Resources.als_Residential_Stage1Low_TopCenter
            Case TileType.Residential_Stage1Low_TopRight : Return My.Resources.als_Residential_Stage1Low_TopRight
            Case TileType.Residential_Stage1Low_CenterLeft : Return My.Resources.als_Residential_Stage1Low_CenterLeft
            ' The Center of Stage 1 Low is the fifth Case of its set, index 4, like the Center of
            ' every nine-image set.
            Case TileType.Residential_Stage1Low_Center : Return My.Resources.als_Residential_Stage1Low_Center
            Case TileType.Residential_Stage1Low_CenterRight : Return My.Resources.als_Residential_Stage1Low_CenterRight
            Case TileType.Residential_Stage1Low_BottomLeft : Return My.Resources.als_Residential_Stage1Low_BottomLeft
            Case TileType.Residential_Stage1Low_BottomCenter : Return My.Resources.als_Residential_Stage1Low_BottomCenter
            ' BottomRight completes Stage 1 Low, the first of the sixteen residential staged sets.
            ' The sets run one density at a time, stages 1 to 4 within each density.
            Case TileType.Residential_Stage1Low_BottomRight : Return My.Resources.als_Residential_Stage1Low_BottomRight

            ' Stage 2 Low is the second of the sixteen sets. Counting sets from 1 as density index
            ' times 4 plus stage, with Low 0, Mid 1, Upper 2 and High 3, it is 0 × 4 + 2 = 2. Its
            ' Cases are the 10th to 18th of the 144 staged residential Cases.
            Case TileType.Residential_Stage2Low_TopLeft : Return My.Resources.als_Residential_Stage2Low_TopLeft
            Case TileType.Residential_Stage2Low_TopCenter : Return My.Resources.als_Residential_Stage2Low_TopCenter
            Case TileType.Residential_Stage2Low_TopRight : Return My.Resources.als_Residential_Stage2Low_TopRight
            Case TileType.Residential_Stage2Low_CenterLeft : Return My.Resources.als_Residential_Stage2Low_CenterLeft
            ' Stage 2 Low has its own Center picture, separate from Stage 1. Growth from stage 1
            ' to stage 2 is therefore visible tile by tile.
            Case TileType.Residential_Stage2Low_Center : Return My.Resources.als_Residential_Stage2Low_Center
            Case TileType.Residential_Stage2Low_CenterRight : Return My.Resources.als_Residential_Stage2Low_CenterRight
            Case TileType.Residential_Stage2Low_BottomLeft : Return My.Resources.als_Residential_Stage2Low_BottomLeft
            Case TileType.Residential_Stage2Low_BottomCenter : Return My.Resources.als_Residential_Stage2Low_BottomCenter
            ' BottomRight of Stage 2 Low is the 18th staged Case, 2 × 9.
            Case TileType.Residential_Stage2Low_BottomRight : Return My.Resources.als_Residential_Stage2Low_BottomRight

            ' Stage 3 Low is set 0 × 4 + 3 = 3, covering Cases 19 to 27. Each stage holds its own
            ' nine resources, so replacing a stage 3 picture affects no other stage.
            Case TileType.Residential_Stage3Low_TopLeft : Return My.Resources.als_Residential_Stage3Low_TopLeft
            Case TileType.Residential_Stage3Low_TopCenter : Return My.Resources.als_Residential_Stage3Low_TopCenter
            Case TileType.Residential_Stage3Low_TopRight : Return My.Resources.als_Residential_Stage3Low_TopRight
            Case TileType.Residential_Stage3Low_CenterLeft : Return My.Resources.als_Residential_Stage3Low_CenterLeft
            ' Stage 3 Low Center, index 4 within its set and the 23rd staged Case, since 18 + 5 =
            ' 23.
            Case TileType.Residential_Stage3Low_Center : Return My.Resources.als_Residential_Stage3Low_Center
            Case TileType.Residential_Stage3Low_CenterRight : Return My.Resources.als_Residential_Stage3Low_CenterRight
            Case TileType.Residential_Stage3Low_BottomLeft : Return My.Resources.als_Residential_Stage3Low_BottomLeft
            Case TileType.Residential_Stage3Low_BottomCenter : Return My.Resources.als_Residential_Stage3Low_BottomCenter
            Case TileType.Residential_Stage3Low_BottomRight : Return My.Resources.als_Residential_Stage3Low_BottomRight

            ' Stage 4 Low is set 4, covering Cases 28 to 36. It is the last Low set, and Mid
            ' begins right after it.
            Case TileType.Residential_Stage4Low_TopLeft : Return My.Resources.als_Residential_Stage4Low_TopLeft
            Case TileType.Residential_Stage4Low_TopCenter : Return My.Resources.als_Residential_Stage4Low_TopCenter
            Case TileType.Residential_Stage4Low_TopRight : Return My.Resources.als_Residential_Stage4Low_TopRight
            Case TileType.Residential_Stage4Low_CenterLeft : Return My.Resources.als_Residential_Stage4Low_CenterLeft
            Case TileType.Residential_Stage4Low_Center : Return My.Resources.als_Residential_Stage4Low_Center
            Case TileType.Residential_Stage4Low_CenterRight : Return My.Resources.als_Residential_Stage4Low_CenterRight
            Case TileType.Residential_Stage4Low_BottomLeft : Return My.Resources.als_Residential_Stage4Low_BottomLeft
            Case TileType.Residential_Stage4Low_BottomCenter : Return My.Resources.als_Residential_Stage4Low_BottomCenter
            ' BottomRight of Stage 4 Low is the 36th staged Case, 4 × 9, which closes the Low
            ' density.
            Case TileType.Residential_Stage4Low_BottomRight : Return My.Resources.als_Residential_Stage4Low_BottomRight

            ' Mid density repeats the four-stage pattern with its own sets, so both stage and
            ' density stay visible in this view.
            Case TileType.Residential_Stage1Mid_TopLeft : Return My.Resources.als_Residential_Stage1Mid_TopLeft
            ' Stage 1 Mid is set 1 × 4 + 1 = 5, covering Cases 37 to 45. Mid resources carry Mid
            ' in their names, so a slip that points a Mid tile at a Low resource stands out by
            ' name alone.
            Case TileType.Residential_Stage1Mid_TopCenter : Return My.Resources.als_Residential_Stage1Mid_TopCenter
            Case TileType.Residential_Stage1Mid_TopRight : Return My.Resources.als_Residential_Stage1Mid_TopRight
            Case TileType.Residential_Stage1Mid_CenterLeft : Return My.Resources.als_Residential_Stage1Mid_CenterLeft
            ' The Center of Stage 1 Mid is the 41st staged Case, since 36 + 5 = 41.
            Case TileType.Residential_Stage1Mid_Center : Return My.Resources.als_Residential_Stage1Mid_Center
            Case TileType.Residential_Stage1Mid_CenterRight : Return My.Resources.als_Residential_Stage1Mid_CenterRight
            Case TileType.Residential_Stage1Mid_BottomLeft : Return My.Resources.als_Residential_Stage1Mid_BottomLeft
            Case TileType.Residential_Stage1Mid_BottomCenter : Return My.Resources.als_Residential_Stage1Mid_BottomCenter
            ' BottomRight of Stage 1 Mid ends set 5 at Case 45.
            Case TileType.Residential_Stage1Mid_BottomRight : Return My.Resources.als_Residential_Stage1Mid_BottomRight

            ' Stage 2 Mid is set 1 × 4 + 2 = 6, covering Cases 46 to 54.
            Case TileType.Residential_Stage2Mid_TopLeft : Return My.Resources.als_Residential_Stage2Mid_TopLeft
            Case TileType.Residential_Stage2Mid_TopCenter : Return My.Resources.als_Residential_Stage2Mid_TopCenter
            Case TileType.Residential_Stage2Mid_TopRight : Return My.Resources.als_Residential_Stage2Mid_TopRight
            Case TileType.Residential_Stage2Mid_CenterLeft : Return My.Resources.als_Residential_Stage2Mid_CenterLeft
            ' Stage 2 Mid Center is index 4 of its set. As everywhere in these sets, its resource
            ' name is als_ plus the tile name.
            Case TileType.Residential_Stage2Mid_Center : Return My.Resources.als_Residential_Stage2Mid_Center
            Case TileType.Residential_Stage2Mid_CenterRight : Return My.Resources.als_Residential_Stage2Mid_CenterRight
            Case TileType.Residential_Stage2Mid_BottomLeft : Return My.Resources.als_Residential_Stage2Mid_BottomLeft
            Case TileType.Residential_Stage2Mid_BottomCenter : Return My.Resources.als_Residential_Stage2Mid_BottomCenter
            Case TileType.Residential_Stage2Mid_BottomRight : Return My.Resources.als_Residential_Stage2Mid_BottomRight

            ' Stage 3 Mid is set 7, covering Cases 55 to 63.
            Case TileType.Residential_Stage3Mid_TopLeft : Return My.Resources.als_Residential_Stage3Mid_TopLeft
            Case TileType.Residential_Stage3Mid_TopCenter : Return My.Resources.als_Residential_Stage3Mid_TopCenter
            Case TileType.Residential_Stage3Mid_TopRight : Return My.Resources.als_Residential_Stage3Mid_TopRight
            Case TileType.Residential_Stage3Mid_CenterLeft : Return My.Resources.als_Residential_Stage3Mid_CenterLeft
            ' Stage 3 Mid Center. Swapping it with the Stage 3 Low Center would still compile,
            ' because both resources exist. The two densities would then trade one tile each.
            Case TileType.Residential_Stage3Mid_Center : Return My.Resources.als_Residential_Stage3Mid_Center
            Case TileType.Residential_Stage3Mid_CenterRight : Return My.Resources.als_Residential_Stage3Mid_CenterRight
            Case TileType.Residential_Stage3Mid_BottomLeft : Return My.Resources.als_Residential_Stage3Mid_BottomLeft
            Case TileType.Residential_Stage3Mid_BottomCenter : Return My.Resources.als_Residential_Stage3Mid_BottomCenter
            Case TileType.Residential_Stage3Mid_BottomRight : Return My.Resources.als_Residential_Stage3Mid_BottomRight

            ' Stage 4 Mid is set 8, covering Cases 64 to 72. It ends the Mid density at the
            ' halfway point of the 144 staged Cases.
            Case TileType.Residential_Stage4Mid_TopLeft : Return My.Resources.als_Residential_Stage4Mid_TopLeft
            Case TileType.Residential_Stage4Mid_TopCenter : Return My.Resources.als_Residential_Stage4Mid_TopCenter
            Case TileType.Residential_Stage4Mid_TopRight : Return My.Resources.als_Residential_Stage4Mid_TopRight
            Case TileType.Residential_Stage4Mid_CenterLeft : Return My.Resources.als_Residential_Stage4Mid_CenterLeft
            Case TileType.Residential_Stage4Mid_Center : Return My.Resources.als_Residential_Stage4Mid_Center
            Case TileType.Residential_Stage4Mid_CenterRight : Return My.Resources.als_Residential_Stage4Mid_CenterRight
            Case TileType.Residential_Stage4Mid_BottomLeft : Return My.Resources.als_Residential_Stage4Mid_BottomLeft
            Case TileType.Residential_Stage4Mid_BottomCenter : Return My.Resources.als_Residential_Stage4Mid_BottomCenter
            ' BottomRight of Stage 4 Mid is Case 72, exactly half of 144.
            Case TileType.Residential_Stage4Mid_BottomRight : Return My.Resources.als_Residential_Stage4Mid_BottomRight

            ' Upper density follows the same four-stage, nine-position pattern with separate
            ' images.
            Case TileType.Residential_Stage1Upper_TopLeft : Return My.Resources.als_Residential_Stage1Upper_TopLeft
            ' Stage 1 Upper is set 2 × 4 + 1 = 9, covering Cases 73 to 81.
            Case TileType.Residential_Stage1Upper_TopCenter : Return My.Resources.als_Residential_Stage1Upper_TopCenter
            Case TileType.Residential_Stage1Upper_TopRight : Return My.Resources.als_Residential_Stage1Upper_TopRight
            Case TileType.Residential_Stage1Upper_CenterLeft : Return My.Resources.als_Residential_Stage1Upper_CenterLeft
            ' Stage 1 Upper Center is the 77th staged Case, since 72 + 5 = 77.
            Case TileType.Residential_Stage1Upper_Center : Return My.Resources.als_Residential_Stage1Upper_Center
            Case TileType.Residential_Stage1Upper_CenterRight : Return My.Resources.als_Residential_Stage1Upper_CenterRight
            Case TileType.Residential_Stage1Upper_BottomLeft : Return My.Resources.als_Residential_Stage1Upper_BottomLeft
            Case TileType.Residential_Stage1Upper_BottomCenter : Return My.Resources.als_Residential_Stage1Upper_BottomCenter
            Case TileType.Residential_Stage1Upper_BottomRight : Return My.Resources.als_Residential_Stage1Upper_BottomRight

            ' Stage 2 Upper is set 10, covering Cases 82 to 90.
            Case TileType.Residential_Stage2Upper_TopLeft : Return My.Resources.als_Residential_Stage2Upper_TopLeft
            Case TileType.Residential_Stage2Upper_TopCenter : Return My.Resources.als_Residential_Stage2Upper_TopCenter
            Case TileType.Residential_Stage2Upper_TopRight : Return My.Resources.als_Residential_Stage2Upper_TopRight
            Case TileType.Residential_Stage2Upper_CenterLeft : Return My.Resources.als_Residential_Stage2Upper_CenterLeft
            ' Stage 2 Upper Center keeps the index 4 slot, as in every set.
            Case TileType.Residential_Stage2Upper_Center : Return My.Resources.als_Residential_Stage2Upper_Center
            Case TileType.Residential_Stage2Upper_CenterRight : Return My.Resources.als_Residential_Stage2Upper_CenterRight
            Case TileType.Residential_Stage2Upper_BottomLeft : Return My.Resources.als_Residential_Stage2Upper_BottomLeft
            Case TileType.Residential_Stage2Upper_BottomCenter : Return My.Resources.als_Residential_Stage2Upper_BottomCenter
            Case TileType.Residential_Stage2Upper_BottomRight : Return My.Resources.als_Residential_Stage2Upper_BottomRight

            ' Stage 3 Upper is set 11, covering Cases 91 to 99.
            Case TileType.Residential_Stage3Upper_TopLeft : Return My.Resources.als_Residential_Stage3Upper_TopLeft
            Case TileType.Residential_Stage3Upper_TopCenter : Return My.Resources.als_Residential_Stage3Upper_TopCenter
            Case TileType.Residential_Stage3Upper_TopRight : Return My.Resources.als_Residential_Stage3Upper_TopRight
            Case TileType.Residential_Stage3Upper_CenterLeft : Return My.Resources.als_Residential_Stage3Upper_CenterLeft
            ' Stage 3 Upper Center, the 95th staged Case.
            Case TileType.Residential_Stage3Upper_Center : Return My.Resources.als_Residential_Stage3Upper_Center
            Case TileType.Residential_Stage3Upper_CenterRight : Return My.Resources.als_Residential_Stage3Upper_CenterRight
            Case TileType.Residential_Stage3Upper_BottomLeft : Return My.Resources.als_Residential_Stage3Upper_BottomLeft
            Case TileType.Residential_Stage3Upper_BottomCenter : Return My.Resources.als_Residential_Stage3Upper_BottomCenter
            Case TileType.Residential_Stage3Upper_BottomRight : Return My.Resources.als_Residential_Stage3Upper_BottomRight

            ' Stage 4 Upper is set 12, covering Cases 100 to 108. It is the last Upper set.
            Case TileType.Residential_Stage4Upper_TopLeft : Return My.Resources.als_Residential_Stage4Upper_TopLeft
            Case TileType.Residential_Stage4Upper_TopCenter : Return My.Resources.als_Residential_Stage4Upper_TopCenter
            Case TileType.Residential_Stage4Upper_TopRight : Return My.Resources.als_Residential_Stage4Upper_TopRight
            Case TileType.Residential_Stage4Upper_CenterLeft : Return My.Resources.als_Residential_Stage4Upper_CenterLeft
            Case TileType.Residential_Stage4Upper_Center : Return My.Resources.als_Residential_Stage4Upper_Center
            Case TileType.Residential_Stage4Upper_CenterRight : Return My.Resources.als_Residential_Stage4Upper_CenterRight
            Case TileType.Residential_Stage4Upper_BottomLeft : Return My.Resources.als_Residential_Stage4Upper_BottomLeft
            Case TileType.Residential_Stage4Upper_BottomCenter : Return My.Resources.als_Residential_Stage4Upper_BottomCenter
            ' BottomRight of Stage 4 Upper closes the Upper density at Case 108, 12 × 9.
            Case TileType.Residential_Stage4Upper_BottomRight : Return My.Resources.als_Residential_Stage4Upper_BottomRight

            ' High density is the last residential density. The four sets from here complete the 4
            ' by 4 by 9 residential grid of 144 Cases.
            Case TileType.Residential_Stage1High_TopLeft : Return My.Resources.als_Residential_Stage1High_TopLeft
            ' Stage 1 High is set 3 × 4 + 1 = 13, covering Cases 109 to 117.
            Case TileType.Residential_Stage1High_TopCenter : Return My.Resources.als_Residential_Stage1High_TopCenter
            Case TileType.Residential_Stage1High_TopRight : Return My.Resources.als_Residential_Stage1High_TopRight
            Case TileType.Residential_Stage1High_CenterLeft : Return My.Resources.als_Residential_Stage1High_CenterLeft
            ' Stage 1 High Center is Case 113, since 108 + 5 = 113.
            Case TileType.Residential_Stage1High_Center : Return My.Resources.als_Residential_Stage1High_Center
            Case TileType.Residential_Stage1High_CenterRight : Return My.Resources.als_Residential_Stage1High_CenterRight
            Case TileType.Residential_Stage1High_BottomLeft : Return My.Resources.als_Residential_Stage1High_BottomLeft
            Case TileType.Residential_Stage1High_BottomCenter : Return My.Resources.als_Residential_Stage1High_BottomCenter
            Case TileType.Residential_Stage1High_BottomRight : Return My.Resources.als_Residential_Stage1High_BottomRight

            ' Stage 2 High is set 14, covering Cases 118 to 126.
            Case TileType.Residential_Stage2High_TopLeft : Return My.Resources.als_Residential_Stage2High_TopLeft
            Case TileType.Residential_Stage2High_TopCenter : Return My.Resources.als_Residential_Stage2High_TopCenter
            Case TileType.Residential_Stage2High_TopRight : Return My.Resources.als_Residential_Stage2High_TopRight
            Case TileType.Residential_Stage2High_CenterLeft : Return My.Resources.als_Residential_Stage2High_CenterLeft
            ' Stage 2 High Center, index 4 of set 14.
            Case TileType.Residential_Stage2High_Center : Return My.Resources.als_Residential_Stage2High_Center
            Case TileType.Residential_Stage2High_CenterRight : Return My.Resources.als_Residential_Stage2High_CenterRight
            Case TileType.Residential_Stage2High_BottomLeft : Return My.Resources.als_Residential_Stage2High_BottomLeft
            Case TileType.Residential_Stage2High_BottomCenter : Return My.Resources.als_Residential_Stage2High_BottomCenter
            Case TileType.Residential_Stage2High_BottomRight : Return My.Resources.als_Residential_Stage2High_BottomRight

            ' Stage 3 High is set 15, covering Cases 127 to 135.
            Case TileType.Residential_Stage3High_TopLeft : Return My.Resources.als_Residential_Stage3High_TopLeft
            Case TileType.Residential_Stage3High_TopCenter : Return My.Resources.als_Residential_Stage3High_TopCenter
            Case TileType.Residential_Stage3High_TopRight : Return My.Resources.als_Residential_Stage3High_TopRight
            Case TileType.Residential_Stage3High_CenterLeft : Return My.Resources.als_Residential_Stage3High_CenterLeft
            ' Stage 3 High Center is the 131st staged Case.
            Case TileType.Residential_Stage3High_Center : Return My.Resources.als_Residential_Stage3High_Center
            Case TileType.Residential_Stage3High_CenterRight : Return My.Resources.als_Residential_Stage3High_CenterRight
            Case TileType.Residential_Stage3High_BottomLeft : Return My.Resources.als_Residential_Stage3High_BottomLeft
            Case TileType.Residential_Stage3High_BottomCenter : Return My.Resources.als_Residential_Stage3High_BottomCenter
            Case TileType.Residential_Stage3High_BottomRight : Return My.Resources.als_Residential_Stage3High_BottomRight

            ' Stage 4 High is set 3 × 4 + 4 = 16, the last set, covering Cases 136 to 144.
            Case TileType.Residential_Stage4High_TopLeft : Return My.Resources.als_Residential_Stage4High_TopLeft
            Case TileType.Residential_Stage4High_TopCenter : Return My.Resources.als_Residential_Stage4High_TopCenter
            Case TileType.Residential_Stage4High_TopRight : Return My.Resources.als_Residential_Stage4High_TopRight
            Case TileType.Residential_Stage4High_CenterLeft : Return My.Resources.als_Residential_Stage4High_CenterLeft
            Case TileType.Residential_Stage4High_Center : Return My.Resources.als_Residential_Stage4High_Center
            Case TileType.Residential_Stage4High_CenterRight : Return My.Resources.als_Residential_Stage4High_CenterRight
            Case TileType.Residential_Stage4High_BottomLeft : Return My.Resources.als_Residential_Stage4High_BottomLeft
            Case TileType.Residential_Stage4High_BottomCenter : Return My.Resources.als_Residential_Stage4High_BottomCenter
            ' BottomRight of Stage 4 High is staged Case 144, 16 × 9, and the end of the grid of
            ' stages and densities.
            Case TileType.Residential_Stage4High_BottomRight : Return My.Resources.als_Residential_Stage4High_BottomRight

            ' The school and the hospital share one nine-image set, so the two cannot be told
            ' apart in this view. Changing one of these resources changes both buildings.
            Case TileType.Residential_School_TopLeft : Return My.Resources.als_Residential_HospitalSchool_TopLeft
            ' Here tile name and resource name part ways. School tiles point at the HospitalSchool
            ' set, so the rule that the resource is als_ plus the tile name does not hold for
            ' these 18 Cases.
            Case TileType.Residential_School_TopCenter : Return My.Resources.als_Residential_HospitalSchool_TopCenter
            Case TileType.Residential_School_TopRight : Return My.Resources.als_Residential_HospitalSchool_TopRight
            Case TileType.Residential_School_CenterLeft : Return My.Resources.als_Residential_HospitalSchool_CenterLeft
            ' The school Center leads to als_Residential_HospitalSchool_Center, index 4 of the
            ' shared set.
            Case TileType.Residential_School_Center : Return My.Resources.als_Residential_HospitalSchool_Center
            Case TileType.Residential_School_CenterRight : Return My.Resources.als_Residential_HospitalSchool_CenterRight
            Case TileType.Residential_School_BottomLeft : Return My.Resources.als_Residential_HospitalSchool_BottomLeft
            Case TileType.Residential_School_BottomCenter : Return My.Resources.als_Residential_HospitalSchool_BottomCenter
            ' BottomRight ends the nine school Cases. The same nine resources come up again
            ' straight away for the hospital.
            Case TileType.Residential_School_BottomRight : Return My.Resources.als_Residential_HospitalSchool_BottomRight

            ' These are the same nine pictures as the school, in the same position order.
            Case TileType.Residential_Hospital_TopLeft : Return My.Resources.als_Residential_HospitalSchool_TopLeft
            ' Each hospital position matches the school position of the same name.
            ' Residential_Hospital_TopCenter and Residential_School_TopCenter both lead to
            ' als_Residential_HospitalSchool_TopCenter, so 18 Cases use 9 resources.
            Case TileType.Residential_Hospital_TopCenter : Return My.Resources.als_Residential_HospitalSchool_TopCenter
            Case TileType.Residential_Hospital_TopRight : Return My.Resources.als_Residential_HospitalSchool_TopRight
            Case TileType.Residential_Hospital_CenterLeft : Return My.Resources.als_Residential_HospitalSchool_CenterLeft
            ' The hospital Center shares its picture with the school Center.
            Case TileType.Residential_Hospital_Center : Return My.Resources.als_Residential_HospitalSchool_Center
            Case TileType.Residential_Hospital_CenterRight : Return My.Resources.als_Residential_HospitalSchool_CenterRight
            Case TileType.Residential_Hospital_BottomLeft : Return My.Resources.als_Residential_HospitalSchool_BottomLeft
            Case TileType.Residential_Hospital_BottomCenter : Return My.Resources.als_Residential_HospitalSchool_BottomCenter
            ' This ends the Residential region. Its last nine Cases add no new resources, because
            ' every hospital position reuses a school one.
            Case TileType.Residential_Hospital_BottomRight : Return My.Resources.als_Residential_HospitalSchool_BottomRight
#End Region

#Region "Commercial"
            ' Commercial blocks use the same nine-position layout as residential, but run to stage
            ' 5 at each of four densities. That gives twenty staged sets plus this undeveloped
            ' set: 21 times 9, or 189 Cases.
            Case TileType.Commercial_Undeveloped_TopLeft : Return My.Resources.als_Commercial_Undeveloped_TopLeft
            ' The commercial undeveloped set has its own nine resources, separate from the
            ' residential and industrial undeveloped sets. The zone kind therefore stays visible
            ' before anything is built.
            Case TileType.Commercial_Undeveloped_TopCenter : Return My.Resources.als_Commercial_Undeveloped_TopCenter
            Case TileType.Commercial_Undeveloped_TopRight : Return My.Resources.als_Commercial_Undeveloped_TopRight
            Case TileType.Commercial_Undeveloped_CenterLeft : Return My.Resources.als_Commercial_Undeveloped_CenterLeft
            ' The commercial undeveloped Center is index 4. Its resource follows the rule of als_
            ' plus the tile name.
            Case TileType.Commercial_Undeveloped_Center : Return My.Resources.als_Commercial_Undeveloped_Center
            Case TileType.Commercial_Undeveloped_CenterRight : Return My.Resources.als_Commercial_Undeveloped_CenterRight
            Case TileType.Commercial_Undeveloped_BottomLeft : Return My.Resources.als_Commercial_Undeveloped_BottomLeft
            Case TileType.Commercial_Undeveloped_BottomCenter : Return My.Resources.als_Commercial_Undeveloped_BottomCenter
            ' BottomRight closes the undeveloped commercial set at Case 9. From here on,
            ' commercial sets are counted as density index times 5 plus stage, one more stage per
            ' density than residential.
            Case TileType.Commercial_Undeveloped_BottomRight : Return My.Resources.als_Commercial_Undeveloped_BottomRight

            ' Stage 1 to stage 5 at Low density come first. Each stage has its own nine pictures,
            ' so commercial growth is visible tile by tile.
            Case TileType.Commercial_Stage1Low_TopLeft : Return My.Resources.als_Commercial_Stage1Low_TopLeft
            ' Stage 1 Low is set 0 × 5 + 1 = 1. Counting the nine undeveloped Cases first, its
            ' Cases are 10 to 18 of the 189.
            Case TileType.Commercial_Stage1Low_TopCenter : Return My.Resources.als_Commercial_Stage1Low_TopCenter
            Case TileType.Commercial_Stage1Low_TopRight : Return My.Resources.als_Commercial_Stage1Low_TopRight
            Case TileType.Commercial_Stage1Low_CenterLeft : Return My.Resources.als_Commercial_Stage1Low_CenterLeft
            ' Stage 1 Low Center is commercial Case 14, since 9 + 5 = 14.
            Case TileType.Commercial_Stage1Low_Center : Return My.Resources.als_Commercial_Stage1Low_Center
            Case TileType.Commercial_Stage1Low_CenterRight : Return My.Resources.als_Commercial_Stage1Low_CenterRight
            Case TileType.Commercial_Stage1Low_BottomLeft : Return My.Resources.als_Commercial_Stage1Low_BottomLeft
            Case TileType.Commercial_Stage1Low_BottomCenter : Return My.Resources.als_Commercial_Stage1Low_BottomCenter
            Case TileType.Commercial_Stage1Low_BottomRight : Return My.Resources.als_Commercial_Stage1Low_BottomRight

            ' Stage 2 Low is set 2, covering commercial Cases 19 to 27. In general set k covers 9k
            ' + 1 to 9k + 9.
            Case TileType.Commercial_Stage2Low_TopLeft : Return My.Resources.als_Commercial_Stage2Low_TopLeft
            Case TileType.Commercial_Stage2Low_TopCenter : Return My.Resources.als_Commercial_Stage2Low_TopCenter
            Case TileType.Commercial_Stage2Low_TopRight : Return My.Resources.als_Commercial_Stage2Low_TopRight
            Case TileType.Commercial_Stage2Low_CenterLeft : Return My.Resources.als_Commercial_Stage2Low_CenterLeft
            ' Stage 2 Low Center is Case 23, 9 × 2 + 5.
            Case TileType.Commercial_Stage2Low_Center : Return My.Resources.als_Commercial_Stage2Low_Center
            Case TileType.Commercial_Stage2Low_CenterRight : Return My.Resources.als_Commercial_Stage2Low_CenterRight
            Case TileType.Commercial_Stage2Low_BottomLeft : Return My.Resources.als_Commercial_Stage2Low_BottomLeft
            Case TileType.Commercial_Stage2Low_BottomCenter : Return My.Resources.als_Commercial_Stage2Low_BottomCenter
            Case TileType.Commercial_Stage2Low_BottomRight : Return My.Resources.als_Commercial_Stage2Low_BottomRight

            ' Stage 3 Low is set 3, covering Cases 28 to 36.
            Case TileType.Commercial_Stage3Low_TopLeft : Return My.Resources.als_Commercial_Stage3Low_TopLeft
            Case TileType.Commercial_Stage3Low_TopCenter : Return My.Resources.als_Commercial_Stage3Low_TopCenter
            Case TileType.Commercial_Stage3Low_TopRight : Return My.Resources.als_Commercial_Stage3Low_TopRight
            Case TileType.Commercial_Stage3Low_CenterLeft : Return My.Resources.als_Commercial_Stage3Low_CenterLeft
            ' Stage 3 Low Center, Case 32.
            Case TileType.Commercial_Stage3Low_Center : Return My.Resources.als_Commercial_Stage3Low_Center
            Case TileType.Commercial_Stage3Low_CenterRight : Return My.Resources.als_Commercial_Stage3Low_CenterRight
            Case TileType.Commercial_Stage3Low_BottomLeft : Return My.Resources.als_Commercial_Stage3Low_BottomLeft
            Case TileType.Commercial_Stage3Low_BottomCenter : Return My.Resources.als_Commercial_Stage3Low_BottomCenter
            Case TileType.Commercial_Stage3Low_BottomRight : Return My.Resources.als_Commercial_Stage3Low_BottomRight

            ' Stage 4 Low is set 4, covering Cases 37 to 45. Residential stops at this stage, but
            ' commercial Low goes on to stage 5.
            Case TileType.Commercial_Stage4Low_TopLeft : Return My.Resources.als_Commercial_Stage4Low_TopLeft
            Case TileType.Commercial_Stage4Low_TopCenter : Return My.Resources.als_Commercial_Stage4Low_TopCenter
            Case TileType.Commercial_Stage4Low_TopRight : Return My.Resources.als_Commercial_Stage4Low_TopRight
            Case TileType.Commercial_Stage4Low_CenterLeft : Return My.Resources.als_Commercial_Stage4Low_CenterLeft
            ' Stage 4 Low Center is Case 41. Its picture is separate from the residential Stage 4
            ' Low Center.
            Case TileType.Commercial_Stage4Low_Center : Return My.Resources.als_Commercial_Stage4Low_Center
            Case TileType.Commercial_Stage4Low_CenterRight : Return My.Resources.als_Commercial_Stage4Low_CenterRight
            Case TileType.Commercial_Stage4Low_BottomLeft : Return My.Resources.als_Commercial_Stage4Low_BottomLeft
            Case TileType.Commercial_Stage4Low_BottomCenter : Return My.Resources.als_Commercial_Stage4Low_BottomCenter
            Case TileType.Commercial_Stage4Low_BottomRight : Return My.Resources.als_Commercial_Stage4Low_BottomRight

            ' Stage 5 exists only for commercial. Residential and industrial stop at stage 4 in
            ' this function, so a stage 5 kind of those classes would have no Case.
            Case TileType.Commercial_Stage5Low_TopLeft : Return My.Resources.als_Commercial_Stage5Low_TopLeft
            ' Stage 5 Low is set 0 × 5 + 5 = 5, covering Cases 46 to 54.
            Case TileType.Commercial_Stage5Low_TopCenter : Return My.Resources.als_Commercial_Stage5Low_TopCenter
            Case TileType.Commercial_Stage5Low_TopRight : Return My.Resources.als_Commercial_Stage5Low_TopRight
            Case TileType.Commercial_Stage5Low_CenterLeft : Return My.Resources.als_Commercial_Stage5Low_CenterLeft
            ' Stage 5 Low Center is Case 50, 9 × 5 + 5.
            Case TileType.Commercial_Stage5Low_Center : Return My.Resources.als_Commercial_Stage5Low_Center
            Case TileType.Commercial_Stage5Low_CenterRight : Return My.Resources.als_Commercial_Stage5Low_CenterRight
            Case TileType.Commercial_Stage5Low_BottomLeft : Return My.Resources.als_Commercial_Stage5Low_BottomLeft
            Case TileType.Commercial_Stage5Low_BottomCenter : Return My.Resources.als_Commercial_Stage5Low_BottomCenter
            ' BottomRight of Stage 5 Low is Case 54. It ends the Low density after five sets.
            Case TileType.Commercial_Stage5Low_BottomRight : Return My.Resources.als_Commercial_Stage5Low_BottomRight

            ' Mid density repeats the five-stage pattern with its own pictures.
            Case TileType.Commercial_Stage1Mid_TopLeft : Return My.Resources.als_Commercial_Stage1Mid_TopLeft
            ' Stage 1 Mid is set 1 × 5 + 1 = 6, covering Cases 55 to 63.
            Case TileType.Commercial_Stage1Mid_TopCenter : Return My.Resources.als_Commercial_Stage1Mid_TopCenter
            Case TileType.Commercial_Stage1Mid_TopRight : Return My.Resources.als_Commercial_Stage1Mid_TopRight
            Case TileType.Commercial_Stage1Mid_CenterLeft : Return My.Resources.als_Commercial_Stage1Mid_CenterLeft
            ' Stage 1 Mid Center is Case 59.
            Case TileType.Commercial_Stage1Mid_Center : Return My.Resources.als_Commercial_Stage1Mid_Center
            Case TileType.Commercial_Stage1Mid_CenterRight : Return My.Resources.als_Commercial_Stage1Mid_CenterRight
            Case TileType.Commercial_Stage1Mid_BottomLeft : Return My.Resources.als_Commercial_Stage1Mid_BottomLeft
            Case TileType.Commercial_Stage1Mid_BottomCenter : Return My.Resources.als_Commercial_Stage1Mid_BottomCenter
            Case TileType.Commercial_Stage1Mid_BottomRight : Return My.Resources.als_Commercial_Stage1Mid_BottomRight

            ' Stage 2 Mid is set 7, covering Cases 64 to 72.
            Case TileType.Commercial_Stage2Mid_TopLeft : Return My.Resources.als_Commercial_Stage2Mid_TopLeft
            Case TileType.Commercial_Stage2Mid_TopCenter : Return My.Resources.als_Commercial_Stage2Mid_TopCenter
            Case TileType.Commercial_Stage2Mid_TopRight : Return My.Resources.als_Commercial_Stage2Mid_TopRight
            Case TileType.Commercial_Stage2Mid_CenterLeft : Return My.Resources.als_Commercial_Stage2Mid_CenterLeft
            ' Stage 2 Mid Center is Case 68. A Mid tile pointed at a Low resource would still
            ' compile, so names are the only check.
            Case TileType.Commercial_Stage2Mid_Center : Return My.Resources.als_Commercial_Stage2Mid_Center
            Case TileType.Commercial_Stage2Mid_CenterRight : Return My.Resources.als_Commercial_Stage2Mid_CenterRight
            Case TileType.Commercial_Stage2Mid_BottomLeft : Return My.Resources.als_Commercial_Stage2Mid_BottomLeft
            Case TileType.Commercial_Stage2Mid_BottomCenter : Return My.Resources.als_Commercial_Stage2Mid_BottomCenter
            Case TileType.Commercial_Stage2Mid_BottomRight : Return My.Resources.als_Commercial_Stage2Mid_BottomRight

            ' Stage 3 Mid is set 8, covering Cases 73 to 81.
            Case TileType.Commercial_Stage3Mid_TopLeft : Return My.Resources.als_Commercial_Stage3Mid_TopLeft
            Case TileType.Commercial_Stage3Mid_TopCenter : Return My.Resources.als_Commercial_Stage3Mid_TopCenter
            Case TileType.Commercial_Stage3Mid_TopRight : Return My.Resources.als_Commercial_Stage3Mid_TopRight
            Case TileType.Commercial_Stage3Mid_CenterLeft : Return My.Resources.als_Commercial_Stage3Mid_CenterLeft
            ' Stage 3 Mid Center, Case 77.
            Case TileType.Commercial_Stage3Mid_Center : Return My.Resources.als_Commercial_Stage3Mid_Center
            Case TileType.Commercial_Stage3Mid_CenterRight : Return My.Resources.als_Commercial_Stage3Mid_CenterRight
            Case TileType.Commercial_Stage3Mid_BottomLeft : Return My.Resources.als_Commercial_Stage3Mid_BottomLeft
            Case TileType.Commercial_Stage3Mid_BottomCenter : Return My.Resources.als_Commercial_Stage3Mid_BottomCenter
            Case TileType.Commercial_Stage3Mid_BottomRight : Return My.Resources.als_Commercial_Stage3Mid_BottomRight

            ' Stage 4 Mid is set 9, covering Cases 82 to 90.
            Case TileType.Commercial_Stage4Mid_TopLeft : Return My.Resources.als_Commercial_Stage4Mid_TopLeft
            Case TileType.Commercial_Stage4Mid_TopCenter : Return My.Resources.als_Commercial_Stage4Mid_TopCenter
            Case TileType.Commercial_Stage4Mid_TopRight : Return My.Resources.als_Commercial_Stage4Mid_TopRight
            Case TileType.Commercial_Stage4Mid_CenterLeft : Return My.Resources.als_Commercial_Stage4Mid_CenterLeft
            ' Stage 4 Mid Center, Case 86.
            Case TileType.Commercial_Stage4Mid_Center : Return My.Resources.als_Commercial_Stage4Mid_Center
            Case TileType.Commercial_Stage4Mid_CenterRight : Return My.Resources.als_Commercial_Stage4Mid_CenterRight
            Case TileType.Commercial_Stage4Mid_BottomLeft : Return My.Resources.als_Commercial_Stage4Mid_BottomLeft
            Case TileType.Commercial_Stage4Mid_BottomCenter : Return My.Resources.als_Commercial_Stage4Mid_BottomCenter
            Case TileType.Commercial_Stage4Mid_BottomRight : Return My.Resources.als_Commercial_Stage4Mid_BottomRight

            ' Stage 5 Mid is set 1 × 5 + 5 = 10, covering Cases 91 to 99.
            Case TileType.Commercial_Stage5Mid_TopLeft : Return My.Resources.als_Commercial_Stage5Mid_TopLeft
            Case TileType.Commercial_Stage5Mid_TopCenter : Return My.Resources.als_Commercial_Stage5Mid_TopCenter
            Case TileType.Commercial_Stage5Mid_TopRight : Return My.Resources.als_Commercial_Stage5Mid_TopRight
            Case TileType.Commercial_Stage5Mid_CenterLeft : Return My.Resources.als_Commercial_Stage5Mid_CenterLeft
            Case TileType.Commercial_Stage5Mid_Center : Return My.Resources.als_Commercial_Stage5Mid_Center
            Case TileType.Commercial_Stage5Mid_CenterRight : Return My.Resources.als_Commercial_Stage5Mid_CenterRight
            Case TileType.Commercial_Stage5Mid_BottomLeft : Return My.Resources.als_Commercial_Stage5Mid_BottomLeft
            Case TileType.Commercial_Stage5Mid_BottomCenter : Return My.Resources.als_Commercial_Stage5Mid_BottomCenter
            ' BottomRight of Stage 5 Mid is Case 99, which ends the Mid density.
            Case TileType.Commercial_Stage5Mid_BottomRight : Return My.Resources.als_Commercial_Stage5Mid_BottomRight

            ' Upper density repeats the five-stage pattern with its own pictures.
            Case TileType.Commercial_Stage1Upper_TopLeft : Return My.Resources.als_Commercial_Stage1Upper_TopLeft
            ' Stage 1 Upper is set 2 × 5 + 1 = 11, covering Cases 100 to 108.
            Case TileType.Commercial_Stage1Upper_TopCenter : Return My.Resources.als_Commercial_Stage1Upper_TopCenter
            Case TileType.Commercial_Stage1Upper_TopRight : Return My.Resources.als_Commercial_Stage1Upper_TopRight
            Case TileType.Commercial_Stage1Upper_CenterLeft : Return My.Resources.als_Commercial_Stage1Upper_CenterLeft
            ' Stage 1 Upper Center is Case 104.
            Case TileType.Commercial_Stage1Upper_Center : Return My.Resources.als_Commercial_Stage1Upper_Center
            Case TileType.Commercial_Stage1Upper_CenterRight : Return My.Resources.als_Commercial_Stage1Upper_CenterRight
            Case TileType.Commercial_Stage1Upper_BottomLeft : Return My.Resources.als_Commercial_Stage1Upper_BottomLeft
            Case TileType.Commercial_Stage1Upper_BottomCenter : Return My.Resources.als_Commercial_Stage1Upper_BottomCenter
            Case TileType.Commercial_Stage1Upper_BottomRight : Return My.Resources.als_Commercial_Stage1Upper_BottomRight

            ' Stage 2 Upper is set 12, covering Cases 109 to 117.
            Case TileType.Commercial_Stage2Upper_TopLeft : Return My.Resources.als_Commercial_Stage2Upper_TopLeft
            Case TileType.Commercial_Stage2Upper_TopCenter : Return My.Resources.als_Commercial_Stage2Upper_TopCenter
            Case TileType.Commercial_Stage2Upper_TopRight : Return My.Resources.als_Commercial_Stage2Upper_TopRight
            Case TileType.Commercial_Stage2Upper_CenterLeft : Return My.Resources.als_Commercial_Stage2Upper_CenterLeft
            ' Stage 2 Upper Center, Case 113.
            Case TileType.Commercial_Stage2Upper_Center : Return My.Resources.als_Commercial_Stage2Upper_Center
            Case TileType.Commercial_Stage2Upper_CenterRight : Return My.Resources.als_Commercial_Stage2Upper_CenterRight
            Case TileType.Commercial_Stage2Upper_BottomLeft : Return My.Resources.als_Commercial_Stage2Upper_BottomLeft
            Case TileType.Commercial_Stage2Upper_BottomCenter : Return My.Resources.als_Commercial_Stage2Upper_BottomCenter
            Case TileType.Commercial_Stage2Upper_BottomRight : Return My.Resources.als_Commercial_Stage2Upper_BottomRight

            ' Stage 3 Upper is set 13, covering Cases 118 to 126.
            Case TileType.Commercial_Stage3Upper_TopLeft : Return My.Resources.als_Commercial_Stage3Upper_TopLeft
            Case TileType.Commercial_Stage3Upper_TopCenter : Return My.Resources.als_Commercial_Stage3Upper_TopCenter
            Case TileType.Commercial_Stage3Upper_TopRight : Return My.Resources.als_Commercial_Stage3Upper_TopRight
            Case TileType.Commercial_Stage3Upper_CenterLeft : Return My.Resources.als_Commercial_Stage3Upper_CenterLeft
            ' Stage 3 Upper Center, Case 122.
            Case TileType.Commercial_Stage3Upper_Center : Return My.Resources.als_Commercial_Stage3Upper_Center
            Case TileType.Commercial_Stage3Upper_CenterRight : Return My.Resources.als_Commercial_Stage3Upper_CenterRight
            Case TileType.Commercial_Stage3Upper_BottomLeft : Return My.Resources.als_Commercial_Stage3Upper_BottomLeft
            Case TileType.Commercial_Stage3Upper_BottomCenter : Return My.Resources.als_Commercial_Stage3Upper_BottomCenter
            Case TileType.Commercial_Stage3Upper_BottomRight : Return My.Resources.als_Commercial_Stage3Upper_BottomRight

            ' Stage 4 Upper is set 14, covering Cases 127 to 135.
            Case TileType.Commercial_Stage4Upper_TopLeft : Return My.Resources.als_Commercial_Stage4Upper_TopLeft
            Case TileType.Commercial_Stage4Upper_TopCenter : Return My.Resources.als_Commercial_Stage4Upper_TopCenter
            Case TileType.Commercial_Stage4Upper_TopRight : Return My.Resources.als_Commercial_Stage4Upper_TopRight
            Case TileType.Commercial_Stage4Upper_CenterLeft : Return My.Resources.als_Commercial_Stage4Upper_CenterLeft
            ' Stage 4 Upper Center, Case 131.
            Case TileType.Commercial_Stage4Upper_Center : Return My.Resources.als_Commercial_Stage4Upper_Center
            Case TileType.Commercial_Stage4Upper_CenterRight : Return My.Resources.als_Commercial_Stage4Upper_CenterRight
            Case TileType.Commercial_Stage4Upper_BottomLeft : Return My.Resources.als_Commercial_Stage4Upper_BottomLeft
            Case TileType.Commercial_Stage4Upper_BottomCenter : Return My.Resources.als_Commercial_Stage4Upper_BottomCenter
            Case TileType.Commercial_Stage4Upper_BottomRight : Return My.Resources.als_Commercial_Stage4Upper_BottomRight

            ' Stage 5 Upper is set 15, covering Cases 136 to 144.
            Case TileType.Commercial_Stage5Upper_TopLeft : Return My.Resources.als_Commercial_Stage5Upper_TopLeft
            Case TileType.Commercial_Stage5Upper_TopCenter : Return My.Resources.als_Commercial_Stage5Upper_TopCenter
            Case TileType.Commercial_Stage5Upper_TopRight : Return My.Resources.als_Commercial_Stage5Upper_TopRight
            Case TileType.Commercial_Stage5Upper_CenterLeft : Return My.Resources.als_Commercial_Stage5Upper_CenterLeft
            Case TileType.Commercial_Stage5Upper_Center : Return My.Resources.als_Commercial_Stage5Upper_Center
            Case TileType.Commercial_Stage5Upper_CenterRight : Return My.Resources.als_Commercial_Stage5Upper_CenterRight
            Case TileType.Commercial_Stage5Upper_BottomLeft : Return My.Resources.als_Commercial_Stage5Upper_BottomLeft
            Case TileType.Commercial_Stage5Upper_BottomCenter : Return My.Resources.als_Commercial_Stage5Upper_BottomCenter
            ' BottomRight of Stage 5 Upper is Case 144, which closes the Upper density.
            Case TileType.Commercial_Stage5Upper_BottomRight : Return My.Resources.als_Commercial_Stage5Upper_BottomRight

            ' High density closes the commercial zone sets. Like the other densities it has five
            ' stages of nine positions.
            Case TileType.Commercial_Stage1High_TopLeft : Return My.Resources.als_Commercial_Stage1High_TopLeft
            ' Stage 1 High is set 3 × 5 + 1 = 16, covering Cases 145 to 153.
            Case TileType.Commercial_Stage1High_TopCenter : Return My.Resources.als_Commercial_Stage1High_TopCenter
            Case TileType.Commercial_Stage1High_TopRight : Return My.Resources.als_Commercial_Stage1High_TopRight
            Case TileType.Commercial_Stage1High_CenterLeft : Return My.Resources.als_Commercial_Stage1High_CenterLeft
            ' Stage 1 High Center is Case 149.
            Case TileType.Commercial_Stage1High_Center : Return My.Resources.als_Commercial_Stage1High_Center
            Case TileType.Commercial_Stage1High_CenterRight : Return My.Resources.als_Commercial_Stage1High_CenterRight
            Case TileType.Commercial_Stage1High_BottomLeft : Return My.Resources.als_Commercial_Stage1High_BottomLeft
            Case TileType.Commercial_Stage1High_BottomCenter : Return My.Resources.als_Commercial_Stage1High_BottomCenter
            Case TileType.Commercial_Stage1High_BottomRight : Return My.Resources.als_Commercial_Stage1High_BottomRight

            ' Stage 2 High is set 17, covering Cases 154 to 162.
            Case TileType.Commercial_Stage2High_TopLeft : Return My.Resources.als_Commercial_Stage2High_TopLeft
            Case TileType.Commercial_Stage2High_TopCenter : Return My.Resources.als_Commercial_Stage2High_TopCenter
            Case TileType.Commercial_Stage2High_TopRight : Return My.Resources.als_Commercial_Stage2High_TopRight
            Case TileType.Commercial_Stage2High_CenterLeft : Return My.Resources.als_Commercial_Stage2High_CenterLeft
            ' Stage 2 High Center, Case 158.
            Case TileType.Commercial_Stage2High_Center : Return My.Resources.als_Commercial_Stage2High_Center
            Case TileType.Commercial_Stage2High_CenterRight : Return My.Resources.als_Commercial_Stage2High_CenterRight
            Case TileType.Commercial_Stage2High_BottomLeft : Return My.Resources.als_Commercial_Stage2High_BottomLeft
            Case TileType.Commercial_Stage2High_BottomCenter : Return My.Resources.als_Commercial_Stage2High_BottomCenter
            Case TileType.Commercial_Stage2High_BottomRight : Return My.Resources.als_Commercial_Stage2High_BottomRight

            ' Stage 3 High is set 18, covering Cases 163 to 171.
            Case TileType.Commercial_Stage3High_TopLeft : Return My.Resources.als_Commercial_Stage3High_TopLeft
            Case TileType.Commercial_Stage3High_TopCenter : Return My.Resources.als_Commercial_Stage3High_TopCenter
            Case TileType.Commercial_Stage3High_TopRight : Return My.Resources.als_Commercial_Stage3High_TopRight
            Case TileType.Commercial_Stage3High_CenterLeft : Return My.Resources.als_Commercial_Stage3High_CenterLeft
            ' Stage 3 High Center, Case 167.
            Case TileType.Commercial_Stage3High_Center : Return My.Resources.als_Commercial_Stage3High_Center
            Case TileType.Commercial_Stage3High_CenterRight : Return My.Resources.als_Commercial_Stage3High_CenterRight
            Case TileType.Commercial_Stage3High_BottomLeft : Return My.Resources.als_Commercial_Stage3High_BottomLeft
            Case TileType.Commercial_Stage3High_BottomCenter : Return My.Resources.als_Commercial_Stage3High_BottomCenter
            Case TileType.Commercial_Stage3High_BottomRight : Return My.Resources.als_Commercial_Stage3High_BottomRight

            ' Stage 4 High is set 19, covering Cases 172 to 180.
            Case TileType.Commercial_Stage4High_TopLeft : Return My.Resources.als_Commercial_Stage4High_TopLeft
            Case TileType.Commercial_Stage4High_TopCenter : Return My.Resources.als_Commercial_Stage4High_TopCenter
            Case TileType.Commercial_Stage4High_TopRight : Return My.Resources.als_Commercial_Stage4High_TopRight
            Case TileType.Commercial_Stage4High_CenterLeft : Return My.Resources.als_Commercial_Stage4High_CenterLeft
            ' Stage 4 High Center, Case 176.
            Case TileType.Commercial_Stage4High_Center : Return My.Resources.als_Commercial_Stage4High_Center
            Case TileType.Commercial_Stage4High_CenterRight : Return My.Resources.als_Commercial_Stage4High_CenterRight
            Case TileType.Commercial_Stage4High_BottomLeft : Return My.Resources.als_Commercial_Stage4High_BottomLeft
            Case TileType.Commercial_Stage4High_BottomCenter : Return My.Resources.als_Commercial_Stage4High_BottomCenter
            Case TileType.Commercial_Stage4High_BottomRight : Return My.Resources.als_Commercial_Stage4High_BottomRight

            ' Stage 5 High is set 3 × 5 + 5 = 20, the last one, covering Cases 181 to 189.
            Case TileType.Commercial_Stage5High_TopLeft : Return My.Resources.als_Commercial_Stage5High_TopLeft
            Case TileType.Commercial_Stage5High_TopCenter : Return My.Resources.als_Commercial_Stage5High_TopCenter
            Case TileType.Commercial_Stage5High_TopRight : Return My.Resources.als_Commercial_Stage5High_TopRight
            Case TileType.Commercial_Stage5High_CenterLeft : Return My.Resources.als_Commercial_Stage5High_CenterLeft
            Case TileType.Commercial_Stage5High_Center : Return My.Resources.als_Commercial_Stage5High_Center
            Case TileType.Commercial_Stage5High_CenterRight : Return My.Resources.als_Commercial_Stage5High_CenterRight
            Case TileType.Commercial_Stage5High_BottomLeft : Return My.Resources.als_Commercial_Stage5High_BottomLeft
            Case TileType.Commercial_Stage5High_BottomCenter : Return My.Resources.als_Commercial_Stage5High_BottomCenter
            ' BottomRight of Stage 5 High is Case 189 and the last commercial zone Case.
            ' Commercial top buildings are listed separately near the end and add 36 more.
            Case TileType.Commercial_Stage5High_BottomRight : Return My.Resources.als_Commercial_Stage5High_BottomRight
#End Region

#Region "Industrial"
            ' Industrial lists only Low and High density, stages 1 to 4, each with its own
            ' nine-position set, plus this undeveloped set. Any industrial kind outside these
            ' lists falls through to the blank image.
            Case TileType.Industrial_Undeveloped_TopLeft : Return My.Resources.als_Industrial_Undeveloped_TopLeft
            ' Industrial sets count from 1 as density index times 4 plus stage, with Low 0 and
            ' High 1. For example, Stage 3 High is 1 × 4 + 3 = 7. With the undeveloped set counted
            ' first, set k covers industrial Cases 9k + 1 to 9k + 9.
            Case TileType.Industrial_Undeveloped_TopCenter : Return My.Resources.als_Industrial_Undeveloped_TopCenter
            Case TileType.Industrial_Undeveloped_TopRight : Return My.Resources.als_Industrial_Undeveloped_TopRight
            Case TileType.Industrial_Undeveloped_CenterLeft : Return My.Resources.als_Industrial_Undeveloped_CenterLeft
            ' The industrial undeveloped Center is index 4. It has its own resource, separate from
            ' the residential and commercial undeveloped Centers.
            Case TileType.Industrial_Undeveloped_Center : Return My.Resources.als_Industrial_Undeveloped_Center
            Case TileType.Industrial_Undeveloped_CenterRight : Return My.Resources.als_Industrial_Undeveloped_CenterRight
            Case TileType.Industrial_Undeveloped_BottomLeft : Return My.Resources.als_Industrial_Undeveloped_BottomLeft
            Case TileType.Industrial_Undeveloped_BottomCenter : Return My.Resources.als_Industrial_Undeveloped_BottomCenter
            ' BottomRight closes the undeveloped industrial set at Case 9.
            Case TileType.Industrial_Undeveloped_BottomRight : Return My.Resources.als_Industrial_Undeveloped_BottomRight

            ' Stage 1 Low is set 1, covering industrial Cases 10 to 18.
            Case TileType.Industrial_Stage1Low_TopLeft : Return My.Resources.als_Industrial_Stage1Low_TopLeft
            Case TileType.Industrial_Stage1Low_TopCenter : Return My.Resources.als_Industrial_Stage1Low_TopCenter
            Case TileType.Industrial_Stage1Low_TopRight : Return My.Resources.als_Industrial_Stage1Low_TopRight
            Case TileType.Industrial_Stage1Low_CenterLeft : Return My.Resources.als_Industrial_Stage1Low_CenterLeft
            ' Stage 1 Low Center is industrial Case 14.
            Case TileType.Industrial_Stage1Low_Center : Return My.Resources.als_Industrial_Stage1Low_Center
            Case TileType.Industrial_Stage1Low_CenterRight : Return My.Resources.als_Industrial_Stage1Low_CenterRight
            Case TileType.Industrial_Stage1Low_BottomLeft : Return My.Resources.als_Industrial_Stage1Low_BottomLeft
            Case TileType.Industrial_Stage1Low_BottomCenter : Return My.Resources.als_Industrial_Stage1Low_BottomCenter
            Case TileType.Industrial_Stage1Low_BottomRight : Return My.Resources.als_Industrial_Stage1Low_BottomRight

            ' Stage 2 Low is set 2, covering Cases 19 to 27.
            Case TileType.Industrial_Stage2Low_TopLeft : Return My.Resources.als_Industrial_Stage2Low_TopLeft
            Case TileType.Industrial_Stage2Low_TopCenter : Return My.Resources.als_Industrial_Stage2Low_TopCenter
            Case TileType.Industrial_Stage2Low_TopRight : Return My.Resources.als_Industrial_Stage2Low_TopRight
            Case TileType.Industrial_Stage2Low_CenterLeft : Return My.Resources.als_Industrial_Stage2Low_CenterLeft
            Case TileType.Industrial_Stage2Low_Center : Return My.Resources.als_Industrial_Stage2Low_Center
            Case TileType.Industrial_Stage2Low_CenterRight : Return My.Resources.als_Industrial_Stage2Low_CenterRight
            Case TileType.Industrial_Stage2Low_BottomLeft : Return My.Resources.als_Industrial_Stage2Low_BottomLeft
            Case TileType.Industrial_Stage2Low_BottomCenter : Return My.Resources.als_Industrial_Stage2Low_BottomCenter
            Case TileType.Industrial_Stage2Low_BottomRight : Return My.Resources.als_Industrial_Stage2Low_BottomRight

            ' Stage 3 Low is set 3, covering Cases 28 to 36.
            Case TileType.Industrial_Stage3Low_TopLeft : Return My.Resources.als_Industrial_Stage3Low_TopLeft
            Case TileType.Industrial_Stage3Low_TopCenter : Return My.Resources.als_Industrial_Stage3Low_TopCenter
            Case TileType.Industrial_Stage3Low_TopRight : Return My.Resources.als_Industrial_Stage3Low_TopRight
            Case TileType.Industrial_Stage3Low_CenterLeft : Return My.Resources.als_Industrial_Stage3Low_CenterLeft
            Case TileType.Industrial_Stage3Low_Center : Return My.Resources.als_Industrial_Stage3Low_Center
            Case TileType.Industrial_Stage3Low_CenterRight : Return My.Resources.als_Industrial_Stage3Low_CenterRight
            Case TileType.Industrial_Stage3Low_BottomLeft : Return My.Resources.als_Industrial_Stage3Low_BottomLeft
            Case TileType.Industrial_Stage3Low_BottomCenter : Return My.Resources.als_Industrial_Stage3Low_BottomCenter
            Case TileType.Industrial_Stage3Low_BottomRight : Return My.Resources.als_Industrial_Stage3Low_BottomRight

            ' Stage 4 Low is set 4, covering Cases 37 to 45. It is the last Low set, and High
            ' follows straight after with no Mid or Upper between them.
            Case TileType.Industrial_Stage4Low_TopLeft : Return My.Resources.als_Industrial_Stage4Low_TopLeft
            Case TileType.Industrial_Stage4Low_TopCenter : Return My.Resources.als_Industrial_Stage4Low_TopCenter
            Case TileType.Industrial_Stage4Low_TopRight : Return My.Resources.als_Industrial_Stage4Low_TopRight
            Case TileType.Industrial_Stage4Low_CenterLeft : Return My.Resources.als_Industrial_Stage4Low_CenterLeft
            Case TileType.Industrial_Stage4Low_Center : Return My.Resources.als_Industrial_Stage4Low_Center
            Case TileType.Industrial_Stage4Low_CenterRight : Return My.Resources.als_Industrial_Stage4Low_CenterRight
            Case TileType.Industrial_Stage4Low_BottomLeft : Return My.Resources.als_Industrial_Stage4Low_BottomLeft
            Case TileType.Industrial_Stage4Low_BottomCenter : Return My.Resources.als_Industrial_Stage4Low_BottomCenter
            ' BottomRight of Stage 4 Low is industrial Case 45.
            Case TileType.Industrial_Stage4Low_BottomRight : Return My.Resources.als_Industrial_Stage4Low_BottomRight

            ' High industrial starts here. Together with Low, that makes eight staged sets, and
            ' with the undeveloped set, 81 industrial Cases.
            Case TileType.Industrial_Stage1High_TopLeft : Return My.Resources.als_Industrial_Stage1High_TopLeft
            ' Stage 1 High is set 1 × 4 + 1 = 5, covering Cases 46 to 54.
            Case TileType.Industrial_Stage1High_TopCenter : Return My.Resources.als_Industrial_Stage1High_TopCenter
            Case TileType.Industrial_Stage1High_TopRight : Return My.Resources.als_Industrial_Stage1High_TopRight
            Case TileType.Industrial_Stage1High_CenterLeft : Return My.Resources.als_Industrial_Stage1High_CenterLeft
            ' Stage 1 High Center is Case 50.
            Case TileType.Industrial_Stage1High_Center : Return My.Resources.als_Industrial_Stage1High_Center
            Case TileType.Industrial_Stage1High_CenterRight : Return My.Resources.als_Industrial_Stage1High_CenterRight
            Case TileType.Industrial_Stage1High_BottomLeft : Return My.Resources.als_Industrial_Stage1High_BottomLeft
            Case TileType.Industrial_Stage1High_BottomCenter : Return My.Resources.als_Industrial_Stage1High_BottomCenter
            Case TileType.Industrial_Stage1High_BottomRight : Return My.Resources.als_Industrial_Stage1High_BottomRight

            ' Stage 2 High is set 6, covering Cases 55 to 63.
            Case TileType.Industrial_Stage2High_TopLeft : Return My.Resources.als_Industrial_Stage2High_TopLeft
            Case TileType.Industrial_Stage2High_TopCenter : Return My.Resources.als_Industrial_Stage2High_TopCenter
            Case TileType.Industrial_Stage2High_TopRight : Return My.Resources.als_Industrial_Stage2High_TopRight
            Case TileType.Industrial_Stage2High_CenterLeft : Return My.Resources.als_Industrial_Stage2High_CenterLeft
            Case TileType.Industrial_Stage2High_Center : Return My.Resources.als_Industrial_Stage2High_Center
            Case TileType.Industrial_Stage2High_CenterRight : Return My.Resources.als_Industrial_Stage2High_CenterRight
            Case TileType.Industrial_Stage2High_BottomLeft : Return My.Resources.als_Industrial_Stage2High_BottomLeft
            Case TileType.Industrial_Stage2High_BottomCenter : Return My.Resources.als_Industrial_Stage2High_BottomCenter
            Case TileType.Industrial_Stage2High_BottomRight : Return My.Resources.als_Industrial_Stage2High_BottomRight

            ' Stage 3 High is set 7, covering Cases 64 to 72.
            Case TileType.Industrial_Stage3High_TopLeft : Return My.Resources.als_Industrial_Stage3High_TopLeft
            Case TileType.Industrial_Stage3High_TopCenter : Return My.Resources.als_Industrial_Stage3High_TopCenter
            Case TileType.Industrial_Stage3High_TopRight : Return My.Resources.als_Industrial_Stage3High_TopRight
            Case TileType.Industrial_Stage3High_CenterLeft : Return My.Resources.als_Industrial_Stage3High_CenterLeft
            Case TileType.Industrial_Stage3High_Center : Return My.Resources.als_Industrial_Stage3High_Center
            Case TileType.Industrial_Stage3High_CenterRight : Return My.Resources.als_Industrial_Stage3High_CenterRight
            Case TileType.Industrial_Stage3High_BottomLeft : Return My.Resources.als_Industrial_Stage3High_BottomLeft
            Case TileType.Industrial_Stage3High_BottomCenter : Return My.Resources.als_Industrial_Stage3High_BottomCenter
            Case TileType.Industrial_Stage3High_BottomRight : Return My.Resources.als_Industrial_Stage3High_BottomRight

            ' Stage 4 High is set 8, covering Cases 73 to 81.
            Case TileType.Industrial_Stage4High_TopLeft : Return My.Resources.als_Industrial_Stage4High_TopLeft
            Case TileType.Industrial_Stage4High_TopCenter : Return My.Resources.als_Industrial_Stage4High_TopCenter
            Case TileType.Industrial_Stage4High_TopRight : Return My.Resources.als_Industrial_Stage4High_TopRight
            Case TileType.Industrial_Stage4High_CenterLeft : Return My.Resources.als_Industrial_Stage4High_CenterLeft
            Case TileType.Industrial_Stage4High_Center : Return My.Resources.als_Industrial_Stage4High_Center
            Case TileType.Industrial_Stage4High_CenterRight : Return My.Resources.als_Industrial_Stage4High_CenterRight
            Case TileType.Industrial_Stage4High_BottomLeft : Return My.Resources.als_Industrial_Stage4High_BottomLeft
            Case TileType.Industrial_Stage4High_BottomCenter : Return My.Resources.als_Industrial_Stage4High_BottomCenter
            ' BottomRight of Stage 4 High is industrial Case 81, the last one.
            Case TileType.Industrial_Stage4High_BottomRight : Return My.Resources.als_Industrial_Stage4High_BottomRight
#End Region

#Region "Standard Buildings"
            ' The police station has its own nine-image set. The police headquarters does not use
            ' it; it uses the shared als_Present set.
            Case TileType.PoliceStation_TopLeft : Return My.Resources.als_PoliceStation_TopLeft
            ' Police station resource names follow the rule of als_ plus the tile name, like the
            ' zone sets. The police headquarters does not: its tiles point at als_Present.
            Case TileType.PoliceStation_TopCenter : Return My.Resources.als_PoliceStation_TopCenter
            Case TileType.PoliceStation_TopRight : Return My.Resources.als_PoliceStation_TopRight
            Case TileType.PoliceStation_CenterLeft : Return My.Resources.als_PoliceStation_CenterLeft
            ' The police station Center is index 4 of its own set.
            Case TileType.PoliceStation_Center : Return My.Resources.als_PoliceStation_Center
            Case TileType.PoliceStation_CenterRight : Return My.Resources.als_PoliceStation_CenterRight
            Case TileType.PoliceStation_BottomLeft : Return My.Resources.als_PoliceStation_BottomLeft
            Case TileType.PoliceStation_BottomCenter : Return My.Resources.als_PoliceStation_BottomCenter
            ' BottomRight ends the nine police station Cases, each on a distinct resource.
            Case TileType.PoliceStation_BottomRight : Return My.Resources.als_PoliceStation_BottomRight

            ' The fire department has its own nine-image set, separate from the fire headquarters,
            ' which uses the shared als_Present set.
            Case TileType.FireDepartment_TopLeft : Return My.Resources.als_FireDepartment_TopLeft
            ' Fire department resources also follow the rule of als_ plus the tile name. Changing
            ' them leaves the fire headquarters untouched.
            Case TileType.FireDepartment_TopCenter : Return My.Resources.als_FireDepartment_TopCenter
            Case TileType.FireDepartment_TopRight : Return My.Resources.als_FireDepartment_TopRight
            Case TileType.FireDepartment_CenterLeft : Return My.Resources.als_FireDepartment_CenterLeft
            ' The fire department Center, index 4.
            Case TileType.FireDepartment_Center : Return My.Resources.als_FireDepartment_Center
            Case TileType.FireDepartment_CenterRight : Return My.Resources.als_FireDepartment_CenterRight
            Case TileType.FireDepartment_BottomLeft : Return My.Resources.als_FireDepartment_BottomLeft
            Case TileType.FireDepartment_BottomCenter : Return My.Resources.als_FireDepartment_BottomCenter
            ' BottomRight ends the nine fire department Cases.
            Case TileType.FireDepartment_BottomRight : Return My.Resources.als_FireDepartment_BottomRight

            ' The open stadium is a 4 by 4 block of sixteen tiles. Its rows are Top, Upper, Lower
            ' and Bottom, and its columns are Left, CenterL, CenterR and Right. It shares these
            ' sixteen pictures with the domed stadium, so the two stadium kinds look the same
            ' here.
            Case TileType.StadiumOpen_TopLeft : Return My.Resources.als_Stadium_TopLeft
            ' Counting from 0 as row times 4 plus column, TopCenterL is 0 × 4 + 1 = 1 and
            ' TopCenterR is 2. CenterL and CenterR name the two middle columns, because a block
            ' four tiles wide has no single centre column.
            Case TileType.StadiumOpen_TopCenterL : Return My.Resources.als_Stadium_TopCenterL
            Case TileType.StadiumOpen_TopCenterR : Return My.Resources.als_Stadium_TopCenterR
            Case TileType.StadiumOpen_TopRight : Return My.Resources.als_Stadium_TopRight
            ' UpperLeft starts the second row at index 1 × 4 + 0 = 4. UpperCenterL and
            ' UpperCenterR are 5 and 6, and UpperRight is 7.
            Case TileType.StadiumOpen_UpperLeft : Return My.Resources.als_Stadium_UpperLeft
            Case TileType.StadiumOpen_UpperCenterL : Return My.Resources.als_Stadium_UpperCenterL
            Case TileType.StadiumOpen_UpperCenterR : Return My.Resources.als_Stadium_UpperCenterR
            Case TileType.StadiumOpen_UpperRight : Return My.Resources.als_Stadium_UpperRight
            ' LowerLeft starts the third row at index 8, and LowerRight ends it at 11.
            Case TileType.StadiumOpen_LowerLeft : Return My.Resources.als_Stadium_LowerLeft
            Case TileType.StadiumOpen_LowerCenterL : Return My.Resources.als_Stadium_LowerCenterL
            Case TileType.StadiumOpen_LowerCenterR : Return My.Resources.als_Stadium_LowerCenterR
            Case TileType.StadiumOpen_LowerRight : Return My.Resources.als_Stadium_LowerRight
            ' BottomLeft starts the last row at index 12. BottomRight, three lines on, is 15.
            Case TileType.StadiumOpen_BottomLeft : Return My.Resources.als_Stadium_BottomLeft
            Case TileType.StadiumOpen_BottomCenterL : Return My.Resources.als_Stadium_BottomCenterL
            Case TileType.StadiumOpen_BottomCenterR : Return My.Resources.als_Stadium_BottomCenterR
            ' BottomRight is the sixteenth open stadium Case. Its resource name drops the Open
            ' part, which is why the domed stadium can reach the same set.
            Case TileType.StadiumOpen_BottomRight : Return My.Resources.als_Stadium_BottomRight

            ' The seaport uses the same 4 by 4 naming as the stadium, but with its own sixteen
            ' pictures.
            Case TileType.Seaport_TopLeft : Return My.Resources.als_Seaport_TopLeft
            ' Seaport tile names follow the rule of als_ plus the tile name, where the open
            ' stadium's did not: StadiumOpen_TopLeft leads to als_Stadium_TopLeft. TopCenterL here
            ' is index 1.
            Case TileType.Seaport_TopCenterL : Return My.Resources.als_Seaport_TopCenterL
            Case TileType.Seaport_TopCenterR : Return My.Resources.als_Seaport_TopCenterR
            Case TileType.Seaport_TopRight : Return My.Resources.als_Seaport_TopRight
            ' Seaport UpperLeft is index 4, the start of the second row.
            Case TileType.Seaport_UpperLeft : Return My.Resources.als_Seaport_UpperLeft
            Case TileType.Seaport_UpperCenterL : Return My.Resources.als_Seaport_UpperCenterL
            Case TileType.Seaport_UpperCenterR : Return My.Resources.als_Seaport_UpperCenterR
            Case TileType.Seaport_UpperRight : Return My.Resources.als_Seaport_UpperRight
            ' Seaport LowerLeft is index 8, the start of the third row.
            Case TileType.Seaport_LowerLeft : Return My.Resources.als_Seaport_LowerLeft
            Case TileType.Seaport_LowerCenterL : Return My.Resources.als_Seaport_LowerCenterL
            Case TileType.Seaport_LowerCenterR : Return My.Resources.als_Seaport_LowerCenterR
            Case TileType.Seaport_LowerRight : Return My.Resources.als_Seaport_LowerRight
            ' Seaport BottomLeft is index 12, the start of the last row.
            Case TileType.Seaport_BottomLeft : Return My.Resources.als_Seaport_BottomLeft
            Case TileType.Seaport_BottomCenterL : Return My.Resources.als_Seaport_BottomCenterL
            Case TileType.Seaport_BottomCenterR : Return My.Resources.als_Seaport_BottomCenterR
            ' BottomRight ends the sixteen seaport Cases. All of them use resources that no other
            ' kind shares.
            Case TileType.Seaport_BottomRight : Return My.Resources.als_Seaport_BottomRight

            ' The nuclear and coal plants share the PowerPlant set of sixteen pictures. This view
            ' shows that a plant stands there, but not its kind.
            Case TileType.NuclearPlant_TopLeft : Return My.Resources.als_PowerPlant_TopLeft
            ' Nuclear tiles drop the NuclearPlant name in their resource and lead to
            ' als_PowerPlant, the set the coal plant uses too. TopCenterL is index 1.
            Case TileType.NuclearPlant_TopCenterL : Return My.Resources.als_PowerPlant_TopCenterL
            Case TileType.NuclearPlant_TopCenterR : Return My.Resources.als_PowerPlant_TopCenterR
            Case TileType.NuclearPlant_TopRight : Return My.Resources.als_PowerPlant_TopRight
            ' Nuclear UpperLeft is index 4 on the shared PowerPlant set.
            Case TileType.NuclearPlant_UpperLeft : Return My.Resources.als_PowerPlant_UpperLeft
            Case TileType.NuclearPlant_UpperCenterL : Return My.Resources.als_PowerPlant_UpperCenterL
            Case TileType.NuclearPlant_UpperCenterR : Return My.Resources.als_PowerPlant_UpperCenterR
            Case TileType.NuclearPlant_UpperRight : Return My.Resources.als_PowerPlant_UpperRight
            ' Nuclear LowerLeft is index 8.
            Case TileType.NuclearPlant_LowerLeft : Return My.Resources.als_PowerPlant_LowerLeft
            Case TileType.NuclearPlant_LowerCenterL : Return My.Resources.als_PowerPlant_LowerCenterL
            Case TileType.NuclearPlant_LowerCenterR : Return My.Resources.als_PowerPlant_LowerCenterR
            Case TileType.NuclearPlant_LowerRight : Return My.Resources.als_PowerPlant_LowerRight
            ' Nuclear BottomLeft is index 12. BottomRight follows at 15.
            Case TileType.NuclearPlant_BottomLeft : Return My.Resources.als_PowerPlant_BottomLeft
            Case TileType.NuclearPlant_BottomCenterL : Return My.Resources.als_PowerPlant_BottomCenterL
            Case TileType.NuclearPlant_BottomCenterR : Return My.Resources.als_PowerPlant_BottomCenterR
            ' The sixteenth nuclear Case. The coal plant list that follows must keep the same
            ' order and resources, or the two plants would differ in this view.
            Case TileType.NuclearPlant_BottomRight : Return My.Resources.als_PowerPlant_BottomRight

            ' These are the same sixteen pictures as the nuclear plant, position for position, so
            ' a change to one set's resources changes both plants.
            Case TileType.CoalPlant_TopLeft : Return My.Resources.als_PowerPlant_TopLeft
            ' Coal TopCenterL leads to als_PowerPlant_TopCenterL, the same resource as
            ' NuclearPlant_TopCenterL.
            Case TileType.CoalPlant_TopCenterL : Return My.Resources.als_PowerPlant_TopCenterL
            Case TileType.CoalPlant_TopCenterR : Return My.Resources.als_PowerPlant_TopCenterR
            Case TileType.CoalPlant_TopRight : Return My.Resources.als_PowerPlant_TopRight
            ' Coal UpperLeft, index 4, shared with the nuclear plant.
            Case TileType.CoalPlant_UpperLeft : Return My.Resources.als_PowerPlant_UpperLeft
            Case TileType.CoalPlant_UpperCenterL : Return My.Resources.als_PowerPlant_UpperCenterL
            Case TileType.CoalPlant_UpperCenterR : Return My.Resources.als_PowerPlant_UpperCenterR
            Case TileType.CoalPlant_UpperRight : Return My.Resources.als_PowerPlant_UpperRight
            ' Coal LowerLeft, index 8, shared with the nuclear plant.
            Case TileType.CoalPlant_LowerLeft : Return My.Resources.als_PowerPlant_LowerLeft
            Case TileType.CoalPlant_LowerCenterL : Return My.Resources.als_PowerPlant_LowerCenterL
            Case TileType.CoalPlant_LowerCenterR : Return My.Resources.als_PowerPlant_LowerCenterR
            Case TileType.CoalPlant_LowerRight : Return My.Resources.als_PowerPlant_LowerRight
            ' Coal BottomLeft, index 12, shared with the nuclear plant.
            Case TileType.CoalPlant_BottomLeft : Return My.Resources.als_PowerPlant_BottomLeft
            Case TileType.CoalPlant_BottomCenterL : Return My.Resources.als_PowerPlant_BottomCenterL
            Case TileType.CoalPlant_BottomCenterR : Return My.Resources.als_PowerPlant_BottomCenterR
            ' This is the last of 32 power plant Cases. They share 16 resources, two Cases for
            ' each one.
            Case TileType.CoalPlant_BottomRight : Return My.Resources.als_PowerPlant_BottomRight
#End Region

#Region "Multi-Part Buildings"
            ' The airport is a 6 by 6 block of thirty-six tiles. Its rows are Top, 2nd to 5th and
            ' Bottom, and its columns are Left, 2 to 5 and Right, each position with its own
            ' picture. For example, the third tile of the fourth row is Airport_4thRow3, and the
            ' last tile is Airport_BottomRight.
            Case TileType.Airport_TopLeft : Return My.Resources.als_Airport_TopLeft
            ' Counting from 0 as row times 6 plus column, TopRow2 is index 1. The number in a name
            ' is the column counted from 1, so Row2 is column index 1 and Row5 is column index 4.
            Case TileType.Airport_TopRow2 : Return My.Resources.als_Airport_TopRow2
            Case TileType.Airport_TopRow3 : Return My.Resources.als_Airport_TopRow3
            Case TileType.Airport_TopRow4 : Return My.Resources.als_Airport_TopRow4
            Case TileType.Airport_TopRow5 : Return My.Resources.als_Airport_TopRow5
            ' TopRight is index 5, the end of the first row.
            Case TileType.Airport_TopRight : Return My.Resources.als_Airport_TopRight
            ' 2ndRowLeft starts the second row at index 1 × 6 + 0 = 6.
            Case TileType.Airport_2ndRowLeft : Return My.Resources.als_Airport_2ndRowLeft
            Case TileType.Airport_2ndRow2 : Return My.Resources.als_Airport_2ndRow2
            Case TileType.Airport_2ndRow3 : Return My.Resources.als_Airport_2ndRow3
            Case TileType.Airport_2ndRow4 : Return My.Resources.als_Airport_2ndRow4
            Case TileType.Airport_2ndRow5 : Return My.Resources.als_Airport_2ndRow5
            Case TileType.Airport_2ndRowRight : Return My.Resources.als_Airport_2ndRowRight
            ' 3rdRowLeft starts the third row at index 12.
            Case TileType.Airport_3rdRowLeft : Return My.Resources.als_Airport_3rdRowLeft
            Case TileType.Airport_3rdRow2 : Return My.Resources.als_Airport_3rdRow2
            Case TileType.Airport_3rdRow3 : Return My.Resources.als_Airport_3rdRow3
            Case TileType.Airport_3rdRow4 : Return My.Resources.als_Airport_3rdRow4
            Case TileType.Airport_3rdRow5 : Return My.Resources.als_Airport_3rdRow5
            Case TileType.Airport_3rdRowRight : Return My.Resources.als_Airport_3rdRowRight
            ' 4thRowLeft starts the fourth row at index 18. The 4thRow3 example in the region
            ' comment works out to 3 × 6 + 2 = 20.
            Case TileType.Airport_4thRowLeft : Return My.Resources.als_Airport_4thRowLeft
            Case TileType.Airport_4thRow2 : Return My.Resources.als_Airport_4thRow2
            Case TileType.Airport_4thRow3 : Return My.Resources.als_Airport_4thRow3
            Case TileType.Airport_4thRow4 : Return My.Resources.als_Airport_4thRow4
            Case TileType.Airport_4thRow5 : Return My.Resources.als_Airport_4thRow5
            Case TileType.Airport_4thRowRight : Return My.Resources.als_Airport_4thRowRight
            ' 5thRowLeft starts the fifth row at index 24.
            Case TileType.Airport_5thRowLeft : Return My.Resources.als_Airport_5thRowLeft
            Case TileType.Airport_5thRow2 : Return My.Resources.als_Airport_5thRow2
            Case TileType.Airport_5thRow3 : Return My.Resources.als_Airport_5thRow3
            Case TileType.Airport_5thRow4 : Return My.Resources.als_Airport_5thRow4
            Case TileType.Airport_5thRow5 : Return My.Resources.als_Airport_5thRow5
            Case TileType.Airport_5thRowRight : Return My.Resources.als_Airport_5thRowRight
            ' BottomLeft starts the last row at index 30. BottomRight, five lines on, is 35.
            Case TileType.Airport_BottomLeft : Return My.Resources.als_Airport_BottomLeft
            Case TileType.Airport_BottomRow2 : Return My.Resources.als_Airport_BottomRow2
            Case TileType.Airport_BottomRow3 : Return My.Resources.als_Airport_BottomRow3
            Case TileType.Airport_BottomRow4 : Return My.Resources.als_Airport_BottomRow4
            Case TileType.Airport_BottomRow5 : Return My.Resources.als_Airport_BottomRow5
            ' BottomRight is the 36th airport Case. All 36 resources are distinct, which makes
            ' this the largest single set of positions in the function.
            Case TileType.Airport_BottomRight : Return My.Resources.als_Airport_BottomRight
#End Region

#Region "Unique Buildings"
            ' Every building in this region uses the one als_Present nine-image set. That covers
            ' all four mayor's house stages, the bank, amusement park, zoo, casino, both
            ' headquarters, fountain, statue, expo, windmill, library, large park and train
            ' station. This view therefore shows where such a building stands, but not which one
            ' it is or what stage it has reached. A new building of this kind needs nine Cases
            ' pointing at the same nine resources, position for position.
            Case TileType.MayorsHouse_Stage1_TopLeft : Return My.Resources.als_Present_TopLeft
            ' Here the resource names drop the building name. Each of the nine als_Present
            ' positions is shared by seventeen kinds: four mayor's house stages and thirteen other
            ' buildings, 17 × 9 = 153 Cases in all.
            Case TileType.MayorsHouse_Stage1_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.MayorsHouse_Stage1_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.MayorsHouse_Stage1_CenterLeft : Return My.Resources.als_Present_CenterLeft
            ' The stage 1 Center leads to als_Present_Center, the same resource every landmark
            ' Center uses.
            Case TileType.MayorsHouse_Stage1_Center : Return My.Resources.als_Present_Center
            Case TileType.MayorsHouse_Stage1_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.MayorsHouse_Stage1_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.MayorsHouse_Stage1_BottomCenter : Return My.Resources.als_Present_BottomCenter
            ' BottomRight ends the nine stage 1 Cases, Cases 1 to 9 of the 153 on als_Present.
            Case TileType.MayorsHouse_Stage1_BottomRight : Return My.Resources.als_Present_BottomRight

            ' Stage 2 uses the same pictures as stage 1, so a change of mayor's house stage does
            ' not show in this view.
            Case TileType.MayorsHouse_Stage2_TopLeft : Return My.Resources.als_Present_TopLeft
            ' Stage 2 covers shared-set Cases 10 to 18. Its TopCenter is the same resource as the
            ' stage 1 TopCenter.
            Case TileType.MayorsHouse_Stage2_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.MayorsHouse_Stage2_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.MayorsHouse_Stage2_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.MayorsHouse_Stage2_Center : Return My.Resources.als_Present_Center
            Case TileType.MayorsHouse_Stage2_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.MayorsHouse_Stage2_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.MayorsHouse_Stage2_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.MayorsHouse_Stage2_BottomRight : Return My.Resources.als_Present_BottomRight

            ' Stage 3 uses the same shared pictures.
            Case TileType.MayorsHouse_Stage3_TopLeft : Return My.Resources.als_Present_TopLeft
            ' Stage 3 covers shared-set Cases 19 to 27.
            Case TileType.MayorsHouse_Stage3_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.MayorsHouse_Stage3_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.MayorsHouse_Stage3_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.MayorsHouse_Stage3_Center : Return My.Resources.als_Present_Center
            Case TileType.MayorsHouse_Stage3_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.MayorsHouse_Stage3_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.MayorsHouse_Stage3_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.MayorsHouse_Stage3_BottomRight : Return My.Resources.als_Present_BottomRight

            ' Stage 4 uses the same shared pictures. All thirty-six mayor's house Cases repeat the
            ' same nine resources.
            Case TileType.MayorsHouse_Stage4_TopLeft : Return My.Resources.als_Present_TopLeft
            ' Stage 4 covers shared-set Cases 28 to 36, the last of the mayor's house stages.
            Case TileType.MayorsHouse_Stage4_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.MayorsHouse_Stage4_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.MayorsHouse_Stage4_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.MayorsHouse_Stage4_Center : Return My.Resources.als_Present_Center
            Case TileType.MayorsHouse_Stage4_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.MayorsHouse_Stage4_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.MayorsHouse_Stage4_BottomCenter : Return My.Resources.als_Present_BottomCenter
            ' BottomRight of stage 4 is shared-set Case 36. The four stages use 36 Cases and still
            ' only nine resources.
            Case TileType.MayorsHouse_Stage4_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The bank uses the shared set, so it looks the same as the other landmarks in this
            ' region.
            Case TileType.Bank_TopLeft : Return My.Resources.als_Present_TopLeft
            ' The bank covers shared-set Cases 37 to 45.
            Case TileType.Bank_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Bank_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Bank_CenterLeft : Return My.Resources.als_Present_CenterLeft
            ' The bank Center is the same resource as every other Center on als_Present.
            Case TileType.Bank_Center : Return My.Resources.als_Present_Center
            Case TileType.Bank_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Bank_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Bank_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Bank_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The amusement park covers shared-set Cases 46 to 54.
            Case TileType.AmusementPark_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.AmusementPark_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.AmusementPark_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.AmusementPark_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.AmusementPark_Center : Return My.Resources.als_Present_Center
            Case TileType.AmusementPark_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.AmusementPark_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.AmusementPark_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.AmusementPark_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The zoo covers shared-set Cases 55 to 63.
            Case TileType.Zoo_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.Zoo_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Zoo_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Zoo_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.Zoo_Center : Return My.Resources.als_Present_Center
            Case TileType.Zoo_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Zoo_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Zoo_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Zoo_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The casino covers shared-set Cases 64 to 72.
            Case TileType.Casino_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.Casino_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Casino_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Casino_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.Casino_Center : Return My.Resources.als_Present_Center
            Case TileType.Casino_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Casino_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Casino_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Casino_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The police headquarters uses the shared set, not the police station pictures above.
            Case TileType.PoliceHQ_TopLeft : Return My.Resources.als_Present_TopLeft
            ' The police headquarters covers shared-set Cases 73 to 81.
            Case TileType.PoliceHQ_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.PoliceHQ_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.PoliceHQ_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.PoliceHQ_Center : Return My.Resources.als_Present_Center
            Case TileType.PoliceHQ_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.PoliceHQ_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.PoliceHQ_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.PoliceHQ_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The fire headquarters uses the shared set, not the fire department pictures above.
            Case TileType.FireHQ_TopLeft : Return My.Resources.als_Present_TopLeft
            ' The fire headquarters covers shared-set Cases 82 to 90.
            Case TileType.FireHQ_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.FireHQ_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.FireHQ_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.FireHQ_Center : Return My.Resources.als_Present_Center
            Case TileType.FireHQ_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.FireHQ_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.FireHQ_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.FireHQ_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The fountain covers shared-set Cases 91 to 99.
            Case TileType.Fountain_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.Fountain_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Fountain_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Fountain_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.Fountain_Center : Return My.Resources.als_Present_Center
            Case TileType.Fountain_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Fountain_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Fountain_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Fountain_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The statue covers shared-set Cases 100 to 108.
            Case TileType.MarioStatue_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.MarioStatue_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.MarioStatue_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.MarioStatue_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.MarioStatue_Center : Return My.Resources.als_Present_Center
            Case TileType.MarioStatue_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.MarioStatue_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.MarioStatue_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.MarioStatue_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The expo covers shared-set Cases 109 to 117.
            Case TileType.Expo_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.Expo_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Expo_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Expo_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.Expo_Center : Return My.Resources.als_Present_Center
            Case TileType.Expo_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Expo_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Expo_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Expo_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The windmill covers shared-set Cases 118 to 126.
            Case TileType.Windmill_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.Windmill_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Windmill_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Windmill_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.Windmill_Center : Return My.Resources.als_Present_Center
            Case TileType.Windmill_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Windmill_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Windmill_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Windmill_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The library covers shared-set Cases 127 to 135.
            Case TileType.Library_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.Library_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.Library_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.Library_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.Library_Center : Return My.Resources.als_Present_Center
            Case TileType.Library_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.Library_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.Library_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.Library_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The large park covers shared-set Cases 136 to 144. Unlike the one-tile small park,
            ' it has nine positions.
            Case TileType.LargePark_TopLeft : Return My.Resources.als_Present_TopLeft
            Case TileType.LargePark_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.LargePark_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.LargePark_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.LargePark_Center : Return My.Resources.als_Present_Center
            Case TileType.LargePark_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.LargePark_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.LargePark_BottomCenter : Return My.Resources.als_Present_BottomCenter
            Case TileType.LargePark_BottomRight : Return My.Resources.als_Present_BottomRight

            ' The train station uses the shared landmark set, not the road/rail picture, so it is
            ' drawn as a landmark rather than as part of the rail network.
            Case TileType.TrainStation_TopLeft : Return My.Resources.als_Present_TopLeft
            ' The train station covers shared-set Cases 145 to 153, the last seventeenth of the
            ' shared set.
            Case TileType.TrainStation_TopCenter : Return My.Resources.als_Present_TopCenter
            Case TileType.TrainStation_TopRight : Return My.Resources.als_Present_TopRight
            Case TileType.TrainStation_CenterLeft : Return My.Resources.als_Present_CenterLeft
            Case TileType.TrainStation_Center : Return My.Resources.als_Present_Center
            Case TileType.TrainStation_CenterRight : Return My.Resources.als_Present_CenterRight
            Case TileType.TrainStation_BottomLeft : Return My.Resources.als_Present_BottomLeft
            Case TileType.TrainStation_BottomCenter : Return My.Resources.als_Present_BottomCenter
            ' BottomRight is Case 153 of 153 on als_Present. Editing any of these nine resources
            ' changes all seventeen kinds at the same position.
            Case TileType.TrainStation_BottomRight : Return My.Resources.als_Present_BottomRight
#End Region

#Region "Draw Bridge"
            ' All ten drawbridge kinds map to the water picture. The plain over-water road kinds,
            ' Road_LineEW_Water and Road_LineNS_Water, map to the road/rail picture instead. A
            ' road crossing by drawbridge therefore shows water at the bridge tiles, while a road
            ' crossing water any other way shows as road.
            Case TileType.Road_DrawbridgeClear_A : Return My.Resources.als_Water
            ' The two Clear kinds carry A and B suffixes but no position. Each adds one Case that
            ' returns als_Water.
            Case TileType.Road_DrawbridgeClear_B : Return My.Resources.als_Water
            ' The EW parts are listed TopLeft, BottomLeft, TopRight, BottomRight, column by
            ' column. The NS parts below start at BottomLeft instead. All ten return als_Water, so
            ' the order has no effect.
            Case TileType.Road_DrawbridgeEW_TopLeft : Return My.Resources.als_Water
            Case TileType.Road_DrawbridgeEW_BottomLeft : Return My.Resources.als_Water
            Case TileType.Road_DrawbridgeEW_TopRight : Return My.Resources.als_Water
            Case TileType.Road_DrawbridgeEW_BottomRight : Return My.Resources.als_Water
            ' The four NS parts follow the four EW parts. Together with the two Clear kinds they
            ' make the ten drawbridge Cases.
            Case TileType.Road_DrawbridgeNS_BottomLeft : Return My.Resources.als_Water
            Case TileType.Road_DrawbridgeNS_BottomRight : Return My.Resources.als_Water
            Case TileType.Road_DrawbridgeNS_TopLeft : Return My.Resources.als_Water
            ' NS TopRight is the last drawbridge Case. A road kind added outside this region, such
            ' as a new over-water road, would not pick up the water picture automatically.
            Case TileType.Road_DrawbridgeNS_TopRight : Return My.Resources.als_Water
#End Region

#Region "Stadium (Domed)"
            ' The domed stadium uses exactly the sixteen pictures of the open stadium. It sits in
            ' a separate region, but that has no effect because each value appears only once in
            ' the Select Case.
            Case TileType.StadiumDomed_TopLeft : Return My.Resources.als_Stadium_TopLeft
            ' The domed TopCenterL leads to als_Stadium_TopCenterL, index 1, the same resource as
            ' StadiumOpen_TopCenterL.
            Case TileType.StadiumDomed_TopCenterL : Return My.Resources.als_Stadium_TopCenterL
            Case TileType.StadiumDomed_TopCenterR : Return My.Resources.als_Stadium_TopCenterR
            Case TileType.StadiumDomed_TopRight : Return My.Resources.als_Stadium_TopRight
            ' Domed UpperLeft, index 4, shared with the open stadium.
            Case TileType.StadiumDomed_UpperLeft : Return My.Resources.als_Stadium_UpperLeft
            Case TileType.StadiumDomed_UpperCenterL : Return My.Resources.als_Stadium_UpperCenterL
            Case TileType.StadiumDomed_UpperCenterR : Return My.Resources.als_Stadium_UpperCenterR
            Case TileType.StadiumDomed_UpperRight : Return My.Resources.als_Stadium_UpperRight
            ' Domed LowerLeft, index 8, shared with the open stadium.
            Case TileType.StadiumDomed_LowerLeft : Return My.Resources.als_Stadium_LowerLeft
            Case TileType.StadiumDomed_LowerCenterL : Return My.Resources.als_Stadium_LowerCenterL
            Case TileType.StadiumDomed_LowerCenterR : Return My.Resources.als_Stadium_LowerCenterR
            Case TileType.StadiumDomed_LowerRight : Return My.Resources.als_Stadium_LowerRight
            ' Domed BottomLeft, index 12, shared with the open stadium.
            Case TileType.StadiumDomed_BottomLeft : Return My.Resources.als_Stadium_BottomLeft
            Case TileType.StadiumDomed_BottomCenterL : Return My.Resources.als_Stadium_BottomCenterL
            Case TileType.StadiumDomed_BottomCenterR : Return My.Resources.als_Stadium_BottomCenterR
            ' This is the sixteenth domed Case. Open and domed stadiums together make 32 Cases on
            ' 16 resources.
            Case TileType.StadiumDomed_BottomRight : Return My.Resources.als_Stadium_BottomRight
#End Region

#Region "Residential Top Buildings"
            ' East-west top buildings are listed as two halves, west and east. Each half has its
            ' own nine-position set, so the eighteen Cases give every tile of both halves a
            ' distinct picture.
            Case TileType.Residential_TopEW_WestHalf_TopLeft : Return My.Resources.als_Residential_TopEW_WestHalf_TopLeft
            ' Top-building resource names follow the rule of als_ plus the tile name.
            ' WestHalf_TopCenter leads to als_Residential_TopEW_WestHalf_TopCenter, index 1 of the
            ' west half.
            Case TileType.Residential_TopEW_WestHalf_TopCenter : Return My.Resources.als_Residential_TopEW_WestHalf_TopCenter
            Case TileType.Residential_TopEW_WestHalf_TopRight : Return My.Resources.als_Residential_TopEW_WestHalf_TopRight
            Case TileType.Residential_TopEW_WestHalf_CenterLeft : Return My.Resources.als_Residential_TopEW_WestHalf_CenterLeft
            ' The west half Center, index 4 of its own nine-image set.
            Case TileType.Residential_TopEW_WestHalf_Center : Return My.Resources.als_Residential_TopEW_WestHalf_Center
            Case TileType.Residential_TopEW_WestHalf_CenterRight : Return My.Resources.als_Residential_TopEW_WestHalf_CenterRight
            Case TileType.Residential_TopEW_WestHalf_BottomLeft : Return My.Resources.als_Residential_TopEW_WestHalf_BottomLeft
            Case TileType.Residential_TopEW_WestHalf_BottomCenter : Return My.Resources.als_Residential_TopEW_WestHalf_BottomCenter
            ' BottomRight ends the west half at nine Cases.
            Case TileType.Residential_TopEW_WestHalf_BottomRight : Return My.Resources.als_Residential_TopEW_WestHalf_BottomRight

            ' The east half uses its own nine pictures, separate from the west half.
            Case TileType.Residential_TopEW_EastHalf_TopLeft : Return My.Resources.als_Residential_TopEW_EastHalf_TopLeft
            ' Swapping WestHalf and EastHalf in a Case still compiles, because both resources
            ' exist, and the two halves would then trade pictures. The east half TopCenter is
            ' index 1 of its set.
            Case TileType.Residential_TopEW_EastHalf_TopCenter : Return My.Resources.als_Residential_TopEW_EastHalf_TopCenter
            Case TileType.Residential_TopEW_EastHalf_TopRight : Return My.Resources.als_Residential_TopEW_EastHalf_TopRight
            Case TileType.Residential_TopEW_EastHalf_CenterLeft : Return My.Resources.als_Residential_TopEW_EastHalf_CenterLeft
            ' The east half Center, index 4, separate from the west half Center.
            Case TileType.Residential_TopEW_EastHalf_Center : Return My.Resources.als_Residential_TopEW_EastHalf_Center
            Case TileType.Residential_TopEW_EastHalf_CenterRight : Return My.Resources.als_Residential_TopEW_EastHalf_CenterRight
            Case TileType.Residential_TopEW_EastHalf_BottomLeft : Return My.Resources.als_Residential_TopEW_EastHalf_BottomLeft
            Case TileType.Residential_TopEW_EastHalf_BottomCenter : Return My.Resources.als_Residential_TopEW_EastHalf_BottomCenter
            ' BottomRight ends the east half. The two halves give 18 east-west Cases on 18
            ' resources.
            Case TileType.Residential_TopEW_EastHalf_BottomRight : Return My.Resources.als_Residential_TopEW_EastHalf_BottomRight

            ' North-south top buildings are split into north and south halves in the same way,
            ' each with its own nine pictures.
            Case TileType.Residential_TopNS_NorthHalf_TopLeft : Return My.Resources.als_Residential_TopNS_NorthHalf_TopLeft
            ' The north half TopCenter, index 1. North-south top buildings have their own
            ' resources, separate from the east-west ones.
            Case TileType.Residential_TopNS_NorthHalf_TopCenter : Return My.Resources.als_Residential_TopNS_NorthHalf_TopCenter
            Case TileType.Residential_TopNS_NorthHalf_TopRight : Return My.Resources.als_Residential_TopNS_NorthHalf_TopRight
            Case TileType.Residential_TopNS_NorthHalf_CenterLeft : Return My.Resources.als_Residential_TopNS_NorthHalf_CenterLeft
            ' The north half Center, index 4.
            Case TileType.Residential_TopNS_NorthHalf_Center : Return My.Resources.als_Residential_TopNS_NorthHalf_Center
            Case TileType.Residential_TopNS_NorthHalf_CenterRight : Return My.Resources.als_Residential_TopNS_NorthHalf_CenterRight
            Case TileType.Residential_TopNS_NorthHalf_BottomLeft : Return My.Resources.als_Residential_TopNS_NorthHalf_BottomLeft
            Case TileType.Residential_TopNS_NorthHalf_BottomCenter : Return My.Resources.als_Residential_TopNS_NorthHalf_BottomCenter
            ' BottomRight ends the north half at nine Cases.
            Case TileType.Residential_TopNS_NorthHalf_BottomRight : Return My.Resources.als_Residential_TopNS_NorthHalf_BottomRight

            ' The south half uses its own nine pictures, separate from the north half.
            Case TileType.Residential_TopNS_SouthHalf_TopLeft : Return My.Resources.als_Residential_TopNS_SouthHalf_TopLeft
            ' The south half TopCenter, index 1 of its own set.
            Case TileType.Residential_TopNS_SouthHalf_TopCenter : Return My.Resources.als_Residential_TopNS_SouthHalf_TopCenter
            Case TileType.Residential_TopNS_SouthHalf_TopRight : Return My.Resources.als_Residential_TopNS_SouthHalf_TopRight
            Case TileType.Residential_TopNS_SouthHalf_CenterLeft : Return My.Resources.als_Residential_TopNS_SouthHalf_CenterLeft
            ' The south half Center, index 4.
            Case TileType.Residential_TopNS_SouthHalf_Center : Return My.Resources.als_Residential_TopNS_SouthHalf_Center
            Case TileType.Residential_TopNS_SouthHalf_CenterRight : Return My.Resources.als_Residential_TopNS_SouthHalf_CenterRight
            Case TileType.Residential_TopNS_SouthHalf_BottomLeft : Return My.Resources.als_Residential_TopNS_SouthHalf_BottomLeft
            Case TileType.Residential_TopNS_SouthHalf_BottomCenter : Return My.Resources.als_Residential_TopNS_SouthHalf_BottomCenter
            ' This ends the 36 residential top-building Cases, each on its own resource.
            Case TileType.Residential_TopNS_SouthHalf_BottomRight : Return My.Resources.als_Residential_TopNS_SouthHalf_BottomRight
#End Region

#Region "Commercial Top Buildings"
            ' Commercial top buildings follow the residential top-building pattern: west and east
            ' halves, then north and south halves, nine distinct pictures each.
            Case TileType.Commercial_TopEW_WestHalf_TopLeft : Return My.Resources.als_Commercial_TopEW_WestHalf_TopLeft
            ' The commercial west half TopCenter follows the rule of als_ plus the tile name, just
            ' as the residential top buildings do.
            Case TileType.Commercial_TopEW_WestHalf_TopCenter : Return My.Resources.als_Commercial_TopEW_WestHalf_TopCenter
            Case TileType.Commercial_TopEW_WestHalf_TopRight : Return My.Resources.als_Commercial_TopEW_WestHalf_TopRight
            Case TileType.Commercial_TopEW_WestHalf_CenterLeft : Return My.Resources.als_Commercial_TopEW_WestHalf_CenterLeft
            ' The commercial west half Center, index 4.
            Case TileType.Commercial_TopEW_WestHalf_Center : Return My.Resources.als_Commercial_TopEW_WestHalf_Center
            Case TileType.Commercial_TopEW_WestHalf_CenterRight : Return My.Resources.als_Commercial_TopEW_WestHalf_CenterRight
            Case TileType.Commercial_TopEW_WestHalf_BottomLeft : Return My.Resources.als_Commercial_TopEW_WestHalf_BottomLeft
            Case TileType.Commercial_TopEW_WestHalf_BottomCenter : Return My.Resources.als_Commercial_TopEW_WestHalf_BottomCenter
            ' BottomRight ends the commercial west half.
            Case TileType.Commercial_TopEW_WestHalf_BottomRight : Return My.Resources.als_Commercial_TopEW_WestHalf_BottomRight

            ' The east half uses its own nine pictures.
            Case TileType.Commercial_TopEW_EastHalf_TopLeft : Return My.Resources.als_Commercial_TopEW_EastHalf_TopLeft
            ' The commercial east half TopCenter, index 1. Its resource is separate from both the
            ' west half and the residential east half.
            Case TileType.Commercial_TopEW_EastHalf_TopCenter : Return My.Resources.als_Commercial_TopEW_EastHalf_TopCenter
            Case TileType.Commercial_TopEW_EastHalf_TopRight : Return My.Resources.als_Commercial_TopEW_EastHalf_TopRight
            Case TileType.Commercial_TopEW_EastHalf_CenterLeft : Return My.Resources.als_Commercial_TopEW_EastHalf_CenterLeft
            ' The commercial east half Center, index 4.
            Case TileType.Commercial_TopEW_EastHalf_Center : Return My.Resources.als_Commercial_TopEW_EastHalf_Center
            Case TileType.Commercial_TopEW_EastHalf_CenterRight : Return My.Resources.als_Commercial_TopEW_EastHalf_CenterRight
            Case TileType.Commercial_TopEW_EastHalf_BottomLeft : Return My.Resources.als_Commercial_TopEW_EastHalf_BottomLeft
            Case TileType.Commercial_TopEW_EastHalf_BottomCenter : Return My.Resources.als_Commercial_TopEW_EastHalf_BottomCenter
            ' BottomRight ends the commercial east half. The east-west commercial Cases total 18.
            Case TileType.Commercial_TopEW_EastHalf_BottomRight : Return My.Resources.als_Commercial_TopEW_EastHalf_BottomRight

            ' The north half of a north-south commercial top building uses its own nine pictures.
            Case TileType.Commercial_TopNS_NorthHalf_TopLeft : Return My.Resources.als_Commercial_TopNS_NorthHalf_TopLeft
            ' The commercial north half TopCenter, index 1.
            Case TileType.Commercial_TopNS_NorthHalf_TopCenter : Return My.Resources.als_Commercial_TopNS_NorthHalf_TopCenter
            Case TileType.Commercial_TopNS_NorthHalf_TopRight : Return My.Resources.als_Commercial_TopNS_NorthHalf_TopRight
            Case TileType.Commercial_TopNS_NorthHalf_CenterLeft : Return My.Resources.als_Commercial_TopNS_NorthHalf_CenterLeft
            ' The commercial north half Center, index 4.
            Case TileType.Commercial_TopNS_NorthHalf_Center : Return My.Resources.als_Commercial_TopNS_NorthHalf_Center
            Case TileType.Commercial_TopNS_NorthHalf_CenterRight : Return My.Resources.als_Commercial_TopNS_NorthHalf_CenterRight
            Case TileType.Commercial_TopNS_NorthHalf_BottomLeft : Return My.Resources.als_Commercial_TopNS_NorthHalf_BottomLeft
            Case TileType.Commercial_TopNS_NorthHalf_BottomCenter : Return My.Resources.als_Commercial_TopNS_NorthHalf_BottomCenter
            ' BottomRight ends the commercial north half.
            Case TileType.Commercial_TopNS_NorthHalf_BottomRight : Return My.Resources.als_Commercial_TopNS_NorthHalf_BottomRight

            ' The south half uses its own nine pictures. That completes the thirty-six commercial
            ' top-building Cases.
            Case TileType.Commercial_TopNS_SouthHalf_TopLeft : Return My.Resources.als_Commercial_TopNS_SouthHalf_TopLeft
            ' The commercial south half TopCenter, index 1.
            Case TileType.Commercial_TopNS_SouthHalf_TopCenter : Return My.Resources.als_Commercial_TopNS_SouthHalf_TopCenter
            Case TileType.Commercial_TopNS_SouthHalf_TopRight : Return My.Resources.als_Commercial_TopNS_SouthHalf_TopRight
            Case TileType.Commercial_TopNS_SouthHalf_CenterLeft : Return My.Resources.als_Commercial_TopNS_SouthHalf_CenterLeft
            ' The commercial south half Center, index 4.
            Case TileType.Commercial_TopNS_SouthHalf_Center : Return My.Resources.als_Commercial_TopNS_SouthHalf_Center
            Case TileType.Commercial_TopNS_SouthHalf_CenterRight : Return My.Resources.als_Commercial_TopNS_SouthHalf_CenterRight
            Case TileType.Commercial_TopNS_SouthHalf_BottomLeft : Return My.Resources.als_Commercial_TopNS_SouthHalf_BottomLeft
            Case TileType.Commercial_TopNS_SouthHalf_BottomCenter : Return My.Resources.als_Commercial_TopNS_SouthHalf_BottomCenter
            ' This is the last explicit Case. The function lists 925 Case values before Case Else,
            ' leading to 620 distinct resources. The difference comes from the shared sets: water,
            ' forest, small park, road/rail, the house picture, HospitalSchool, Stadium,
            ' PowerPlant and als_Present.
            Case TileType.Commercial_TopNS_SouthHalf_BottomRight : Return My.Resources.als_Commercial_TopNS_SouthHalf_BottomRight
#End Region

            ' Every TileType value without its own Case ends up here, including any value added to
            ' the enum later. Such a tile shows as a blank square in the analysis view until a
            ' Case is written for it. This branch never returns Nothing.
            Case Else
                ' A new Bitmap is built on every call that reaches this branch, so a map with many
                ' unlisted tiles creates one per tile. Its 8 by 8 size is fixed here and does not
                ' follow the size of the resource images the other cases return.
                Dim b As New Bitmap(8, 8)
                ' An integer cast to TileType that matches no named member also lands here,
                ' because Case compares values. The Bitmap(width, height) constructor uses 32-bit
                ' ARGB, so the new image starts fully transparent. This function keeps no
                ' reference to the bitmap, so disposing it is left to whoever receives it.
                Return b
        End Select
    End Function

#End Region

End Class
