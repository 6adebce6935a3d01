Namespace My.Resources

    ''' <summary>
    ''' The project's bitmaps in My Project\Resources.resx; the weather maps are blank placeholders.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("太平洋の嵐３エディターver004.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property 天候0_65per() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("天候0_65per"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 天候65per1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("天候65per1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 天候65per2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("天候65per2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 天候_西海岸マップ_0_65per() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("天候_西海岸マップ_0_65per"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 天候_西海岸マップ_1_65per() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("天候_西海岸マップ_1_65per"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
