Namespace My.Resources
    
    '''<summary>
    '''  Bir dize çevirisi aramak vb. için kullanılan, türü belirlenmiş bir kaynak sınıfı.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Bu sınıf tarafından kullanılan, önbelleğe alınmış ResourceManager örneğini döndürür.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Aeneas.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Tüm kaynak aramalarını geçerli iş parçacığı için CultureInfo üzerine geçersiz kılar
        '''  geçerli Geçerli kullanıcı arabirim dili. Geçerli iş parçacığı CultureInfo ayarı üzerine geçersiz kılar
        '''  bu sınıf tarafından yapılan tüm kaynak dizesi aramaları için.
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

        Friend ReadOnly Property abtsING() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abtsING", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property abtsTR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("abtsTR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aeneasenlogo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aeneasenlogo3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aeneasenlogo4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aeneasenlogo4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aeneastrlogo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aeneastrlogo3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aeneastrlogo4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aeneastrlogo4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cross1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eu3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("eu3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick4an() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tick4an", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tick5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tick6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tick7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ticknew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ticknew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tr585() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tr585", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
