Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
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
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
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

        Friend ReadOnly Property _1375138807_clean() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375138807_clean", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375138898_clean() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375138898_clean", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375139070_clean() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375139070_clean", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375139506_konqueror() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375139506_konqueror", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375139560_cache() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375139560_cache", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375139638_file_scanner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375139638_file_scanner", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375197819_google_chrome() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375197819_google-chrome", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375197849_firefox_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375197849_firefox_png", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375197889_Android_Opera_Mini() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375197889_Android-Opera-Mini", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375198006_Safari() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375198006_Safari", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375198051_microsoft_internet_explorer_png() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375198051_microsoft_internet_explorer_png", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375198051_microsoft_internet_explorer_png1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375198051_microsoft_internet_explorer_png1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375198102_Macromedia_Flash_Player() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375198102_Macromedia Flash Player", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375216333_Italy_Flag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375216333_Italy-Flag", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375216347_United_Kingdom_Great_Britain_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375216347_United Kingdom(Great Britain)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375217570_start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375217570_start", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375217971_Signal_stop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375217971_Signal_stop", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375217971_Signal_stop1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375217971_Signal_stop1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375242389_info_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375242389_info-b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375639123_internet_web_browser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375639123_internet-web-browser", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375639134_internet_web_browser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375639134_internet-web-browser", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375639837_Windows() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375639837_Windows", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375643675_applications_other() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375643675_applications-other", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375643762_clean() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375643762_clean", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375643889_Temporary() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375643889_Temporary", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375643889_Temporary1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375643889_Temporary1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375643992_Developer_Black() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375643992_Developer_Black", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375644023_paypal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375644023_paypal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375644301_clean() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375644301_clean", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1375847535_file_temp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1375847535_file_temp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f505f823f3dgVEccwBlMl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f505f823f3dgVEccwBlMl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f507129a0c4jVyLpn7A9t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f507129a0c4jVyLpn7A9t", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f508e9bd52aBuhDf8YYvA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f508e9bd52aBuhDf8YYvA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f6c8fb08ca3co0ng33o3u() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f6c8fb08ca3co0ng33o3u", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f6c8fb08ca3co0ng33o3u1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f6c8fb08ca3co0ng33o3u1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f6c8fb08ca3co0ng33o3u2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f6c8fb08ca3co0ng33o3u2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f6c8fb08ca3co0ng33o3u3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f6c8fb08ca3co0ng33o3u3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f6c8fb08ca3co0ng33o3u4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f6c8fb08ca3co0ng33o3u4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f7c2908de763mXQctjzPk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f7c2908de763mXQctjzPk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f7d86f7e11dcwUBp81M95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f7d86f7e11dcwUBp81M95", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f7d9e02e13flAWLS1Rjp9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f7d9e02e13flAWLS1Rjp9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _51f7e7b5b13dfgLeAYBqcmw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51f7e7b5b13dfgLeAYBqcmw", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property activex_cache() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("activex_cache", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property browser() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("browser", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property browser1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("browser1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button_delete_blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button_delete_blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property defragmentation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("defragmentation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property earth_scan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("earth_scan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit_clear__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit_clear (1)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine___Copia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine - Copia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Immagine9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Immagine9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paypal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paypal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tools", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trash_full() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trash_full", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trash_full1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trash_full1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property viruslist() As String
            Get
                Return ResourceManager.GetString("viruslist", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CYVOMEX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CYVOMEX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CYVOMEX1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CYVOMEX1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
