Namespace My.Resources

    Partial Friend Module Resources

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopEW_WestHalf_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopEW_WestHalf_TopCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopEW_WestHalf_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopEW_WestHalf_TopLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopEW_WestHalf_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopEW_WestHalf_TopRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_BottomCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_BottomLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_BottomRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_Center", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_CenterLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_CenterRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_TopCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_TopLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_NorthHalf_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_NorthHalf_TopRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_BottomCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_BottomLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_BottomRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_Center", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_CenterLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_CenterRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_TopCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_TopLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_TopNS_SouthHalf_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_TopNS_SouthHalf_TopRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_BottomCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_BottomLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_BottomRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_Center", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_CenterLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_CenterRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_TopCenter", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_TopLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Residential_Undeveloped_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Residential_Undeveloped_TopRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_RoadRail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_RoadRail", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_BottomCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_BottomCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_BottomCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_BottomCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_BottomLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_BottomRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_LowerCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_LowerCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_LowerCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_LowerCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_LowerLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_LowerLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_LowerRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_LowerRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_TopCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_TopCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_TopCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_TopCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_TopLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_TopRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_UpperCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_UpperCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_UpperCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_UpperCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_UpperLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_UpperLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Seaport_UpperRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Seaport_UpperRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_SmallPark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_SmallPark", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_BottomCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_BottomCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_BottomCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_BottomCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_BottomLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_BottomRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_LowerCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_LowerCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_LowerCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_LowerCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_LowerLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_LowerLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_LowerRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_LowerRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_TopCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_TopCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_TopCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_TopCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_TopLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_TopRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_UpperCenterL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_UpperCenterL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_UpperCenterR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_UpperCenterR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_UpperLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_UpperLeft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Stadium_UpperRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Stadium_UpperRight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property als_Water() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Water", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bnr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bnr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property bnrsm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bnrsm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catAirport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catAirport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catCoalPlant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catCoalPlant", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catCommercial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catCommercial", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catForest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catForest", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catIndustrial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catIndustrial", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catInfrastructure() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catInfrastructure", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catNuclearPlant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catNuclearPlant", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catObstacle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catObstacle", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catPoliceFire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catPoliceFire", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catPresents() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catPresents", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catResidential() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catResidential", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catSeaport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catSeaport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catSmPark() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catSmPark", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catStadium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catStadium", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property catWater() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catWater", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cursor_1x1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cursor_1x1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cursor_2x2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cursor_2x2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cursor_3x3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cursor_3x3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cursor_4x4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cursor_4x4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cursor_6x6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cursor_6x6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property cut() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cut", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property deac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deac", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property deselect() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deselect", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property exitprog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitprog", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoBshTool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoBshTool", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoClrTool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoClrTool", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoCopy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoCopy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoDeactivate() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoDeactivate", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoDelete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoDelete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoEdit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoEdit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoExport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoExport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoImport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoImport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '<summary>
        '  Looks up a localized resource of type System.Drawing.Bitmap.
        '</summary>
        Friend ReadOnly Property icoIsoMap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icoIsoMap", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
