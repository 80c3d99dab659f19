Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Low_House01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Low_House01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Low_House02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Low_House02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Low_House03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Low_House03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Mid_House01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Mid_House01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Mid_House02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Mid_House02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Mid_House03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Mid_House03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Upper_House01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Upper_House01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Upper_House02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Upper_House02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage1_Upper_House03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Upper_House03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage2_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage2_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage2_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage2_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage2_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage2_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage2_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage2_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage3_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage3_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage3_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage3_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage3_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage3_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage3_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage3_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage4_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage4_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage4_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage4_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage4_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage4_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage4_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage4_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage5_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage5_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage5_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage5_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage5_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage5_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialStage5_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage5_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_ResidentialUndeveloped() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialUndeveloped", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_4WayCross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_4WayCross", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_CornerNE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_CornerNE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_CornerNW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_CornerNW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_CornerSE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_CornerSE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_CornerSW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_CornerSW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_DrawbridgeEW_Left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_DrawbridgeEW_Left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_DrawbridgeEW_Right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_DrawbridgeEW_Right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_DrawbridgeNS_Bottom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_DrawbridgeNS_Bottom", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_DrawbridgeNS_Top() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_DrawbridgeNS_Top", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_LineEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_LineEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_LineEW_PowerLine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_LineEW_PowerLine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_LineEW_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_LineEW_Water", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_LineNS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_LineNS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_LineNS_PowerLine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_LineNS_PowerLine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_LineNS_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_LineNS_Water", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_TeeE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_TeeE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_TeeN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_TeeN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_TeeS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_TeeS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Road_TeeW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Road_TeeW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Rubble_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rubble_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Rubble_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rubble_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Rubble_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rubble_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Rubble_D() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rubble_D", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Seaport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Seaport", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_SmallPark_NoTree() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_SmallPark_NoTree", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_SmallPark_Tree() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_SmallPark_Tree", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_StadiumA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_StadiumA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_StadiumB() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_StadiumB", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_TrainStation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_TrainStation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastE_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastE_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastE_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastE_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastN_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastN_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastN_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastN_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastNE_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastNE_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastNE_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastNE_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastNW_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastNW_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastNW_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastNW_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastS_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastS_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastS_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastS_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastSE_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastSE_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastSE_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastSE_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastSW_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastSW_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastSW_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastSW_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastW_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastW_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_CoastW_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_CoastW_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_NoCoast_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_NoCoast_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Water_NoCoast_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Water_NoCoast_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Windmill() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Windmill", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pal_Zoo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Zoo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PointerHS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PointerHS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prv_s8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prv_s8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s0() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s0", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s1", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s3() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s3", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s4() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s4", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s5() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s5", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s6() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s6", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s7() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s7", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property s8() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("s8", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property sav() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("sav", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save_as() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_as", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property savecomplete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savecomplete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property sBack() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("sBack", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sc16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sc16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property scsplash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("scsplash", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selAll() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selAll", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property sHurray() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("sHurray", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property snes_Airport_2ndRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("snes_Airport_2ndRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property snes_Airport_2ndRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("snes_Airport_2ndRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property snes_Airport_2ndRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("snes_Airport_2ndRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
