Namespace My.Resources

    ''' <summary>
    ''' The project's images, read from the embedded Level_E_Staff_Meter_V4._0.Resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Level_E_Staff_Meter_V4._0.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _3_Meter_Staff__Small_10__to_1_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3_Meter_Staff__Small_10__to_1_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3_Meter_Staff__Small_10__to_1_1_UD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3_Meter_Staff__Small_10__to_1_1_UD"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3_Meter_Staff1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3_Meter_Staff1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3_Meter_Staff1_UD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3_Meter_Staff1_UD"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ground1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ground1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ceiling2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ceiling2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LineV() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LineV"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LineHGrey() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LineHGrey"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Level1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Level1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
