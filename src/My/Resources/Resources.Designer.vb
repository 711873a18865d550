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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RIS.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _1000002() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000006() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000007() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000008() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000009() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000013() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000019() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000020() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000024() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000025() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000026() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000027() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000036() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000037() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000038() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000041() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000051() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000052() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000053() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000058() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000060() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000062() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000072() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000075() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000082() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000083() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000083", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000084() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000084", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000094() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000095() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000096() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000097() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000101() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000102() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000103() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000104() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000105() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000106() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000107() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000107", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000108() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000109() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000109", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000110() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000111() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000111", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000112() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000113() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000114() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000115() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000115", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000116() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000117() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000118() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000119() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000119", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000120() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000121() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000122() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000122", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000123() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000123", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000124() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000125() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000126() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000126", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000127() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000128() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000129() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000130() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000131() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000132() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000133() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000134() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000135() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000136() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000137() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000138() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000139() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000140() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000141() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000142() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000142", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000143() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000143", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000200() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000202() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000203() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000204() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000211() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _1000221() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1000221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000001() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000002() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000003() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000004() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000005() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000006() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000007() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000008() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000009() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _2000013() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2000013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _3000001() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_3000001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400045() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400047() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400049() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400050() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400051() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400052() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400053() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400054() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400055() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400056() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400057() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400058() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400059() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400060() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400061() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400065() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400066() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400067() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400068() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400069() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400071() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400072() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400073() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400074() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400075() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400079() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400080() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400081() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400082() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400086() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400090() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400091() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400092() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400096() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400097() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400100() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400104() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400108() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400112() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400113() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400114() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400117() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400118() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400121() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400124() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400125() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400127() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400129() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400131() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400132() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400133() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400136() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400140() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400141() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400145() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400147() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400147", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400151() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400152() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400153() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400154() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400155() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400161() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400163() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400165() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400166() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400167() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400169() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400170() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400171() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400172() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400173() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400174() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400176() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400179() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400180() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400181() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400182() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400183() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400184() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400185() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400186() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400188() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400193() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400194() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400195() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400196() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400200() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400201() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400204() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400206() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400207() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400208() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400210() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400212() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400216() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400217() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400218() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400219() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400221() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400229() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400230() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400244() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400245() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400246() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400248() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400251() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400253() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400254() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400256() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400257() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400258() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400259() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400262() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400263() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400264() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400266() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400267() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400270() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400278() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400279() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400280() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400282() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400285() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400293() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400294() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400295() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400296() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400297() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400298() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400299() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400300() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400301() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400302() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400303() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400305() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400306() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400307() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400308() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400309() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400310() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400311() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400312() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400313() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400315() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400316() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400317() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400319() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400320() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400322() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400324() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400325() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400326() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400327() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400328() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400329() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400330() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400331() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400332() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400334() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400335() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400336() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400337() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400338() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400339() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400340() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400341() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400342() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400353() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400354() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400355() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400361() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400362() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400363() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400364() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400367() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400368() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400370() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400380() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400382() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400384() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400386() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400387() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400388() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400390() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400393() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400394() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400395() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400399() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400405() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400416() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400417() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400419() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400421() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400422() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400424() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400426() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400428() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400434() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400435() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400436() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400451() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400452() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400454() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400455() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400457() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400460() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400466() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400467() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400468() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400469() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400470() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400472() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400475() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400480() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400482() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400483() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400486() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400487() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400489() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400495() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400496() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400498() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400501() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400505() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400506() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400507() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400508() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400509() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400510() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400513() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400515() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400517() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400519() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400520() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400521() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400522() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400523() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400524() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400525() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400526() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400528() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400529() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400530() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400531() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400532() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400533() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400534() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400535() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400536() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400537() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400538() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400542() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400543() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400544() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400547() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400548() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400549() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400553() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400554() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400555() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400561() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400561", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400563() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400564() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400565() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400566() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400567() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400567", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400569() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400569", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400570() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400571() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400572() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400575() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400578() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400582() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400592() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400594() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400595() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400595", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400596() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400596", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400597() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400597", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400598() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400598", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400615() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400615", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400620() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400621() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400623() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400627() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400628() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400632() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400635() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400637() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400640() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400642() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400644() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400646() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400649() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400650() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400651() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400652() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400653() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400655() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400656() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400658() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400659() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400660() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400661() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400667() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400674() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400675() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400684() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400685() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400690() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400691() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400696() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400702() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400704() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400705() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400707() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400710() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400711() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400728() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400731() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400732() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400733() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400735() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400737() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400739() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400740() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400741() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400743() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400744() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400744", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400747() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400752() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400800() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400801() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400802() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400804() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400804", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400805() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400805", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400806() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400900() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400901() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400901", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400902() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400902", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400903() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400903", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400904() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400904", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400905() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400906() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400907() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400908() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400909() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400910() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400911() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400912() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400912", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400913() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400915() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400916() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400917() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400918() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400919() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400920() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400921() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400922() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400923() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400924() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400925() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400926() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400927() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400928() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400929() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400930() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400931() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400932() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400933() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400933", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400934() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400935() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400935", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400936() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400936", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400937() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400937", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400938() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400939() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8400940() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8400940", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410045() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410047() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410049() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410050() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410051() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410052() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410053() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410054() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410055() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410056() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410057() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410058() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410059() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410060() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410061() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410065() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410066() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410067() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410068() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410069() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410071() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410072() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410073() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410074() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410075() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410079() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410080() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410081() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410082() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410086() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410090() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410091() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410092() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410096() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410097() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410100() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410104() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410108() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410112() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410113() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410114() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410117() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410118() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410121() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410124() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410125() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410127() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410129() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410131() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410132() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410133() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410136() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410140() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410141() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410145() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410147() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410147", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410151() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410152() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410153() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410154() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410155() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410161() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410163() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410165() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410166() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410167() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410169() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410170() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410171() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410172() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410173() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410174() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410176() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410179() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410180() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410181() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410182() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410183() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410184() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410185() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410186() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410188() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410193() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410194() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410195() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410196() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410200() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410201() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410204() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410206() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410207() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410208() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410210() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410212() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410216() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410217() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410218() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410219() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410221() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410229() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410230() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410244() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410245() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410246() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410248() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410251() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410253() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410254() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410256() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410257() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410258() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410259() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410262() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410263() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410264() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410266() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410267() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410270() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410278() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410279() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410280() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410282() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410285() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410293() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410294() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410295() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410296() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410297() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410298() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410299() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410300() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410301() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410302() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410303() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410305() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410306() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410307() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410308() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410309() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410310() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410311() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410312() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410313() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410315() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410316() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410317() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410319() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410320() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410322() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410324() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410325() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410326() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410327() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410328() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410329() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410330() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410331() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410332() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410334() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410335() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410336() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410337() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410338() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410339() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410340() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410341() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410342() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410353() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410354() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410355() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410361() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410362() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410363() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410364() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410367() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410368() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410370() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410380() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410382() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410384() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410386() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410387() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410388() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410390() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410393() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410394() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410395() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410399() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410405() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410416() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410417() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410419() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410421() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410422() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410424() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410426() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410428() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410434() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410435() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410436() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410451() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410452() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410454() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410455() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410457() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410460() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410466() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410467() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410468() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410469() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410470() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410472() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410475() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410480() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410482() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410483() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410486() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410487() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410489() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410495() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410496() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410498() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410501() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410505() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410506() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410507() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410508() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410509() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410510() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410513() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410515() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410517() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410519() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410520() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410521() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410522() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410523() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410524() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410525() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410526() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410528() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410529() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410530() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410531() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410532() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410533() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410534() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410535() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410536() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410537() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410538() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410542() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410543() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410544() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410547() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410548() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410549() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410553() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410554() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410555() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410561() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410561", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410563() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410564() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410565() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410566() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410567() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410567", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410569() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410569", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410570() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410571() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410572() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410575() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410578() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410582() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410592() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410594() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410595() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410595", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410596() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410596", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410597() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410597", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410598() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410598", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410615() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410615", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410620() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410621() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410623() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410627() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410628() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410632() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410635() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410637() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410640() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410642() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410644() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410646() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410649() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410650() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410651() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410652() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410653() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410655() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410656() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410658() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410659() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410660() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410661() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410667() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410674() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410675() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410684() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410685() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410690() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410691() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410696() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410702() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410704() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410705() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410707() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410710() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410711() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410728() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410731() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410732() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410733() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410735() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410737() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410739() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410740() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410741() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410743() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410744() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410744", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410747() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410752() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410800() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410801() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410802() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410804() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410804", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410805() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410805", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410806() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410900() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410901() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410901", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410902() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410902", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410903() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410903", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410904() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410904", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410905() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410906() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410907() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410908() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410909() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410910() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410911() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410912() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410912", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410913() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410915() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410916() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410917() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410918() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410919() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410920() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410921() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410922() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410923() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410924() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410925() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410926() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410927() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410928() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410929() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410930() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410931() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410932() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410933() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410933", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410934() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410935() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410935", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410936() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410936", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410937() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410937", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410938() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410939() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8410940() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8410940", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420045() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420047() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420049() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420050() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420051() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420052() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420053() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420054() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420055() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420056() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420057() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420058() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420059() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420060() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420061() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420065() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420066() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420067() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420068() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420069() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420071() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420072() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420073() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420074() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420075() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420079() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420079", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420080() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420081() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420081", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420082() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420082", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420086() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420090() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420091() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420092() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420096() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420097() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420100() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420104() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420108() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420108", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420112() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420113() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420114() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420117() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420118() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420121() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420124() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420124", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420125() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420127() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420127", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420129() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420129", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420131() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420132() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420133() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420136() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420140() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420141() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420145() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420147() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420147", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420151() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420152() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420153() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420154() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420155() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420161() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420163() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420165() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420166() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420167() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420169() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420170() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420171() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420172() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420173() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420174() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420176() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420179() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420180() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420181() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420182() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420183() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420184() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420185() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420186() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420188() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420193() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420194() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420195() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420196() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420200() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420201() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420204() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420206() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420207() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420208() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420210() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420212() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420216() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420217() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420218() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420219() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420221() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420229() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420230() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420244() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420245() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420246() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420248() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420251() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420253() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420254() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420256() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420257() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420258() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420259() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420262() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420263() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420264() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420266() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420267() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420270() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420278() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420279() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420280() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420282() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420285() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420293() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420294() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420295() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420296() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420297() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420298() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420299() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420300() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420301() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420302() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420303() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420305() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420306() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420307() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420308() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420309() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420310() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420311() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420312() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420313() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420315() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420316() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420317() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420319() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420320() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420322() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420324() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420325() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420326() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420327() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420328() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420329() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420330() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420331() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420332() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420334() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420335() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420336() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420337() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420338() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420339() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420340() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420341() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420342() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420353() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420354() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420355() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420361() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420362() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420363() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420364() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420367() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420368() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420370() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420380() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420382() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420384() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420386() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420387() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420388() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420390() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420393() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420394() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420395() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420399() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420405() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420405", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420416() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420416", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420417() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420417", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420419() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420419", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420421() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420422() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420424() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420426() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420428() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420434() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420435() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420436() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420451() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420452() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420454() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420455() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420457() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420460() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420466() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420466", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420467() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420467", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420468() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420468", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420469() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420469", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420470() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420472() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420472", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420475() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420475", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420480() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420482() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420482", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420483() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420483", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420486() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420486", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420487() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420487", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420489() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420489", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420495() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420496() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420498() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420501() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420505() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420506() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420507() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420508() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420509() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420510() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420513() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420515() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420517() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420519() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420520() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420521() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420522() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420523() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420524() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420525() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420525", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420526() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420526", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420528() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420528", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420529() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420529", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420530() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420531() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420532() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420533() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420534() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420535() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420536() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420537() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420538() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420542() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420543() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420544() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420547() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420547", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420548() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420548", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420549() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420549", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420553() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420554() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420555() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420561() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420561", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420563() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420563", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420564() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420564", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420565() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420565", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420566() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420567() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420567", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420569() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420569", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420570() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420571() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420572() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420575() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420578() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420578", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420582() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420592() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420592", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420594() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420594", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420595() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420595", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420596() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420596", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420597() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420597", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420598() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420598", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420615() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420615", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420620() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420620", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420621() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420621", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420623() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420623", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420627() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420627", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420628() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420628", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420632() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420632", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420635() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420635", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420637() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420637", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420640() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420640", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420642() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420642", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420644() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420644", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420646() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420646", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420649() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420649", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420650() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420650", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420651() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420651", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420652() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420652", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420653() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420653", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420655() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420655", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420656() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420656", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420658() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420658", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420659() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420659", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420660() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420660", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420661() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420661", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420667() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420667", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420674() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420674", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420675() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420675", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420684() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420684", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420685() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420685", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420690() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420690", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420691() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420691", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420696() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420696", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420702() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420704() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420705() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420707() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420710() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420710", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420711() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420711", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420728() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420728", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420731() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420731", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420732() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420732", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420733() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420733", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420735() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420735", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420737() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420737", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420739() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420739", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420740() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420740", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420741() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420741", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420743() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420743", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420744() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420744", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420747() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420747", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420752() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420752", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420800() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420801() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420802() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420804() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420804", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420805() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420805", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420806() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420806", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420900() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420900", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420901() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420901", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420902() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420902", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420903() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420903", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420904() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420904", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420905() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420905", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420906() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420906", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420907() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420907", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420908() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420908", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420909() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420909", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420910() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420910", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420911() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420911", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420912() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420912", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420913() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420913", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420915() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420915", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420916() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420916", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420917() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420917", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420918() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420918", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420919() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420919", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420920() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420920", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420921() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420921", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420922() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420922", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420923() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420923", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420924() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420924", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420925() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420925", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420926() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420926", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420927() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420927", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420928() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420928", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420929() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420929", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420930() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420930", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420931() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420931", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420932() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420932", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420933() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420933", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420934() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420934", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420935() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420935", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420936() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420936", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420937() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420937", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420938() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420938", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420939() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420939", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _8420940() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8420940", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
