Option Strict On
Option Explicit On

'My.Resources: the songs, hand cursors and sound effects of Resources.resx.
Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Locomo70.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property m01_アマリリス() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m01_アマリリス", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m02_アルプス一万尺() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m02_アルプス一万尺", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m03_おおスザンナ() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m03_おおスザンナ", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m04_オオソレミオ() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m04_オオソレミオ", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m05_おお牧場はみどり() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m05_おお牧場はみどり", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m06_帰れソレントへ() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m06_帰れソレントへ", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m07_汽車() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m07_汽車", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m08_汽車ポッポ() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m08_汽車ポッポ", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m09_希望のささやき() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m09_希望のささやき", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m10_故郷の空() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m10_故郷の空", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m11_サンタルチア() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m11_サンタルチア", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m12_静かな湖畔() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m12_静かな湖畔", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m13_聖者の行進() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m13_聖者の行進", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m14_線路はつづくよどこまでも() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m14_線路はつづくよどこまでも", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m15_鉄道唱歌() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m15_鉄道唱歌", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m16_灯台守() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m16_灯台守", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m17_ともしび() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m17_ともしび", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m18_夏は来ぬ() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m18_夏は来ぬ", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m19_春の小川() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m19_春の小川", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m20_冬の星座() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m20_冬の星座", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m21_星の界() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m21_星の界", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m22菩提樹() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m22菩提樹", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m23_牧場の朝() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m23_牧場の朝", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m24_みどりのそよ風() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m24_みどりのそよ風", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m25_村祭() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m25_村祭", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m26_紅葉() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m26_紅葉", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m27_夜汽車() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m27_夜汽車", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m28_よさこい節() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m28_よさこい節", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m29_旅愁() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m29_旅愁", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property m30_われは海の子() As Byte()
            Get
                Return CType(ResourceManager.GetObject("m30_われは海の子", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property 手ぐー02() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("手ぐー02", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property 手ぐー03() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("手ぐー03", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property 手ぱー02() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("手ぱー02", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property 手ぱー03() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("手ぱー03", resourceCulture), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property 警笛_保線_短音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_保線_短音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_保線_長音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_保線_長音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_新幹線_短音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_新幹線_短音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_新幹線_長音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_新幹線_長音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_蒸気_短音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_蒸気_短音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_蒸気_長音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_蒸気_長音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_電気_短音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_電気_短音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_電気_長音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_電気_長音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_電車_短音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_電車_短音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 警笛_電車_長音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("警笛_電車_長音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_リニア_2sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_リニア_2sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_新幹線_中音02sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_新幹線_中音02sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_新幹線_大音02sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_新幹線_大音02sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_新幹線_小音02sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_新幹線_小音02sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_蒸気_5sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_蒸気_5sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_電車_中速05sec_小音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_電車_中速05sec_小音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_電車_低速10sec_小音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_電車_低速10sec_小音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 走行_電車_高速03sec_小音() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("走行_電車_高速03sec_小音", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 踏切_1sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("踏切_1sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 鉄橋_新幹線_2sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("鉄橋_新幹線_2sec", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 鉄橋_標準_4sec() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("鉄橋_標準_4sec", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
