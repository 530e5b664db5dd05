Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Integral.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Aufgabe1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe100", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe100W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe100W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe102", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe103", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe104", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe105() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe105", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe106() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe106", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe107() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe107", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe108() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe108", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe109", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe110() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe110", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe111() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe111", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe112() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe112", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe113() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe113", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe114() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe114", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe115() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe115", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe116() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe116", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe117() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe117", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe118() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe118", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe119() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe119", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe120", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe121", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe122", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe123", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe124", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe125", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe126", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe127", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe129", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe129W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe129W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe130", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe131", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe132", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe133", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe134", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe135", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe136", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe137", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe138", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe139", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe140", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe141", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe142", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe143", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe144", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe145", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe146", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe147", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe148", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe149", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe151", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe152", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe153", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe154", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe155", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe156", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe156_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe156_W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe157", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe158", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe159", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe160", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe162", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe163", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe164", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe165", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe166", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe167", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe168", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe169", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe170", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe171", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe172", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe173", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe174", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe175", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe176", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe177", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe178", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe178_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe178_W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe179", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe180", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe181", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe182", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe183", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe184", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe184a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe184a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe184b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe184b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe185", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe186", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe187", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe188", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe188a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe188a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe188b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe188b", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe188c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe188c", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe189", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe189a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe189a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe190", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe190a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe190a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe191", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe191a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe191a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe192", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe192a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe192a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe193", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe194", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe195", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe196", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe197", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe198", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe199", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe202", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe203", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe204", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe205", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe205a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe205a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe206", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe206a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe206a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe207", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe208", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe209", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe211a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe211a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe212", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe213", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe214", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe215", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe216", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe217", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe218", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe219", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe220", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe222", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe223", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe224", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe225", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe226", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe227() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe227", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe228() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe228", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe229() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe229", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe23", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe230() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe230", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe231() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe231", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe232() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe232", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe233() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe233", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe234() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe234", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe235() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe235", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe236() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe236", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe237() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe237", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe238() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe238", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe239() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe239", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe240", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe241() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe241", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe242() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe242", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe243() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe243", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe244() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe244", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe245() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe245", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe246() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe246", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe247() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe247", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe248() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe248", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe249", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe25", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe250() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe250", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe251() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe251", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe252() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe252", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe253() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe253", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe254() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe254", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe255() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe255", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe256", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe257() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe257", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe258() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe258", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe259", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe26", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe260() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe260", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe261() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe261", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe262() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe262", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe263() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe263", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe264() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe264", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe264a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe264a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe265() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe265", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe266() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe266", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe267() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe267", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe268() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe268", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe269() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe269", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe270() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe270", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe271", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe271a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe271a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe272() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe272", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe272a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe272a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe273() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe273", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe273a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe273a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe274() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe274", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe275() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe275", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe276() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe276", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe277() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe277", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe278() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe278", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe279() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe279", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe28", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe280() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe280", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe280a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe280a", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe281() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe281", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe282() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe282", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe283() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe283", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe284() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe284", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe285() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe285", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe286() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe286", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe30", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe33", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe34", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe35", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe36", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe37", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe38", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe39", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe42_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe42_W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe43", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe44_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe44_W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe44_W1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe44_W1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe45_W() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe45_W", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe46", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe47", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe52", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe54", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe56", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe58", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe60", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe61", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe62", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe63", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe65", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe66", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe67() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe67", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe68", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe69", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe70", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe71", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe72", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe73", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe74", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe75", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe76", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe77", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe78", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe79", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe80() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe80", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe81() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe81", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe82() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe82", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe83() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe83", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe84() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe84", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe85() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe85", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe86", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe87", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe88", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe89() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe89", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe90", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe91", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe92", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe93() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe93", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe94", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe95", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe97() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe97", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe98", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe99() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Aufgabe99", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
