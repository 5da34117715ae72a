Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AKB48scroll.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property abe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abe")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property akimoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("akimoto")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fujie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fujie")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property fujita_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fujita_n")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ichikawa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ichikawa")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property iriyama() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iriyama")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ishida_a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ishida_a")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ishida_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ishida_h")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property itano() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("itano")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property iwasa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iwasa")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property iwata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("iwata")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property izuta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("izuta")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kashiwagi1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kashiwagi1")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property katayama() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("katayama")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kato")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kawaei() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kawaei")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kawanisi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kawanisi")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kikuchi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kikuchi")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kitahara() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kitahara")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kobayashi_m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kobayashi_m")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kobayasi_k() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kobayasi_k")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kojima() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kojima")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kojima_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kojima_n")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property komori() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("komori")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property konno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("konno")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kotani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kotani")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kuramochi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kuramochi")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property maeda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maeda")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property masuda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("masuda")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property matubara() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matubara")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property matui() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matui")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property matui_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matui_s")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property minegishi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("minegishi")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property miyazaki() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miyazaki")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property morikawa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("morikawa")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property muto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("muto")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nagao() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nagao")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nakamata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nakamata")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nakamura() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nakamura")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nakata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nakata")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nakatuka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nakatuka")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nakaya() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nakaya")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property natori() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("natori")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nito")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property nonaka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nonaka")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property oba() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oba")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property oshima1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oshima1")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property osima_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("osima_r")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property oya() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oya")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sato_a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sato_a")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sato_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sato_n")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sato_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sato_s")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property shimada() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shimada")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property shinoda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shinoda")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property simazaki() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("simazaki")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property suzuki_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("suzuki_s")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property takahashi_j() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("takahashi_j")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property takahashi_m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("takahashi_m")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property takeuchi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("takeuchi")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tanabe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tanabe")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tano() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tano")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property uchida() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uchida")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property umeda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("umeda")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property watanabe1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("watanabe1")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property watanabe_m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("watanabe_m")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property yamauchi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yamauchi")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property yokoyama() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yokoyama")
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
