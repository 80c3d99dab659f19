Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Partial Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SCURK.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property als_Airport_2ndRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_2ndRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_2ndRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_2ndRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_2ndRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_2ndRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_2ndRow5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_2ndRow5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_2ndRowLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_2ndRowLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_2ndRowRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_2ndRowRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_3rdRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_3rdRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_3rdRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_3rdRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_3rdRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_3rdRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_3rdRow5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_3rdRow5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_3rdRowLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_3rdRowLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_3rdRowRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_3rdRowRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_4thRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_4thRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_4thRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_4thRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_4thRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_4thRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_4thRow5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_4thRow5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_4thRowLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_4thRowLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_4thRowRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_4thRowRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_5thRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_5thRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_5thRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_5thRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_5thRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_5thRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_5thRow5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_5thRow5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_5thRowLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_5thRowLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_5thRowRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_5thRowRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_BottomRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_BottomRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_BottomRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_BottomRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_BottomRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_BottomRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_BottomRow5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_BottomRow5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_TopRow2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_TopRow2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_TopRow3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_TopRow3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_TopRow4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_TopRow4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Airport_TopRow5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Airport_TopRow5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_CenterLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_CenterRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_TopCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1High_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1High_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_CenterLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_CenterRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_TopCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Low_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Low_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_CenterLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_CenterRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_TopCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Mid_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Mid_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_CenterLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_CenterRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_TopCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage1Upper_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage1Upper_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_CenterLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_CenterRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_TopCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2High_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2High_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_Center() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_Center", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_CenterLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_CenterLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_CenterRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_CenterRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_TopCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_TopCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_TopLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_TopLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Low_TopRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Low_TopRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Mid_BottomCenter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Mid_BottomCenter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Mid_BottomLeft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Mid_BottomLeft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property als_Commercial_Stage2Mid_BottomRight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("als_Commercial_Stage2Mid_BottomRight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
