Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  리소스 형식이 강력한 문자열 등을 찾기 위한 클래스입니다.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  이 클래스에서 사용하는 캐시된 ResourceManager 인스턴스를 반환합니다.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  모든 리소스에 대한 현재 스레드의 CurrentUICulture 속성을
        '''  재정의합니다. 현재 스레드의 CurrentUICulture 속성을 재정의하려면
        '''  이 속성을 사용합니다.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 그레그a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("그레그a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 나이트발드4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("나이트발드4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 눈사람2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("눈사람2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 늑대인간1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("늑대인간1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 다이아몬드_골램3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("다이아몬드 골램3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 데몬5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("데몬5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 데스나이트5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("데스나이트5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 돌골램1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("돌골램1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 드레이크3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("드레이크3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 라미아a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("라미아a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 라바_골렘2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("라바 골렘2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 레데그a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("레데그a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 리치4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("리치4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 마법_인형_주머니() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("마법 인형 주머니", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 머미로드4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("머미로드4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 목각1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("목각1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 바란카5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("바란카5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 바포메트5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("바포메트5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 뱀파이어4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("뱀파이어4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 버그베어1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("버그베어1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 블레그a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("블레그a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 사이클롭스4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("사이클롭스4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 서큐버스_퀸3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("서큐버스 퀸3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 서큐버스2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("서큐버스2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 스파토이a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("스파토이a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 시댄서a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("시댄서a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 시어4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("시어4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 아이리스4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("아이리스4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 얼음여왕5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("얼음여왕5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 에티1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("에티1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 에틴a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("에틴a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 엘레그a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("엘레그a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 인어2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("인어2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 자이언트3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("자이언트3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 장로2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("장로2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 커츠5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("커츠5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 코카트리스2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("코카트리스2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 크러스트시안1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("크러스트시안1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 킹_버그베어3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("킹 버그베어3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 타락5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("타락5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 허수아비a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("허수아비a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 형식의 지역화된 리소스를 찾습니다.
        '''</summary>
        Friend ReadOnly Property 흑장로3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("흑장로3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
