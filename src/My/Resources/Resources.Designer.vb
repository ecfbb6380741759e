Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EH_Calculator.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absorb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absorb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property catgirl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("catgirl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property computer_girl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("computer_girl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cookie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cookie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property creditplus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("creditplus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_BLACKAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_BLACKAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_BLUEAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_BLUEAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_BLUECRYSTAL() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_BLUECRYSTAL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_BRONZEAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_BRONZEAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_CATGIRL() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_CATGIRL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_COOKIE() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_COOKIE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_DULL() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_DULL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_GOLDAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_GOLDAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_GOLDENAT() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_GOLDENAT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_GREENAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_GREENAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_INDIGOAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_INDIGOAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_ORANGEAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_ORANGEAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_PURPLECRYSTAL() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_PURPLECRYSTAL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_QUINTSTARAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_QUINTSTARAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_RAINBOWAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_RAINBOWAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_REDAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_REDAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_SEPTUASTAR() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_SEPTUASTAR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_SILVERAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_SILVERAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_SNOWFLAKEESTEEM() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_SNOWFLAKEESTEEM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_SNOWFLAKEHAND() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_SNOWFLAKEHAND", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_SNOWFLAKEPRIDE() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_SNOWFLAKEPRIDE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_TRISTARAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_TRISTARAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_TWIN() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_TWIN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_VIOLETAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_VIOLETAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_WHITEAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_WHITEAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_YELLOWAURA() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_YELLOWAURA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property DESCRIPTION_YELLOWCRYSTAL() As String
            Get
                Return ResourceManager.GetString("DESCRIPTION_YELLOWCRYSTAL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dgem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dgem", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Black() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Black", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Blue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Bronze() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Bronze", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Gold() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Gold", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Indigo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Indigo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Orange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Orange", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Rainbow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Rainbow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Red", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Silver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Silver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Violet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Violet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_White() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_White", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property element_Yellow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("element_Yellow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property expplus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("expplus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gemstone_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gemstone_blue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gemstone_purple() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gemstone_purple", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gemstone_yellow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gemstone_yellow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property goldenat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("goldenat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property haste() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("haste", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property icon_EHCalc_small() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_EHCalc_small", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_lv_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_lv_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property karma_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("karma_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT1() As String
            Get
                Return ResourceManager.GetString("KT1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT10() As String
            Get
                Return ResourceManager.GetString("KT10", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT11() As String
            Get
                Return ResourceManager.GetString("KT11", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT12() As String
            Get
                Return ResourceManager.GetString("KT12", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT13() As String
            Get
                Return ResourceManager.GetString("KT13", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT14() As String
            Get
                Return ResourceManager.GetString("KT14", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT15() As String
            Get
                Return ResourceManager.GetString("KT15", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT16() As String
            Get
                Return ResourceManager.GetString("KT16", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT17() As String
            Get
                Return ResourceManager.GetString("KT17", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT18() As String
            Get
                Return ResourceManager.GetString("KT18", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT19() As String
            Get
                Return ResourceManager.GetString("KT19", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT2() As String
            Get
                Return ResourceManager.GetString("KT2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT20() As String
            Get
                Return ResourceManager.GetString("KT20", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT21() As String
            Get
                Return ResourceManager.GetString("KT21", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT22() As String
            Get
                Return ResourceManager.GetString("KT22", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT23() As String
            Get
                Return ResourceManager.GetString("KT23", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT24() As String
            Get
                Return ResourceManager.GetString("KT24", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT25() As String
            Get
                Return ResourceManager.GetString("KT25", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT26() As String
            Get
                Return ResourceManager.GetString("KT26", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT27() As String
            Get
                Return ResourceManager.GetString("KT27", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT3() As String
            Get
                Return ResourceManager.GetString("KT3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT4() As String
            Get
                Return ResourceManager.GetString("KT4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT5() As String
            Get
                Return ResourceManager.GetString("KT5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT6() As String
            Get
                Return ResourceManager.GetString("KT6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT7() As String
            Get
                Return ResourceManager.GetString("KT7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT8() As String
            Get
                Return ResourceManager.GetString("KT8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property KT9() As String
            Get
                Return ResourceManager.GetString("KT9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property oc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oc", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property quintstar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quintstar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property septuastar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("septuastar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property shadowveil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shadowveil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Snowflake_Esteem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snowflake_Esteem", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Snowflake_Hand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snowflake_Hand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Snowflake_Pride() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snowflake_Pride", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sparklife() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sparklife", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpiritShield() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpiritShield", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tjewel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tjewel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tristar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tristar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
