Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property pal_CommercialStage2_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage2_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage2_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage2_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage3_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage3_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage3_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage3_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage3_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage3_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage3_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage3_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage4_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage4_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage4_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage4_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage4_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage4_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage4_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage4_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage5_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage5_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage5_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage5_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage5_Mid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage5_Mid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialStage5_Upper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialStage5_Upper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialUndeveloped() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialUndeveloped", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialVTop_N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialVTop_N", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_CommercialVTop_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_CommercialVTop_S", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Expo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Expo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Fallout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Fallout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_FD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_FD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Fire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Fire", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_FireHQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_FireHQ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_FloodedLand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_FloodedLand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeE_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeE_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeE_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeE_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeN_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeN_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeN_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeN_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeNE_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeNE_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeNE_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeNE_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeNW_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeNW_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeNW_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeNW_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeS_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeS_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeS_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeS_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeSE_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeSE_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeSE_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeSE_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeSW_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeSW_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeSW_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeSW_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeW_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeW_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_EdgeW_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_EdgeW_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_NoEdge_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_NoEdge_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Forest_NoEdge_B() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Forest_NoEdge_B", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Fountain() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Fountain", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage1_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage1_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage1_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage1_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage2_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage2_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage2_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage2_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage3_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage3_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage3_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage3_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage4_Hi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage4_Hi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialStage4_Low() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialStage4_Low", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_IndustrialUndeveloped() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_IndustrialUndeveloped", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_LargePark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_LargePark", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Library() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Library", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_MarioStatue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_MarioStatue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_MayorsHouse_Stage1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_MayorsHouse_Stage1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_MayorsHouse_Stage2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_MayorsHouse_Stage2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_MayorsHouse_Stage3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_MayorsHouse_Stage3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_MayorsHouse_Stage4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_MayorsHouse_Stage4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_NuclearPowerPlant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_NuclearPowerPlant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PoliceHQ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PoliceHQ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_4WayCross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_4WayCross", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_CornerNE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_CornerNE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_CornerNW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_CornerNW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_CornerSE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_CornerSE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_CornerSW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_CornerSW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_LineEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_LineEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_LineEW_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_LineEW_Water", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_LineNS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_LineNS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_LineNS_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_LineNS_Water", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_TeeE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_TeeE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_TeeN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_TeeN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_TeeS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_TeeS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_PowerLine_TeeW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_PowerLine_TeeW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_4WayCross() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_4WayCross", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_CornerNE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_CornerNE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_CornerNW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_CornerNW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_CornerSE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_CornerSE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_CornerSW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_CornerSW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineEW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineEW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineEW_PowerLine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineEW_PowerLine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineEW_Road() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineEW_Road", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineEW_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineEW_Water", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineNS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineNS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineNS_PowerLine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineNS_PowerLine", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineNS_Road() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineNS_Road", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_LineNS_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_LineNS_Water", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_TeeE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_TeeE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_TeeN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_TeeN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_TeeS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_TeeS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Rail_TeeW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Rail_TeeW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Residential_HTop_E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Residential_HTop_E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Residential_HTop_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Residential_HTop_W", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Residential_VTop_N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Residential_VTop_N", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_Residential_VTop_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_Residential_VTop_S", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_ResidentialHospital() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialHospital", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_ResidentialSchool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialSchool", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_ResidentialStage1_Hi_House01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Hi_House01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_ResidentialStage1_Hi_House02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Hi_House02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pal_ResidentialStage1_Hi_House03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pal_ResidentialStage1_Hi_House03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
