Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Jyukyusya
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ChiikiSeikyuCreateTool.Jyukyusya", GetType(Jyukyusya).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  DEL_JksyInfoKeiyaku に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property DEL_JksyInfoKeiyaku() As String
            Get
                Return ResourceManager.GetString("DEL_JksyInfoKeiyaku", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  DEL_JksyInfoKihon に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property DEL_JksyInfoKihon() As String
            Get
                Return ResourceManager.GetString("DEL_JksyInfoKihon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  DEL_JksyInfoRiyoFTN に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property DEL_JksyInfoRiyoFTN() As String
            Get
                Return ResourceManager.GetString("DEL_JksyInfoRiyoFTN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  INS_JksyInfoKeiyaku に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property INS_JksyInfoKeiyaku() As String
            Get
                Return ResourceManager.GetString("INS_JksyInfoKeiyaku", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  INS_JksyInfoKihon に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property INS_JksyInfoKihon() As String
            Get
                Return ResourceManager.GetString("INS_JksyInfoKihon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  INS_JksyInfoRiyoFTN に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property INS_JksyInfoRiyoFTN() As String
            Get
                Return ResourceManager.GetString("INS_JksyInfoRiyoFTN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_JksyInfoKeiyaku に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_JksyInfoKeiyaku() As String
            Get
                Return ResourceManager.GetString("SEL_JksyInfoKeiyaku", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_JksyInfoKihon に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_JksyInfoKihon() As String
            Get
                Return ResourceManager.GetString("SEL_JksyInfoKihon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_JksyInfoListSearch に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_JksyInfoListSearch() As String
            Get
                Return ResourceManager.GetString("SEL_JksyInfoListSearch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_JksyInfoRiyoFTN に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_JksyInfoRiyoFTN() As String
            Get
                Return ResourceManager.GetString("SEL_JksyInfoRiyoFTN", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class SrvTeikyoInput
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ChiikiSeikyuCreateTool.SrvTeikyoInput", GetType(SrvTeikyoInput).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  DEL_SrvTeikyoJissekiRec に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property DEL_SrvTeikyoJissekiRec() As String
            Get
                Return ResourceManager.GetString("DEL_SrvTeikyoJissekiRec", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  INS_SrvTeikyoJissekiRec に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property INS_SrvTeikyoJissekiRec() As String
            Get
                Return ResourceManager.GetString("INS_SrvTeikyoJissekiRec", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_CityKasanSrvCd に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_CityKasanSrvCd() As String
            Get
                Return ResourceManager.GetString("SEL_CityKasanSrvCd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_CityOtherItem に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_CityOtherItem() As String
            Get
                Return ResourceManager.GetString("SEL_CityOtherItem", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_Jksy_SyokisaiCityNo に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_Jksy_SyokisaiCityNo() As String
            Get
                Return ResourceManager.GetString("SEL_Jksy_SyokisaiCityNo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_JksyInfo に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_JksyInfo() As String
            Get
                Return ResourceManager.GetString("SEL_JksyInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_JksyInfoKeiyaku に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_JksyInfoKeiyaku() As String
            Get
                Return ResourceManager.GetString("SEL_JksyInfoKeiyaku", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_KetteiSRVCD に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_KetteiSRVCD() As String
            Get
                Return ResourceManager.GetString("SEL_KetteiSRVCD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_SrvTeikyoJissekiRec に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_SrvTeikyoJissekiRec() As String
            Get
                Return ResourceManager.GetString("SEL_SrvTeikyoJissekiRec", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_SrvTeikyoJissekiRec_273011_02 に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_SrvTeikyoJissekiRec_273011_02() As String
            Get
                Return ResourceManager.GetString("SEL_SrvTeikyoJissekiRec_273011_02", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  SEL_TaniMstUmu に類似したローカライズされた文字列を検索します
        '''</summary>
        Friend Shared ReadOnly Property SEL_TaniMstUmu() As String
            Get
                Return ResourceManager.GetString("SEL_TaniMstUmu", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
