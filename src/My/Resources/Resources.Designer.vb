Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Message
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ChiikiSeikyuCreateTool.Message", GetType(Message).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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
        
        Friend Shared ReadOnly Property E001() As String
            Get
                Return ResourceManager.GetString("E001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E002() As String
            Get
                Return ResourceManager.GetString("E002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E003() As String
            Get
                Return ResourceManager.GetString("E003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E004() As String
            Get
                Return ResourceManager.GetString("E004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E005() As String
            Get
                Return ResourceManager.GetString("E005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E006() As String
            Get
                Return ResourceManager.GetString("E006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E007() As String
            Get
                Return ResourceManager.GetString("E007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E008() As String
            Get
                Return ResourceManager.GetString("E008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E009() As String
            Get
                Return ResourceManager.GetString("E009", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E010() As String
            Get
                Return ResourceManager.GetString("E010", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E011() As String
            Get
                Return ResourceManager.GetString("E011", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E012() As String
            Get
                Return ResourceManager.GetString("E012", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E013() As String
            Get
                Return ResourceManager.GetString("E013", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E014() As String
            Get
                Return ResourceManager.GetString("E014", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E900() As String
            Get
                Return ResourceManager.GetString("E900", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E901() As String
            Get
                Return ResourceManager.GetString("E901", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E902() As String
            Get
                Return ResourceManager.GetString("E902", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E903() As String
            Get
                Return ResourceManager.GetString("E903", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E904() As String
            Get
                Return ResourceManager.GetString("E904", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E905() As String
            Get
                Return ResourceManager.GetString("E905", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E906() As String
            Get
                Return ResourceManager.GetString("E906", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E907() As String
            Get
                Return ResourceManager.GetString("E907", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property E908() As String
            Get
                Return ResourceManager.GetString("E908", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property I001() As String
            Get
                Return ResourceManager.GetString("I001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q001() As String
            Get
                Return ResourceManager.GetString("Q001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Q002() As String
            Get
                Return ResourceManager.GetString("Q002", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class City
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
        End Sub
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ChiikiSeikyuCreateTool.City", GetType(City).Assembly)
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
        
        Friend Shared ReadOnly Property DEL_CityInfo() As String
            Get
                Return ResourceManager.GetString("DEL_CityInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property INS_CityInfo() As String
            Get
                Return ResourceManager.GetString("INS_CityInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_CityExistUmu() As String
            Get
                Return ResourceManager.GetString("SEL_CityExistUmu", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_CityInfo() As String
            Get
                Return ResourceManager.GetString("SEL_CityInfo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_CityInfoList() As String
            Get
                Return ResourceManager.GetString("SEL_CityInfoList", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_CityName() As String
            Get
                Return ResourceManager.GetString("SEL_CityName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_CityNo() As String
            Get
                Return ResourceManager.GetString("SEL_CityNo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_RegSyokisaiCityNoList01() As String
            Get
                Return ResourceManager.GetString("SEL_RegSyokisaiCityNoList01", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_RegSyokisaiCityNoList02() As String
            Get
                Return ResourceManager.GetString("SEL_RegSyokisaiCityNoList02", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SEL_SyokisaiCityNoList() As String
            Get
                Return ResourceManager.GetString("SEL_SyokisaiCityNoList", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
