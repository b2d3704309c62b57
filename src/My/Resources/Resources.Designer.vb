Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("MiveLix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public ReadOnly Property AT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property jalvarex() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("jalvarex", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Public ReadOnly Property jalvarex_logo_hoch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jalvarex_logo_hoch", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property COSMOLOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("COSMOLOGO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property CZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CZ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property DE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property EN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Fireball() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Fireball", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Public ReadOnly Property HU() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HU", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property IT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''   Sucht eine lokalisierte Zeichenfolge, die MATMATCH ähnelt.
        '''</summary>
        Public ReadOnly Property MATMATCH() As String
            Get
                Return ResourceManager.GetString("MATMATCH", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property PH_AT_WBG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_AT_WBG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property PH_JALVAREX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_JALVAREX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property PH_CZ_JALVAREX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_CZ_JALVAREX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property PH_CZ_GC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_CZ_GC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property PH_DE_LIL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_DE_LIL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property PH_DE_XTRA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_DE_XTRA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property PH_VN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PH_VN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''   Sucht eine lokalisierte Zeichenfolge, die PRICE ähnelt.
        '''</summary>
        Public ReadOnly Property PRICE() As String
            Get
                Return ResourceManager.GetString("PRICE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property SCHRIFTZUG_3D_HOCH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHRIFTZUG_3D_HOCH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property SCHRIFTZUG_3D_HOCH_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHRIFTZUG_3D_HOCH_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property SCHRIFTZUG_HOCH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SCHRIFTZUG_HOCH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property SL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Startup_Jalvarex() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Startup_Jalvarex", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property Startup_VN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Startup_VN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property startup_vn_velnetra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("startup_vn_velnetra", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Public ReadOnly Property translation_CALC() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("translation_CALC", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Byte[].
        '''</summary>
        Public ReadOnly Property translation_OFFER() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("translation_OFFER", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Public ReadOnly Property XTRAFLOOR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XTRAFLOOR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property cosmo() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("cosmo", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Public ReadOnly Property cosmo_logo_hoch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cosmo_logo_hoch", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public ReadOnly Property RALDATEC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RALDATEC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
