Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the images and sounds in Resources.resx.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this module.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TheBigGame.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property closebtn() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("closebtn"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property light_cycle_MainMenu_img() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("light_cycle_MainMenu_img"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property P1_Gameover() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("P1_Gameover"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property P2_Gameover() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("P2_Gameover"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RedAlienSprite1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RedAlienSprite1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RedAlienSprite2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RedAlienSprite2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OrangeAlienSprite1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OrangeAlienSprite1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OrangeAlienSprite2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OrangeAlienSprite2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SpaceInvadeX_MainMenu_img() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SpaceInvadeX_MainMenu_img"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aboutimg3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aboutimg3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AppleCrunch() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("AppleCrunch")
            End Get
        End Property

        Friend ReadOnly Property BananaCrunch() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("BananaCrunch")
            End Get
        End Property

        Friend ReadOnly Property OrangeCrunch() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("OrangeCrunch")
            End Get
        End Property

        Friend ReadOnly Property WatermelonCrunch() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("WatermelonCrunch")
            End Get
        End Property

        Friend ReadOnly Property RedgrapesCrunch() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("RedgrapesCrunch")
            End Get
        End Property

        Friend ReadOnly Property StrawberriesCrunch() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("StrawberriesCrunch")
            End Get
        End Property
    End Module
End Namespace
