Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("日こばくらはぐれよ", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property StartLogo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("。れ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap02() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("にこば", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap03() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("かそ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap04() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("な心", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap05() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("る硯はけも", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap06() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ゝ、くと", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CalculatorLogo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("しく硯", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap08() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("はもは", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap09() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("くこきと", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AppIcon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("かれ", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap10() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("こむら", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("くるしゝ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap12() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("か", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap13() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("心", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap14() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("なやひ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap15() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ま", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("は", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap17() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("れう。ら", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap18() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("くくなれ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap19() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("きを硯に", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap20() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("りぐ。", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap21() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("にくゆく", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap22() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("なに", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap23() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("に暮", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("、こ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap25() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("日ぐか", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap26() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("にれ", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Bitmap27() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("こ硯くうき", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
