Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Grubs
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Miitopia_Save_Editor_Switch_Version.Grubs", GetType(Grubs).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_101", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_102", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_103", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_104", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_105", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_106", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_107() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_107", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_108() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_108", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_110", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_111", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_112", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_113", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_114", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_115", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_116", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_117", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_118", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_119", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_122", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_123", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_124", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_125", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_126", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_127", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_129", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_130", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_131", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_132", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_133", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_134", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_135", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_136", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_137", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_138", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_139", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_140", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_141", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_143", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_144", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_146", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_147", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_148", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_151", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_152", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_153", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_154", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_155", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_156", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_157", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_158", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_159", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_161", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_162", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_163", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_164", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_165", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_166", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_167", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_168", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_169", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_170", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_171", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_172", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_173", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_174", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_175", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_176", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_177", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_178", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_179", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_180", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_181", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_182", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_183", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_184", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_185", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_186", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_187", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_188", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_189", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_190", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_191", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_192", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_193", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_194", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_195", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_196", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_57", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_58", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_59", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_61", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_62", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_63", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_65", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_66", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_67", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_68", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_69", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_71", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_73", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_76", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_77", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_78", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_79", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_80", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_81", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_82() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_82", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_83() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_83", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_84() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_84", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_85() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_85", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_86", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_87", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_89() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_89", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_92", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_93() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_93", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_94", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_95", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_97", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property grub_99() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grub_99", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
