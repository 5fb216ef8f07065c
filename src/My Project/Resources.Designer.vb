Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = Value
            End Set
        End Property

        Friend ReadOnly Property Arcade_Classic() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Arcade_Classic", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property Arcade_Skin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Arcade_Skin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Beep_time() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Beep_time", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BLUE_DOWN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BLUE_DOWN", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BLUE_UP() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BLUE_UP", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bump() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("bump", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property coin() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("coin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property gamelistfull() As String
            Get
                Return ResourceManager.GetString("gamelistfull", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GREEN_DOWN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GREEN_DOWN", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GREEN_UP() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GREEN_UP", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hakan_s_Video_Game_Effect_3() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Hakan_s_Video_Game_Effect_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property joystick_trans() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("joystick_trans", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PowerUp() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("PowerUp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RED_DOWN() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RED_DOWN", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RED_UP() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RED_UP", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RewardSound() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("RewardSound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Systems() As String
            Get
                Return ResourceManager.GetString("Systems", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
