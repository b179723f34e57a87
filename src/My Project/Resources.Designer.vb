Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TalriLin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Date_0() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_0"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Date_9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Date_9"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_0"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_5"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_7"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_8"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_9"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sun() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sun"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mon"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wed() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wed"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thu"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fri() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fri"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sat() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sat"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reset() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reset"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property up() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("up"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 로그인_닫기() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("로그인_닫기"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 로그인_버튼() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("로그인_버튼"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
