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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("deltacalc8web.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property str1000() As String
            Get
                Return ResourceManager.GetString("str1000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1001() As String
            Get
                Return ResourceManager.GetString("str1001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1002() As String
            Get
                Return ResourceManager.GetString("str1002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1003() As String
            Get
                Return ResourceManager.GetString("str1003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1004() As String
            Get
                Return ResourceManager.GetString("str1004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1005() As String
            Get
                Return ResourceManager.GetString("str1005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1006() As String
            Get
                Return ResourceManager.GetString("str1006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1007() As String
            Get
                Return ResourceManager.GetString("str1007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1008() As String
            Get
                Return ResourceManager.GetString("str1008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1009() As String
            Get
                Return ResourceManager.GetString("str1009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1010() As String
            Get
                Return ResourceManager.GetString("str1010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1011() As String
            Get
                Return ResourceManager.GetString("str1011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1012() As String
            Get
                Return ResourceManager.GetString("str1012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1013() As String
            Get
                Return ResourceManager.GetString("str1013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1014() As String
            Get
                Return ResourceManager.GetString("str1014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1015() As String
            Get
                Return ResourceManager.GetString("str1015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1016() As String
            Get
                Return ResourceManager.GetString("str1016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1017() As String
            Get
                Return ResourceManager.GetString("str1017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1018() As String
            Get
                Return ResourceManager.GetString("str1018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1019() As String
            Get
                Return ResourceManager.GetString("str1019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1020() As String
            Get
                Return ResourceManager.GetString("str1020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1021() As String
            Get
                Return ResourceManager.GetString("str1021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1022() As String
            Get
                Return ResourceManager.GetString("str1022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1023() As String
            Get
                Return ResourceManager.GetString("str1023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1024() As String
            Get
                Return ResourceManager.GetString("str1024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1025() As String
            Get
                Return ResourceManager.GetString("str1025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1026() As String
            Get
                Return ResourceManager.GetString("str1026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1027() As String
            Get
                Return ResourceManager.GetString("str1027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1028() As String
            Get
                Return ResourceManager.GetString("str1028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1029() As String
            Get
                Return ResourceManager.GetString("str1029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1030() As String
            Get
                Return ResourceManager.GetString("str1030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1031() As String
            Get
                Return ResourceManager.GetString("str1031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1032() As String
            Get
                Return ResourceManager.GetString("str1032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1033() As String
            Get
                Return ResourceManager.GetString("str1033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1034() As String
            Get
                Return ResourceManager.GetString("str1034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1035() As String
            Get
                Return ResourceManager.GetString("str1035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1036() As String
            Get
                Return ResourceManager.GetString("str1036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1037() As String
            Get
                Return ResourceManager.GetString("str1037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1038() As String
            Get
                Return ResourceManager.GetString("str1038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1039() As String
            Get
                Return ResourceManager.GetString("str1039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1040() As String
            Get
                Return ResourceManager.GetString("str1040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1041() As String
            Get
                Return ResourceManager.GetString("str1041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1042() As String
            Get
                Return ResourceManager.GetString("str1042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1043() As String
            Get
                Return ResourceManager.GetString("str1043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1044() As String
            Get
                Return ResourceManager.GetString("str1044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1045() As String
            Get
                Return ResourceManager.GetString("str1045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1046() As String
            Get
                Return ResourceManager.GetString("str1046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1047() As String
            Get
                Return ResourceManager.GetString("str1047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1048() As String
            Get
                Return ResourceManager.GetString("str1048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1049() As String
            Get
                Return ResourceManager.GetString("str1049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1050() As String
            Get
                Return ResourceManager.GetString("str1050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1051() As String
            Get
                Return ResourceManager.GetString("str1051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1052() As String
            Get
                Return ResourceManager.GetString("str1052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1053() As String
            Get
                Return ResourceManager.GetString("str1053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1054() As String
            Get
                Return ResourceManager.GetString("str1054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1055() As String
            Get
                Return ResourceManager.GetString("str1055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1056() As String
            Get
                Return ResourceManager.GetString("str1056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1057() As String
            Get
                Return ResourceManager.GetString("str1057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1058() As String
            Get
                Return ResourceManager.GetString("str1058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1059() As String
            Get
                Return ResourceManager.GetString("str1059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1060() As String
            Get
                Return ResourceManager.GetString("str1060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1061() As String
            Get
                Return ResourceManager.GetString("str1061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1062() As String
            Get
                Return ResourceManager.GetString("str1062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1063() As String
            Get
                Return ResourceManager.GetString("str1063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1064() As String
            Get
                Return ResourceManager.GetString("str1064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1065() As String
            Get
                Return ResourceManager.GetString("str1065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1066() As String
            Get
                Return ResourceManager.GetString("str1066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1067() As String
            Get
                Return ResourceManager.GetString("str1067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1068() As String
            Get
                Return ResourceManager.GetString("str1068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1069() As String
            Get
                Return ResourceManager.GetString("str1069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1070() As String
            Get
                Return ResourceManager.GetString("str1070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1071() As String
            Get
                Return ResourceManager.GetString("str1071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1072() As String
            Get
                Return ResourceManager.GetString("str1072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1073() As String
            Get
                Return ResourceManager.GetString("str1073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1074() As String
            Get
                Return ResourceManager.GetString("str1074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1075() As String
            Get
                Return ResourceManager.GetString("str1075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1076() As String
            Get
                Return ResourceManager.GetString("str1076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1077() As String
            Get
                Return ResourceManager.GetString("str1077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1078() As String
            Get
                Return ResourceManager.GetString("str1078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1085() As String
            Get
                Return ResourceManager.GetString("str1085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1086() As String
            Get
                Return ResourceManager.GetString("str1086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1087() As String
            Get
                Return ResourceManager.GetString("str1087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1088() As String
            Get
                Return ResourceManager.GetString("str1088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1089() As String
            Get
                Return ResourceManager.GetString("str1089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1090() As String
            Get
                Return ResourceManager.GetString("str1090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1091() As String
            Get
                Return ResourceManager.GetString("str1091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1092() As String
            Get
                Return ResourceManager.GetString("str1092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1093() As String
            Get
                Return ResourceManager.GetString("str1093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1094() As String
            Get
                Return ResourceManager.GetString("str1094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1095() As String
            Get
                Return ResourceManager.GetString("str1095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1096() As String
            Get
                Return ResourceManager.GetString("str1096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1097() As String
            Get
                Return ResourceManager.GetString("str1097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1098() As String
            Get
                Return ResourceManager.GetString("str1098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1099() As String
            Get
                Return ResourceManager.GetString("str1099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1100() As String
            Get
                Return ResourceManager.GetString("str1100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11000() As String
            Get
                Return ResourceManager.GetString("str11000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11001() As String
            Get
                Return ResourceManager.GetString("str11001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11002() As String
            Get
                Return ResourceManager.GetString("str11002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11003() As String
            Get
                Return ResourceManager.GetString("str11003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11004() As String
            Get
                Return ResourceManager.GetString("str11004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11005() As String
            Get
                Return ResourceManager.GetString("str11005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11006() As String
            Get
                Return ResourceManager.GetString("str11006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11007() As String
            Get
                Return ResourceManager.GetString("str11007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11008() As String
            Get
                Return ResourceManager.GetString("str11008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11009() As String
            Get
                Return ResourceManager.GetString("str11009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1101() As String
            Get
                Return ResourceManager.GetString("str1101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11010() As String
            Get
                Return ResourceManager.GetString("str11010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11011() As String
            Get
                Return ResourceManager.GetString("str11011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11012() As String
            Get
                Return ResourceManager.GetString("str11012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11013() As String
            Get
                Return ResourceManager.GetString("str11013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11014() As String
            Get
                Return ResourceManager.GetString("str11014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11015() As String
            Get
                Return ResourceManager.GetString("str11015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11016() As String
            Get
                Return ResourceManager.GetString("str11016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11017() As String
            Get
                Return ResourceManager.GetString("str11017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11018() As String
            Get
                Return ResourceManager.GetString("str11018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11019() As String
            Get
                Return ResourceManager.GetString("str11019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1102() As String
            Get
                Return ResourceManager.GetString("str1102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11020() As String
            Get
                Return ResourceManager.GetString("str11020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11021() As String
            Get
                Return ResourceManager.GetString("str11021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11022() As String
            Get
                Return ResourceManager.GetString("str11022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11023() As String
            Get
                Return ResourceManager.GetString("str11023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11024() As String
            Get
                Return ResourceManager.GetString("str11024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11025() As String
            Get
                Return ResourceManager.GetString("str11025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11026() As String
            Get
                Return ResourceManager.GetString("str11026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11027() As String
            Get
                Return ResourceManager.GetString("str11027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11028() As String
            Get
                Return ResourceManager.GetString("str11028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11029() As String
            Get
                Return ResourceManager.GetString("str11029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1103() As String
            Get
                Return ResourceManager.GetString("str1103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11030() As String
            Get
                Return ResourceManager.GetString("str11030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11031() As String
            Get
                Return ResourceManager.GetString("str11031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11032() As String
            Get
                Return ResourceManager.GetString("str11032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11033() As String
            Get
                Return ResourceManager.GetString("str11033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11034() As String
            Get
                Return ResourceManager.GetString("str11034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11035() As String
            Get
                Return ResourceManager.GetString("str11035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11036() As String
            Get
                Return ResourceManager.GetString("str11036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11037() As String
            Get
                Return ResourceManager.GetString("str11037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11038() As String
            Get
                Return ResourceManager.GetString("str11038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11039() As String
            Get
                Return ResourceManager.GetString("str11039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1104() As String
            Get
                Return ResourceManager.GetString("str1104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11040() As String
            Get
                Return ResourceManager.GetString("str11040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11041() As String
            Get
                Return ResourceManager.GetString("str11041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11042() As String
            Get
                Return ResourceManager.GetString("str11042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11043() As String
            Get
                Return ResourceManager.GetString("str11043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11044() As String
            Get
                Return ResourceManager.GetString("str11044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11045() As String
            Get
                Return ResourceManager.GetString("str11045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11046() As String
            Get
                Return ResourceManager.GetString("str11046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11047() As String
            Get
                Return ResourceManager.GetString("str11047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11048() As String
            Get
                Return ResourceManager.GetString("str11048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11049() As String
            Get
                Return ResourceManager.GetString("str11049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1105() As String
            Get
                Return ResourceManager.GetString("str1105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11050() As String
            Get
                Return ResourceManager.GetString("str11050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11051() As String
            Get
                Return ResourceManager.GetString("str11051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11052() As String
            Get
                Return ResourceManager.GetString("str11052", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11053() As String
            Get
                Return ResourceManager.GetString("str11053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11054() As String
            Get
                Return ResourceManager.GetString("str11054", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11055() As String
            Get
                Return ResourceManager.GetString("str11055", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11056() As String
            Get
                Return ResourceManager.GetString("str11056", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11057() As String
            Get
                Return ResourceManager.GetString("str11057", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11058() As String
            Get
                Return ResourceManager.GetString("str11058", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11059() As String
            Get
                Return ResourceManager.GetString("str11059", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1106() As String
            Get
                Return ResourceManager.GetString("str1106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11060() As String
            Get
                Return ResourceManager.GetString("str11060", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11061() As String
            Get
                Return ResourceManager.GetString("str11061", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11062() As String
            Get
                Return ResourceManager.GetString("str11062", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11063() As String
            Get
                Return ResourceManager.GetString("str11063", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11064() As String
            Get
                Return ResourceManager.GetString("str11064", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11065() As String
            Get
                Return ResourceManager.GetString("str11065", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11066() As String
            Get
                Return ResourceManager.GetString("str11066", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11067() As String
            Get
                Return ResourceManager.GetString("str11067", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11068() As String
            Get
                Return ResourceManager.GetString("str11068", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11069() As String
            Get
                Return ResourceManager.GetString("str11069", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1107() As String
            Get
                Return ResourceManager.GetString("str1107", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11070() As String
            Get
                Return ResourceManager.GetString("str11070", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11071() As String
            Get
                Return ResourceManager.GetString("str11071", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11072() As String
            Get
                Return ResourceManager.GetString("str11072", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11073() As String
            Get
                Return ResourceManager.GetString("str11073", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11074() As String
            Get
                Return ResourceManager.GetString("str11074", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11075() As String
            Get
                Return ResourceManager.GetString("str11075", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11076() As String
            Get
                Return ResourceManager.GetString("str11076", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11077() As String
            Get
                Return ResourceManager.GetString("str11077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11078() As String
            Get
                Return ResourceManager.GetString("str11078", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11085() As String
            Get
                Return ResourceManager.GetString("str11085", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11086() As String
            Get
                Return ResourceManager.GetString("str11086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11087() As String
            Get
                Return ResourceManager.GetString("str11087", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11088() As String
            Get
                Return ResourceManager.GetString("str11088", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11089() As String
            Get
                Return ResourceManager.GetString("str11089", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11090() As String
            Get
                Return ResourceManager.GetString("str11090", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11091() As String
            Get
                Return ResourceManager.GetString("str11091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11092() As String
            Get
                Return ResourceManager.GetString("str11092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11093() As String
            Get
                Return ResourceManager.GetString("str11093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11094() As String
            Get
                Return ResourceManager.GetString("str11094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11095() As String
            Get
                Return ResourceManager.GetString("str11095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11096() As String
            Get
                Return ResourceManager.GetString("str11096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11097() As String
            Get
                Return ResourceManager.GetString("str11097", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11098() As String
            Get
                Return ResourceManager.GetString("str11098", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11099() As String
            Get
                Return ResourceManager.GetString("str11099", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1110() As String
            Get
                Return ResourceManager.GetString("str1110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11100() As String
            Get
                Return ResourceManager.GetString("str11100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11101() As String
            Get
                Return ResourceManager.GetString("str11101", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11102() As String
            Get
                Return ResourceManager.GetString("str11102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11103() As String
            Get
                Return ResourceManager.GetString("str11103", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11104() As String
            Get
                Return ResourceManager.GetString("str11104", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11105() As String
            Get
                Return ResourceManager.GetString("str11105", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11106() As String
            Get
                Return ResourceManager.GetString("str11106", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11107() As String
            Get
                Return ResourceManager.GetString("str11107", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1111() As String
            Get
                Return ResourceManager.GetString("str1111", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11110() As String
            Get
                Return ResourceManager.GetString("str11110", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11111() As String
            Get
                Return ResourceManager.GetString("str11111", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11112() As String
            Get
                Return ResourceManager.GetString("str11112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11113() As String
            Get
                Return ResourceManager.GetString("str11113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11114() As String
            Get
                Return ResourceManager.GetString("str11114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11115() As String
            Get
                Return ResourceManager.GetString("str11115", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11116() As String
            Get
                Return ResourceManager.GetString("str11116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11117() As String
            Get
                Return ResourceManager.GetString("str11117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11118() As String
            Get
                Return ResourceManager.GetString("str11118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11119() As String
            Get
                Return ResourceManager.GetString("str11119", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1112() As String
            Get
                Return ResourceManager.GetString("str1112", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11120() As String
            Get
                Return ResourceManager.GetString("str11120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11121() As String
            Get
                Return ResourceManager.GetString("str11121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1113() As String
            Get
                Return ResourceManager.GetString("str1113", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11130() As String
            Get
                Return ResourceManager.GetString("str11130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11131() As String
            Get
                Return ResourceManager.GetString("str11131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11132() As String
            Get
                Return ResourceManager.GetString("str11132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11133() As String
            Get
                Return ResourceManager.GetString("str11133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11134() As String
            Get
                Return ResourceManager.GetString("str11134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11135() As String
            Get
                Return ResourceManager.GetString("str11135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11136() As String
            Get
                Return ResourceManager.GetString("str11136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11137() As String
            Get
                Return ResourceManager.GetString("str11137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11138() As String
            Get
                Return ResourceManager.GetString("str11138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11139() As String
            Get
                Return ResourceManager.GetString("str11139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1114() As String
            Get
                Return ResourceManager.GetString("str1114", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1115() As String
            Get
                Return ResourceManager.GetString("str1115", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11150() As String
            Get
                Return ResourceManager.GetString("str11150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11151() As String
            Get
                Return ResourceManager.GetString("str11151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11152() As String
            Get
                Return ResourceManager.GetString("str11152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11153() As String
            Get
                Return ResourceManager.GetString("str11153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11154() As String
            Get
                Return ResourceManager.GetString("str11154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1116() As String
            Get
                Return ResourceManager.GetString("str1116", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11160() As String
            Get
                Return ResourceManager.GetString("str11160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11161() As String
            Get
                Return ResourceManager.GetString("str11161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11162() As String
            Get
                Return ResourceManager.GetString("str11162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11163() As String
            Get
                Return ResourceManager.GetString("str11163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11164() As String
            Get
                Return ResourceManager.GetString("str11164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11165() As String
            Get
                Return ResourceManager.GetString("str11165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11166() As String
            Get
                Return ResourceManager.GetString("str11166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1117() As String
            Get
                Return ResourceManager.GetString("str1117", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11170() As String
            Get
                Return ResourceManager.GetString("str11170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11171() As String
            Get
                Return ResourceManager.GetString("str11171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11172() As String
            Get
                Return ResourceManager.GetString("str11172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11173() As String
            Get
                Return ResourceManager.GetString("str11173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11174() As String
            Get
                Return ResourceManager.GetString("str11174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11175() As String
            Get
                Return ResourceManager.GetString("str11175", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11176() As String
            Get
                Return ResourceManager.GetString("str11176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11177() As String
            Get
                Return ResourceManager.GetString("str11177", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11178() As String
            Get
                Return ResourceManager.GetString("str11178", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11179() As String
            Get
                Return ResourceManager.GetString("str11179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1118() As String
            Get
                Return ResourceManager.GetString("str1118", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11180() As String
            Get
                Return ResourceManager.GetString("str11180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11181() As String
            Get
                Return ResourceManager.GetString("str11181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11182() As String
            Get
                Return ResourceManager.GetString("str11182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11183() As String
            Get
                Return ResourceManager.GetString("str11183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11184() As String
            Get
                Return ResourceManager.GetString("str11184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11185() As String
            Get
                Return ResourceManager.GetString("str11185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11186() As String
            Get
                Return ResourceManager.GetString("str11186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11187() As String
            Get
                Return ResourceManager.GetString("str11187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1119() As String
            Get
                Return ResourceManager.GetString("str1119", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11190() As String
            Get
                Return ResourceManager.GetString("str11190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11191() As String
            Get
                Return ResourceManager.GetString("str11191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11192() As String
            Get
                Return ResourceManager.GetString("str11192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11193() As String
            Get
                Return ResourceManager.GetString("str11193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11194() As String
            Get
                Return ResourceManager.GetString("str11194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11195() As String
            Get
                Return ResourceManager.GetString("str11195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11196() As String
            Get
                Return ResourceManager.GetString("str11196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11197() As String
            Get
                Return ResourceManager.GetString("str11197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11198() As String
            Get
                Return ResourceManager.GetString("str11198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11199() As String
            Get
                Return ResourceManager.GetString("str11199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1120() As String
            Get
                Return ResourceManager.GetString("str1120", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11200() As String
            Get
                Return ResourceManager.GetString("str11200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11201() As String
            Get
                Return ResourceManager.GetString("str11201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11202() As String
            Get
                Return ResourceManager.GetString("str11202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11203() As String
            Get
                Return ResourceManager.GetString("str11203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11204() As String
            Get
                Return ResourceManager.GetString("str11204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11205() As String
            Get
                Return ResourceManager.GetString("str11205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11206() As String
            Get
                Return ResourceManager.GetString("str11206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11207() As String
            Get
                Return ResourceManager.GetString("str11207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11208() As String
            Get
                Return ResourceManager.GetString("str11208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11209() As String
            Get
                Return ResourceManager.GetString("str11209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1121() As String
            Get
                Return ResourceManager.GetString("str1121", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11210() As String
            Get
                Return ResourceManager.GetString("str11210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11211() As String
            Get
                Return ResourceManager.GetString("str11211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11212() As String
            Get
                Return ResourceManager.GetString("str11212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11213() As String
            Get
                Return ResourceManager.GetString("str11213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11214() As String
            Get
                Return ResourceManager.GetString("str11214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11215() As String
            Get
                Return ResourceManager.GetString("str11215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11216() As String
            Get
                Return ResourceManager.GetString("str11216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11217() As String
            Get
                Return ResourceManager.GetString("str11217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11218() As String
            Get
                Return ResourceManager.GetString("str11218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11219() As String
            Get
                Return ResourceManager.GetString("str11219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11220() As String
            Get
                Return ResourceManager.GetString("str11220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11221() As String
            Get
                Return ResourceManager.GetString("str11221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11222() As String
            Get
                Return ResourceManager.GetString("str11222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11223() As String
            Get
                Return ResourceManager.GetString("str11223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11224() As String
            Get
                Return ResourceManager.GetString("str11224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11225() As String
            Get
                Return ResourceManager.GetString("str11225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11226() As String
            Get
                Return ResourceManager.GetString("str11226", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11227() As String
            Get
                Return ResourceManager.GetString("str11227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11228() As String
            Get
                Return ResourceManager.GetString("str11228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11229() As String
            Get
                Return ResourceManager.GetString("str11229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11230() As String
            Get
                Return ResourceManager.GetString("str11230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11231() As String
            Get
                Return ResourceManager.GetString("str11231", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11232() As String
            Get
                Return ResourceManager.GetString("str11232", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11233() As String
            Get
                Return ResourceManager.GetString("str11233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11234() As String
            Get
                Return ResourceManager.GetString("str11234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11235() As String
            Get
                Return ResourceManager.GetString("str11235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11236() As String
            Get
                Return ResourceManager.GetString("str11236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11237() As String
            Get
                Return ResourceManager.GetString("str11237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11238() As String
            Get
                Return ResourceManager.GetString("str11238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11239() As String
            Get
                Return ResourceManager.GetString("str11239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11240() As String
            Get
                Return ResourceManager.GetString("str11240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11241() As String
            Get
                Return ResourceManager.GetString("str11241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11242() As String
            Get
                Return ResourceManager.GetString("str11242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11243() As String
            Get
                Return ResourceManager.GetString("str11243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11244() As String
            Get
                Return ResourceManager.GetString("str11244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11245() As String
            Get
                Return ResourceManager.GetString("str11245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11246() As String
            Get
                Return ResourceManager.GetString("str11246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11247() As String
            Get
                Return ResourceManager.GetString("str11247", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11248() As String
            Get
                Return ResourceManager.GetString("str11248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11249() As String
            Get
                Return ResourceManager.GetString("str11249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11250() As String
            Get
                Return ResourceManager.GetString("str11250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11251() As String
            Get
                Return ResourceManager.GetString("str11251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11252() As String
            Get
                Return ResourceManager.GetString("str11252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11253() As String
            Get
                Return ResourceManager.GetString("str11253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11254() As String
            Get
                Return ResourceManager.GetString("str11254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11255() As String
            Get
                Return ResourceManager.GetString("str11255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11256() As String
            Get
                Return ResourceManager.GetString("str11256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11257() As String
            Get
                Return ResourceManager.GetString("str11257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11258() As String
            Get
                Return ResourceManager.GetString("str11258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11259() As String
            Get
                Return ResourceManager.GetString("str11259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11260() As String
            Get
                Return ResourceManager.GetString("str11260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11261() As String
            Get
                Return ResourceManager.GetString("str11261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11262() As String
            Get
                Return ResourceManager.GetString("str11262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11263() As String
            Get
                Return ResourceManager.GetString("str11263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11264() As String
            Get
                Return ResourceManager.GetString("str11264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11265() As String
            Get
                Return ResourceManager.GetString("str11265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11266() As String
            Get
                Return ResourceManager.GetString("str11266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11267() As String
            Get
                Return ResourceManager.GetString("str11267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11268() As String
            Get
                Return ResourceManager.GetString("str11268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11269() As String
            Get
                Return ResourceManager.GetString("str11269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11270() As String
            Get
                Return ResourceManager.GetString("str11270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11271() As String
            Get
                Return ResourceManager.GetString("str11271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11272() As String
            Get
                Return ResourceManager.GetString("str11272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11273() As String
            Get
                Return ResourceManager.GetString("str11273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11274() As String
            Get
                Return ResourceManager.GetString("str11274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11275() As String
            Get
                Return ResourceManager.GetString("str11275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11276() As String
            Get
                Return ResourceManager.GetString("str11276", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11277() As String
            Get
                Return ResourceManager.GetString("str11277", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11278() As String
            Get
                Return ResourceManager.GetString("str11278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11279() As String
            Get
                Return ResourceManager.GetString("str11279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11280() As String
            Get
                Return ResourceManager.GetString("str11280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11281() As String
            Get
                Return ResourceManager.GetString("str11281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11282() As String
            Get
                Return ResourceManager.GetString("str11282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11283() As String
            Get
                Return ResourceManager.GetString("str11283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11284() As String
            Get
                Return ResourceManager.GetString("str11284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11285() As String
            Get
                Return ResourceManager.GetString("str11285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11286() As String
            Get
                Return ResourceManager.GetString("str11286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11287() As String
            Get
                Return ResourceManager.GetString("str11287", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11288() As String
            Get
                Return ResourceManager.GetString("str11288", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11289() As String
            Get
                Return ResourceManager.GetString("str11289", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11290() As String
            Get
                Return ResourceManager.GetString("str11290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11291() As String
            Get
                Return ResourceManager.GetString("str11291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11292() As String
            Get
                Return ResourceManager.GetString("str11292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11293() As String
            Get
                Return ResourceManager.GetString("str11293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11294() As String
            Get
                Return ResourceManager.GetString("str11294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11295() As String
            Get
                Return ResourceManager.GetString("str11295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11296() As String
            Get
                Return ResourceManager.GetString("str11296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11297() As String
            Get
                Return ResourceManager.GetString("str11297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11298() As String
            Get
                Return ResourceManager.GetString("str11298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11299() As String
            Get
                Return ResourceManager.GetString("str11299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1130() As String
            Get
                Return ResourceManager.GetString("str1130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11300() As String
            Get
                Return ResourceManager.GetString("str11300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11301() As String
            Get
                Return ResourceManager.GetString("str11301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11302() As String
            Get
                Return ResourceManager.GetString("str11302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11303() As String
            Get
                Return ResourceManager.GetString("str11303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11304() As String
            Get
                Return ResourceManager.GetString("str11304", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11305() As String
            Get
                Return ResourceManager.GetString("str11305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11306() As String
            Get
                Return ResourceManager.GetString("str11306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11307() As String
            Get
                Return ResourceManager.GetString("str11307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11308() As String
            Get
                Return ResourceManager.GetString("str11308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11309() As String
            Get
                Return ResourceManager.GetString("str11309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1131() As String
            Get
                Return ResourceManager.GetString("str1131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11310() As String
            Get
                Return ResourceManager.GetString("str11310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11311() As String
            Get
                Return ResourceManager.GetString("str11311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11312() As String
            Get
                Return ResourceManager.GetString("str11312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11313() As String
            Get
                Return ResourceManager.GetString("str11313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11314() As String
            Get
                Return ResourceManager.GetString("str11314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11315() As String
            Get
                Return ResourceManager.GetString("str11315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11316() As String
            Get
                Return ResourceManager.GetString("str11316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11317() As String
            Get
                Return ResourceManager.GetString("str11317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11318() As String
            Get
                Return ResourceManager.GetString("str11318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11319() As String
            Get
                Return ResourceManager.GetString("str11319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1132() As String
            Get
                Return ResourceManager.GetString("str1132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11320() As String
            Get
                Return ResourceManager.GetString("str11320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11321() As String
            Get
                Return ResourceManager.GetString("str11321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11322() As String
            Get
                Return ResourceManager.GetString("str11322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11323() As String
            Get
                Return ResourceManager.GetString("str11323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11324() As String
            Get
                Return ResourceManager.GetString("str11324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11325() As String
            Get
                Return ResourceManager.GetString("str11325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11326() As String
            Get
                Return ResourceManager.GetString("str11326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11327() As String
            Get
                Return ResourceManager.GetString("str11327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11328() As String
            Get
                Return ResourceManager.GetString("str11328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11329() As String
            Get
                Return ResourceManager.GetString("str11329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1133() As String
            Get
                Return ResourceManager.GetString("str1133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11330() As String
            Get
                Return ResourceManager.GetString("str11330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11331() As String
            Get
                Return ResourceManager.GetString("str11331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11332() As String
            Get
                Return ResourceManager.GetString("str11332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1134() As String
            Get
                Return ResourceManager.GetString("str1134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11340() As String
            Get
                Return ResourceManager.GetString("str11340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11341() As String
            Get
                Return ResourceManager.GetString("str11341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11342() As String
            Get
                Return ResourceManager.GetString("str11342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11343() As String
            Get
                Return ResourceManager.GetString("str11343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11344() As String
            Get
                Return ResourceManager.GetString("str11344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1135() As String
            Get
                Return ResourceManager.GetString("str1135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11350() As String
            Get
                Return ResourceManager.GetString("str11350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1136() As String
            Get
                Return ResourceManager.GetString("str1136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11360() As String
            Get
                Return ResourceManager.GetString("str11360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11361() As String
            Get
                Return ResourceManager.GetString("str11361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11362() As String
            Get
                Return ResourceManager.GetString("str11362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11363() As String
            Get
                Return ResourceManager.GetString("str11363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11364() As String
            Get
                Return ResourceManager.GetString("str11364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11365() As String
            Get
                Return ResourceManager.GetString("str11365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1137() As String
            Get
                Return ResourceManager.GetString("str1137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11370() As String
            Get
                Return ResourceManager.GetString("str11370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11371() As String
            Get
                Return ResourceManager.GetString("str11371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11372() As String
            Get
                Return ResourceManager.GetString("str11372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11373() As String
            Get
                Return ResourceManager.GetString("str11373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11374() As String
            Get
                Return ResourceManager.GetString("str11374", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11375() As String
            Get
                Return ResourceManager.GetString("str11375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1138() As String
            Get
                Return ResourceManager.GetString("str1138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1139() As String
            Get
                Return ResourceManager.GetString("str1139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11400() As String
            Get
                Return ResourceManager.GetString("str11400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11410() As String
            Get
                Return ResourceManager.GetString("str11410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11411() As String
            Get
                Return ResourceManager.GetString("str11411", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11412() As String
            Get
                Return ResourceManager.GetString("str11412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11413() As String
            Get
                Return ResourceManager.GetString("str11413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11420() As String
            Get
                Return ResourceManager.GetString("str11420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11421() As String
            Get
                Return ResourceManager.GetString("str11421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11422() As String
            Get
                Return ResourceManager.GetString("str11422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11423() As String
            Get
                Return ResourceManager.GetString("str11423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11424() As String
            Get
                Return ResourceManager.GetString("str11424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11425() As String
            Get
                Return ResourceManager.GetString("str11425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11426() As String
            Get
                Return ResourceManager.GetString("str11426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11427() As String
            Get
                Return ResourceManager.GetString("str11427", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11428() As String
            Get
                Return ResourceManager.GetString("str11428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11429() As String
            Get
                Return ResourceManager.GetString("str11429", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11430() As String
            Get
                Return ResourceManager.GetString("str11430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11431() As String
            Get
                Return ResourceManager.GetString("str11431", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11432() As String
            Get
                Return ResourceManager.GetString("str11432", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11433() As String
            Get
                Return ResourceManager.GetString("str11433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11434() As String
            Get
                Return ResourceManager.GetString("str11434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11435() As String
            Get
                Return ResourceManager.GetString("str11435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11436() As String
            Get
                Return ResourceManager.GetString("str11436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11437() As String
            Get
                Return ResourceManager.GetString("str11437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11438() As String
            Get
                Return ResourceManager.GetString("str11438", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11439() As String
            Get
                Return ResourceManager.GetString("str11439", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11440() As String
            Get
                Return ResourceManager.GetString("str11440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11441() As String
            Get
                Return ResourceManager.GetString("str11441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11442() As String
            Get
                Return ResourceManager.GetString("str11442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11450() As String
            Get
                Return ResourceManager.GetString("str11450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11451() As String
            Get
                Return ResourceManager.GetString("str11451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11452() As String
            Get
                Return ResourceManager.GetString("str11452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11453() As String
            Get
                Return ResourceManager.GetString("str11453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11454() As String
            Get
                Return ResourceManager.GetString("str11454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11455() As String
            Get
                Return ResourceManager.GetString("str11455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11456() As String
            Get
                Return ResourceManager.GetString("str11456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11457() As String
            Get
                Return ResourceManager.GetString("str11457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11458() As String
            Get
                Return ResourceManager.GetString("str11458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11459() As String
            Get
                Return ResourceManager.GetString("str11459", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11460() As String
            Get
                Return ResourceManager.GetString("str11460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11470() As String
            Get
                Return ResourceManager.GetString("str11470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11480() As String
            Get
                Return ResourceManager.GetString("str11480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11481() As String
            Get
                Return ResourceManager.GetString("str11481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11490() As String
            Get
                Return ResourceManager.GetString("str11490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1150() As String
            Get
                Return ResourceManager.GetString("str1150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1151() As String
            Get
                Return ResourceManager.GetString("str1151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11510() As String
            Get
                Return ResourceManager.GetString("str11510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11511() As String
            Get
                Return ResourceManager.GetString("str11511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1152() As String
            Get
                Return ResourceManager.GetString("str1152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11520() As String
            Get
                Return ResourceManager.GetString("str11520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1153() As String
            Get
                Return ResourceManager.GetString("str1153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11530() As String
            Get
                Return ResourceManager.GetString("str11530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11531() As String
            Get
                Return ResourceManager.GetString("str11531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11532() As String
            Get
                Return ResourceManager.GetString("str11532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11533() As String
            Get
                Return ResourceManager.GetString("str11533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11534() As String
            Get
                Return ResourceManager.GetString("str11534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11535() As String
            Get
                Return ResourceManager.GetString("str11535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11536() As String
            Get
                Return ResourceManager.GetString("str11536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11537() As String
            Get
                Return ResourceManager.GetString("str11537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11538() As String
            Get
                Return ResourceManager.GetString("str11538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11539() As String
            Get
                Return ResourceManager.GetString("str11539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1154() As String
            Get
                Return ResourceManager.GetString("str1154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11540() As String
            Get
                Return ResourceManager.GetString("str11540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11541() As String
            Get
                Return ResourceManager.GetString("str11541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11542() As String
            Get
                Return ResourceManager.GetString("str11542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11543() As String
            Get
                Return ResourceManager.GetString("str11543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11544() As String
            Get
                Return ResourceManager.GetString("str11544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11545() As String
            Get
                Return ResourceManager.GetString("str11545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11546() As String
            Get
                Return ResourceManager.GetString("str11546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11550() As String
            Get
                Return ResourceManager.GetString("str11550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11551() As String
            Get
                Return ResourceManager.GetString("str11551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11552() As String
            Get
                Return ResourceManager.GetString("str11552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11553() As String
            Get
                Return ResourceManager.GetString("str11553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11554() As String
            Get
                Return ResourceManager.GetString("str11554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11555() As String
            Get
                Return ResourceManager.GetString("str11555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11556() As String
            Get
                Return ResourceManager.GetString("str11556", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11557() As String
            Get
                Return ResourceManager.GetString("str11557", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11558() As String
            Get
                Return ResourceManager.GetString("str11558", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11559() As String
            Get
                Return ResourceManager.GetString("str11559", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11560() As String
            Get
                Return ResourceManager.GetString("str11560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11570() As String
            Get
                Return ResourceManager.GetString("str11570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11571() As String
            Get
                Return ResourceManager.GetString("str11571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11572() As String
            Get
                Return ResourceManager.GetString("str11572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11573() As String
            Get
                Return ResourceManager.GetString("str11573", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11574() As String
            Get
                Return ResourceManager.GetString("str11574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11575() As String
            Get
                Return ResourceManager.GetString("str11575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11576() As String
            Get
                Return ResourceManager.GetString("str11576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11577() As String
            Get
                Return ResourceManager.GetString("str11577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11580() As String
            Get
                Return ResourceManager.GetString("str11580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11581() As String
            Get
                Return ResourceManager.GetString("str11581", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11582() As String
            Get
                Return ResourceManager.GetString("str11582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11583() As String
            Get
                Return ResourceManager.GetString("str11583", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11584() As String
            Get
                Return ResourceManager.GetString("str11584", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11590() As String
            Get
                Return ResourceManager.GetString("str11590", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1160() As String
            Get
                Return ResourceManager.GetString("str1160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11600() As String
            Get
                Return ResourceManager.GetString("str11600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11601() As String
            Get
                Return ResourceManager.GetString("str11601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11602() As String
            Get
                Return ResourceManager.GetString("str11602", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11603() As String
            Get
                Return ResourceManager.GetString("str11603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1161() As String
            Get
                Return ResourceManager.GetString("str1161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1162() As String
            Get
                Return ResourceManager.GetString("str1162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1163() As String
            Get
                Return ResourceManager.GetString("str1163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1164() As String
            Get
                Return ResourceManager.GetString("str1164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1165() As String
            Get
                Return ResourceManager.GetString("str1165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1166() As String
            Get
                Return ResourceManager.GetString("str1166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1170() As String
            Get
                Return ResourceManager.GetString("str1170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11700() As String
            Get
                Return ResourceManager.GetString("str11700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11701() As String
            Get
                Return ResourceManager.GetString("str11701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11702() As String
            Get
                Return ResourceManager.GetString("str11702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11703() As String
            Get
                Return ResourceManager.GetString("str11703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11704() As String
            Get
                Return ResourceManager.GetString("str11704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11705() As String
            Get
                Return ResourceManager.GetString("str11705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11706() As String
            Get
                Return ResourceManager.GetString("str11706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11707() As String
            Get
                Return ResourceManager.GetString("str11707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11708() As String
            Get
                Return ResourceManager.GetString("str11708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11709() As String
            Get
                Return ResourceManager.GetString("str11709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1171() As String
            Get
                Return ResourceManager.GetString("str1171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1172() As String
            Get
                Return ResourceManager.GetString("str1172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1173() As String
            Get
                Return ResourceManager.GetString("str1173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1174() As String
            Get
                Return ResourceManager.GetString("str1174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1175() As String
            Get
                Return ResourceManager.GetString("str1175", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1176() As String
            Get
                Return ResourceManager.GetString("str1176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1177() As String
            Get
                Return ResourceManager.GetString("str1177", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1178() As String
            Get
                Return ResourceManager.GetString("str1178", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1179() As String
            Get
                Return ResourceManager.GetString("str1179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1180() As String
            Get
                Return ResourceManager.GetString("str1180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11800() As String
            Get
                Return ResourceManager.GetString("str11800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11801() As String
            Get
                Return ResourceManager.GetString("str11801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11802() As String
            Get
                Return ResourceManager.GetString("str11802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1181() As String
            Get
                Return ResourceManager.GetString("str1181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11810() As String
            Get
                Return ResourceManager.GetString("str11810", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11811() As String
            Get
                Return ResourceManager.GetString("str11811", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11812() As String
            Get
                Return ResourceManager.GetString("str11812", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11813() As String
            Get
                Return ResourceManager.GetString("str11813", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11814() As String
            Get
                Return ResourceManager.GetString("str11814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11815() As String
            Get
                Return ResourceManager.GetString("str11815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11816() As String
            Get
                Return ResourceManager.GetString("str11816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11817() As String
            Get
                Return ResourceManager.GetString("str11817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11818() As String
            Get
                Return ResourceManager.GetString("str11818", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11819() As String
            Get
                Return ResourceManager.GetString("str11819", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1182() As String
            Get
                Return ResourceManager.GetString("str1182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11820() As String
            Get
                Return ResourceManager.GetString("str11820", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11821() As String
            Get
                Return ResourceManager.GetString("str11821", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11822() As String
            Get
                Return ResourceManager.GetString("str11822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11823() As String
            Get
                Return ResourceManager.GetString("str11823", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11824() As String
            Get
                Return ResourceManager.GetString("str11824", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11825() As String
            Get
                Return ResourceManager.GetString("str11825", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11826() As String
            Get
                Return ResourceManager.GetString("str11826", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11827() As String
            Get
                Return ResourceManager.GetString("str11827", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11828() As String
            Get
                Return ResourceManager.GetString("str11828", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11829() As String
            Get
                Return ResourceManager.GetString("str11829", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1183() As String
            Get
                Return ResourceManager.GetString("str1183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11830() As String
            Get
                Return ResourceManager.GetString("str11830", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11831() As String
            Get
                Return ResourceManager.GetString("str11831", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11832() As String
            Get
                Return ResourceManager.GetString("str11832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11833() As String
            Get
                Return ResourceManager.GetString("str11833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11834() As String
            Get
                Return ResourceManager.GetString("str11834", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11835() As String
            Get
                Return ResourceManager.GetString("str11835", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11836() As String
            Get
                Return ResourceManager.GetString("str11836", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11837() As String
            Get
                Return ResourceManager.GetString("str11837", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11838() As String
            Get
                Return ResourceManager.GetString("str11838", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11839() As String
            Get
                Return ResourceManager.GetString("str11839", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1184() As String
            Get
                Return ResourceManager.GetString("str1184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11840() As String
            Get
                Return ResourceManager.GetString("str11840", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11841() As String
            Get
                Return ResourceManager.GetString("str11841", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11842() As String
            Get
                Return ResourceManager.GetString("str11842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11843() As String
            Get
                Return ResourceManager.GetString("str11843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11844() As String
            Get
                Return ResourceManager.GetString("str11844", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11845() As String
            Get
                Return ResourceManager.GetString("str11845", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11846() As String
            Get
                Return ResourceManager.GetString("str11846", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11847() As String
            Get
                Return ResourceManager.GetString("str11847", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11848() As String
            Get
                Return ResourceManager.GetString("str11848", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11849() As String
            Get
                Return ResourceManager.GetString("str11849", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1185() As String
            Get
                Return ResourceManager.GetString("str1185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11850() As String
            Get
                Return ResourceManager.GetString("str11850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11851() As String
            Get
                Return ResourceManager.GetString("str11851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11852() As String
            Get
                Return ResourceManager.GetString("str11852", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11853() As String
            Get
                Return ResourceManager.GetString("str11853", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str11854() As String
            Get
                Return ResourceManager.GetString("str11854", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1186() As String
            Get
                Return ResourceManager.GetString("str1186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1187() As String
            Get
                Return ResourceManager.GetString("str1187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1190() As String
            Get
                Return ResourceManager.GetString("str1190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1191() As String
            Get
                Return ResourceManager.GetString("str1191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1192() As String
            Get
                Return ResourceManager.GetString("str1192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1193() As String
            Get
                Return ResourceManager.GetString("str1193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1194() As String
            Get
                Return ResourceManager.GetString("str1194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1195() As String
            Get
                Return ResourceManager.GetString("str1195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1196() As String
            Get
                Return ResourceManager.GetString("str1196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1197() As String
            Get
                Return ResourceManager.GetString("str1197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1198() As String
            Get
                Return ResourceManager.GetString("str1198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1199() As String
            Get
                Return ResourceManager.GetString("str1199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1200() As String
            Get
                Return ResourceManager.GetString("str1200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1201() As String
            Get
                Return ResourceManager.GetString("str1201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1202() As String
            Get
                Return ResourceManager.GetString("str1202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1203() As String
            Get
                Return ResourceManager.GetString("str1203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1204() As String
            Get
                Return ResourceManager.GetString("str1204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1205() As String
            Get
                Return ResourceManager.GetString("str1205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1206() As String
            Get
                Return ResourceManager.GetString("str1206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1207() As String
            Get
                Return ResourceManager.GetString("str1207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1208() As String
            Get
                Return ResourceManager.GetString("str1208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1209() As String
            Get
                Return ResourceManager.GetString("str1209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1210() As String
            Get
                Return ResourceManager.GetString("str1210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1211() As String
            Get
                Return ResourceManager.GetString("str1211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1212() As String
            Get
                Return ResourceManager.GetString("str1212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1213() As String
            Get
                Return ResourceManager.GetString("str1213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1214() As String
            Get
                Return ResourceManager.GetString("str1214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1215() As String
            Get
                Return ResourceManager.GetString("str1215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1216() As String
            Get
                Return ResourceManager.GetString("str1216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1217() As String
            Get
                Return ResourceManager.GetString("str1217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1218() As String
            Get
                Return ResourceManager.GetString("str1218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1219() As String
            Get
                Return ResourceManager.GetString("str1219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1220() As String
            Get
                Return ResourceManager.GetString("str1220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1221() As String
            Get
                Return ResourceManager.GetString("str1221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1222() As String
            Get
                Return ResourceManager.GetString("str1222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1223() As String
            Get
                Return ResourceManager.GetString("str1223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1224() As String
            Get
                Return ResourceManager.GetString("str1224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1225() As String
            Get
                Return ResourceManager.GetString("str1225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1226() As String
            Get
                Return ResourceManager.GetString("str1226", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1227() As String
            Get
                Return ResourceManager.GetString("str1227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1228() As String
            Get
                Return ResourceManager.GetString("str1228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1229() As String
            Get
                Return ResourceManager.GetString("str1229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1230() As String
            Get
                Return ResourceManager.GetString("str1230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1231() As String
            Get
                Return ResourceManager.GetString("str1231", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1232() As String
            Get
                Return ResourceManager.GetString("str1232", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1233() As String
            Get
                Return ResourceManager.GetString("str1233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1234() As String
            Get
                Return ResourceManager.GetString("str1234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1235() As String
            Get
                Return ResourceManager.GetString("str1235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1236() As String
            Get
                Return ResourceManager.GetString("str1236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1237() As String
            Get
                Return ResourceManager.GetString("str1237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1238() As String
            Get
                Return ResourceManager.GetString("str1238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1239() As String
            Get
                Return ResourceManager.GetString("str1239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1240() As String
            Get
                Return ResourceManager.GetString("str1240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1241() As String
            Get
                Return ResourceManager.GetString("str1241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1242() As String
            Get
                Return ResourceManager.GetString("str1242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1243() As String
            Get
                Return ResourceManager.GetString("str1243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1244() As String
            Get
                Return ResourceManager.GetString("str1244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1245() As String
            Get
                Return ResourceManager.GetString("str1245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1246() As String
            Get
                Return ResourceManager.GetString("str1246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1247() As String
            Get
                Return ResourceManager.GetString("str1247", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1248() As String
            Get
                Return ResourceManager.GetString("str1248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1249() As String
            Get
                Return ResourceManager.GetString("str1249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1250() As String
            Get
                Return ResourceManager.GetString("str1250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1251() As String
            Get
                Return ResourceManager.GetString("str1251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1252() As String
            Get
                Return ResourceManager.GetString("str1252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1253() As String
            Get
                Return ResourceManager.GetString("str1253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1254() As String
            Get
                Return ResourceManager.GetString("str1254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1255() As String
            Get
                Return ResourceManager.GetString("str1255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1256() As String
            Get
                Return ResourceManager.GetString("str1256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1257() As String
            Get
                Return ResourceManager.GetString("str1257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1258() As String
            Get
                Return ResourceManager.GetString("str1258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1259() As String
            Get
                Return ResourceManager.GetString("str1259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1260() As String
            Get
                Return ResourceManager.GetString("str1260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1261() As String
            Get
                Return ResourceManager.GetString("str1261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1262() As String
            Get
                Return ResourceManager.GetString("str1262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1263() As String
            Get
                Return ResourceManager.GetString("str1263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1264() As String
            Get
                Return ResourceManager.GetString("str1264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1265() As String
            Get
                Return ResourceManager.GetString("str1265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1266() As String
            Get
                Return ResourceManager.GetString("str1266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1267() As String
            Get
                Return ResourceManager.GetString("str1267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1268() As String
            Get
                Return ResourceManager.GetString("str1268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1269() As String
            Get
                Return ResourceManager.GetString("str1269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1270() As String
            Get
                Return ResourceManager.GetString("str1270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1271() As String
            Get
                Return ResourceManager.GetString("str1271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1272() As String
            Get
                Return ResourceManager.GetString("str1272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1273() As String
            Get
                Return ResourceManager.GetString("str1273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1274() As String
            Get
                Return ResourceManager.GetString("str1274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1275() As String
            Get
                Return ResourceManager.GetString("str1275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1276() As String
            Get
                Return ResourceManager.GetString("str1276", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1277() As String
            Get
                Return ResourceManager.GetString("str1277", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1278() As String
            Get
                Return ResourceManager.GetString("str1278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1279() As String
            Get
                Return ResourceManager.GetString("str1279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1280() As String
            Get
                Return ResourceManager.GetString("str1280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1281() As String
            Get
                Return ResourceManager.GetString("str1281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1282() As String
            Get
                Return ResourceManager.GetString("str1282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1283() As String
            Get
                Return ResourceManager.GetString("str1283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1284() As String
            Get
                Return ResourceManager.GetString("str1284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1285() As String
            Get
                Return ResourceManager.GetString("str1285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1286() As String
            Get
                Return ResourceManager.GetString("str1286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1287() As String
            Get
                Return ResourceManager.GetString("str1287", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1288() As String
            Get
                Return ResourceManager.GetString("str1288", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1289() As String
            Get
                Return ResourceManager.GetString("str1289", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1290() As String
            Get
                Return ResourceManager.GetString("str1290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1291() As String
            Get
                Return ResourceManager.GetString("str1291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1292() As String
            Get
                Return ResourceManager.GetString("str1292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1293() As String
            Get
                Return ResourceManager.GetString("str1293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1294() As String
            Get
                Return ResourceManager.GetString("str1294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1295() As String
            Get
                Return ResourceManager.GetString("str1295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1296() As String
            Get
                Return ResourceManager.GetString("str1296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1297() As String
            Get
                Return ResourceManager.GetString("str1297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1298() As String
            Get
                Return ResourceManager.GetString("str1298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1299() As String
            Get
                Return ResourceManager.GetString("str1299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1300() As String
            Get
                Return ResourceManager.GetString("str1300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1301() As String
            Get
                Return ResourceManager.GetString("str1301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1302() As String
            Get
                Return ResourceManager.GetString("str1302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1303() As String
            Get
                Return ResourceManager.GetString("str1303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1304() As String
            Get
                Return ResourceManager.GetString("str1304", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1305() As String
            Get
                Return ResourceManager.GetString("str1305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1306() As String
            Get
                Return ResourceManager.GetString("str1306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1307() As String
            Get
                Return ResourceManager.GetString("str1307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1308() As String
            Get
                Return ResourceManager.GetString("str1308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1309() As String
            Get
                Return ResourceManager.GetString("str1309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1310() As String
            Get
                Return ResourceManager.GetString("str1310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1311() As String
            Get
                Return ResourceManager.GetString("str1311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1312() As String
            Get
                Return ResourceManager.GetString("str1312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1313() As String
            Get
                Return ResourceManager.GetString("str1313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1314() As String
            Get
                Return ResourceManager.GetString("str1314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1315() As String
            Get
                Return ResourceManager.GetString("str1315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1316() As String
            Get
                Return ResourceManager.GetString("str1316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1317() As String
            Get
                Return ResourceManager.GetString("str1317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1318() As String
            Get
                Return ResourceManager.GetString("str1318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1319() As String
            Get
                Return ResourceManager.GetString("str1319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1320() As String
            Get
                Return ResourceManager.GetString("str1320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1321() As String
            Get
                Return ResourceManager.GetString("str1321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1322() As String
            Get
                Return ResourceManager.GetString("str1322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1323() As String
            Get
                Return ResourceManager.GetString("str1323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1324() As String
            Get
                Return ResourceManager.GetString("str1324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1325() As String
            Get
                Return ResourceManager.GetString("str1325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1326() As String
            Get
                Return ResourceManager.GetString("str1326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1327() As String
            Get
                Return ResourceManager.GetString("str1327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1328() As String
            Get
                Return ResourceManager.GetString("str1328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1329() As String
            Get
                Return ResourceManager.GetString("str1329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1330() As String
            Get
                Return ResourceManager.GetString("str1330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1331() As String
            Get
                Return ResourceManager.GetString("str1331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1332() As String
            Get
                Return ResourceManager.GetString("str1332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1340() As String
            Get
                Return ResourceManager.GetString("str1340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1341() As String
            Get
                Return ResourceManager.GetString("str1341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1342() As String
            Get
                Return ResourceManager.GetString("str1342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1343() As String
            Get
                Return ResourceManager.GetString("str1343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1344() As String
            Get
                Return ResourceManager.GetString("str1344", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1350() As String
            Get
                Return ResourceManager.GetString("str1350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1360() As String
            Get
                Return ResourceManager.GetString("str1360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1361() As String
            Get
                Return ResourceManager.GetString("str1361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1362() As String
            Get
                Return ResourceManager.GetString("str1362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1363() As String
            Get
                Return ResourceManager.GetString("str1363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1364() As String
            Get
                Return ResourceManager.GetString("str1364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1365() As String
            Get
                Return ResourceManager.GetString("str1365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1370() As String
            Get
                Return ResourceManager.GetString("str1370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1371() As String
            Get
                Return ResourceManager.GetString("str1371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1372() As String
            Get
                Return ResourceManager.GetString("str1372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1373() As String
            Get
                Return ResourceManager.GetString("str1373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1374() As String
            Get
                Return ResourceManager.GetString("str1374", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1375() As String
            Get
                Return ResourceManager.GetString("str1375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1400() As String
            Get
                Return ResourceManager.GetString("str1400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1410() As String
            Get
                Return ResourceManager.GetString("str1410", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1411() As String
            Get
                Return ResourceManager.GetString("str1411", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1412() As String
            Get
                Return ResourceManager.GetString("str1412", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1413() As String
            Get
                Return ResourceManager.GetString("str1413", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1420() As String
            Get
                Return ResourceManager.GetString("str1420", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1421() As String
            Get
                Return ResourceManager.GetString("str1421", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1422() As String
            Get
                Return ResourceManager.GetString("str1422", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1423() As String
            Get
                Return ResourceManager.GetString("str1423", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1424() As String
            Get
                Return ResourceManager.GetString("str1424", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1425() As String
            Get
                Return ResourceManager.GetString("str1425", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1426() As String
            Get
                Return ResourceManager.GetString("str1426", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1427() As String
            Get
                Return ResourceManager.GetString("str1427", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1428() As String
            Get
                Return ResourceManager.GetString("str1428", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1429() As String
            Get
                Return ResourceManager.GetString("str1429", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1430() As String
            Get
                Return ResourceManager.GetString("str1430", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1431() As String
            Get
                Return ResourceManager.GetString("str1431", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1432() As String
            Get
                Return ResourceManager.GetString("str1432", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1433() As String
            Get
                Return ResourceManager.GetString("str1433", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1434() As String
            Get
                Return ResourceManager.GetString("str1434", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1435() As String
            Get
                Return ResourceManager.GetString("str1435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1436() As String
            Get
                Return ResourceManager.GetString("str1436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1437() As String
            Get
                Return ResourceManager.GetString("str1437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1438() As String
            Get
                Return ResourceManager.GetString("str1438", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1439() As String
            Get
                Return ResourceManager.GetString("str1439", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1440() As String
            Get
                Return ResourceManager.GetString("str1440", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1441() As String
            Get
                Return ResourceManager.GetString("str1441", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1442() As String
            Get
                Return ResourceManager.GetString("str1442", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1450() As String
            Get
                Return ResourceManager.GetString("str1450", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1451() As String
            Get
                Return ResourceManager.GetString("str1451", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1452() As String
            Get
                Return ResourceManager.GetString("str1452", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1453() As String
            Get
                Return ResourceManager.GetString("str1453", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1454() As String
            Get
                Return ResourceManager.GetString("str1454", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1455() As String
            Get
                Return ResourceManager.GetString("str1455", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1456() As String
            Get
                Return ResourceManager.GetString("str1456", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1457() As String
            Get
                Return ResourceManager.GetString("str1457", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1458() As String
            Get
                Return ResourceManager.GetString("str1458", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1459() As String
            Get
                Return ResourceManager.GetString("str1459", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1460() As String
            Get
                Return ResourceManager.GetString("str1460", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1470() As String
            Get
                Return ResourceManager.GetString("str1470", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1480() As String
            Get
                Return ResourceManager.GetString("str1480", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1481() As String
            Get
                Return ResourceManager.GetString("str1481", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1490() As String
            Get
                Return ResourceManager.GetString("str1490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1510() As String
            Get
                Return ResourceManager.GetString("str1510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1511() As String
            Get
                Return ResourceManager.GetString("str1511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1520() As String
            Get
                Return ResourceManager.GetString("str1520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1530() As String
            Get
                Return ResourceManager.GetString("str1530", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1531() As String
            Get
                Return ResourceManager.GetString("str1531", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1532() As String
            Get
                Return ResourceManager.GetString("str1532", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1533() As String
            Get
                Return ResourceManager.GetString("str1533", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1534() As String
            Get
                Return ResourceManager.GetString("str1534", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1535() As String
            Get
                Return ResourceManager.GetString("str1535", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1536() As String
            Get
                Return ResourceManager.GetString("str1536", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1537() As String
            Get
                Return ResourceManager.GetString("str1537", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1538() As String
            Get
                Return ResourceManager.GetString("str1538", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1539() As String
            Get
                Return ResourceManager.GetString("str1539", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1540() As String
            Get
                Return ResourceManager.GetString("str1540", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1541() As String
            Get
                Return ResourceManager.GetString("str1541", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1542() As String
            Get
                Return ResourceManager.GetString("str1542", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1543() As String
            Get
                Return ResourceManager.GetString("str1543", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1544() As String
            Get
                Return ResourceManager.GetString("str1544", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1545() As String
            Get
                Return ResourceManager.GetString("str1545", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1546() As String
            Get
                Return ResourceManager.GetString("str1546", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1550() As String
            Get
                Return ResourceManager.GetString("str1550", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1551() As String
            Get
                Return ResourceManager.GetString("str1551", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1552() As String
            Get
                Return ResourceManager.GetString("str1552", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1553() As String
            Get
                Return ResourceManager.GetString("str1553", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1554() As String
            Get
                Return ResourceManager.GetString("str1554", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1555() As String
            Get
                Return ResourceManager.GetString("str1555", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1556() As String
            Get
                Return ResourceManager.GetString("str1556", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1557() As String
            Get
                Return ResourceManager.GetString("str1557", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1558() As String
            Get
                Return ResourceManager.GetString("str1558", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1559() As String
            Get
                Return ResourceManager.GetString("str1559", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1560() As String
            Get
                Return ResourceManager.GetString("str1560", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1570() As String
            Get
                Return ResourceManager.GetString("str1570", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1571() As String
            Get
                Return ResourceManager.GetString("str1571", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1572() As String
            Get
                Return ResourceManager.GetString("str1572", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1573() As String
            Get
                Return ResourceManager.GetString("str1573", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1574() As String
            Get
                Return ResourceManager.GetString("str1574", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1575() As String
            Get
                Return ResourceManager.GetString("str1575", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1576() As String
            Get
                Return ResourceManager.GetString("str1576", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1577() As String
            Get
                Return ResourceManager.GetString("str1577", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1580() As String
            Get
                Return ResourceManager.GetString("str1580", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1581() As String
            Get
                Return ResourceManager.GetString("str1581", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1582() As String
            Get
                Return ResourceManager.GetString("str1582", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1583() As String
            Get
                Return ResourceManager.GetString("str1583", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1584() As String
            Get
                Return ResourceManager.GetString("str1584", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1590() As String
            Get
                Return ResourceManager.GetString("str1590", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1600() As String
            Get
                Return ResourceManager.GetString("str1600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1601() As String
            Get
                Return ResourceManager.GetString("str1601", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1602() As String
            Get
                Return ResourceManager.GetString("str1602", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1603() As String
            Get
                Return ResourceManager.GetString("str1603", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1700() As String
            Get
                Return ResourceManager.GetString("str1700", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1701() As String
            Get
                Return ResourceManager.GetString("str1701", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1702() As String
            Get
                Return ResourceManager.GetString("str1702", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1703() As String
            Get
                Return ResourceManager.GetString("str1703", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1704() As String
            Get
                Return ResourceManager.GetString("str1704", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1705() As String
            Get
                Return ResourceManager.GetString("str1705", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1706() As String
            Get
                Return ResourceManager.GetString("str1706", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1707() As String
            Get
                Return ResourceManager.GetString("str1707", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1708() As String
            Get
                Return ResourceManager.GetString("str1708", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1709() As String
            Get
                Return ResourceManager.GetString("str1709", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1800() As String
            Get
                Return ResourceManager.GetString("str1800", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1801() As String
            Get
                Return ResourceManager.GetString("str1801", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1802() As String
            Get
                Return ResourceManager.GetString("str1802", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1810() As String
            Get
                Return ResourceManager.GetString("str1810", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1811() As String
            Get
                Return ResourceManager.GetString("str1811", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1812() As String
            Get
                Return ResourceManager.GetString("str1812", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1813() As String
            Get
                Return ResourceManager.GetString("str1813", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1814() As String
            Get
                Return ResourceManager.GetString("str1814", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1815() As String
            Get
                Return ResourceManager.GetString("str1815", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1816() As String
            Get
                Return ResourceManager.GetString("str1816", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1817() As String
            Get
                Return ResourceManager.GetString("str1817", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1818() As String
            Get
                Return ResourceManager.GetString("str1818", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1819() As String
            Get
                Return ResourceManager.GetString("str1819", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1820() As String
            Get
                Return ResourceManager.GetString("str1820", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1821() As String
            Get
                Return ResourceManager.GetString("str1821", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1822() As String
            Get
                Return ResourceManager.GetString("str1822", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1823() As String
            Get
                Return ResourceManager.GetString("str1823", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1824() As String
            Get
                Return ResourceManager.GetString("str1824", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1825() As String
            Get
                Return ResourceManager.GetString("str1825", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1826() As String
            Get
                Return ResourceManager.GetString("str1826", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1827() As String
            Get
                Return ResourceManager.GetString("str1827", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1828() As String
            Get
                Return ResourceManager.GetString("str1828", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1829() As String
            Get
                Return ResourceManager.GetString("str1829", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1830() As String
            Get
                Return ResourceManager.GetString("str1830", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1831() As String
            Get
                Return ResourceManager.GetString("str1831", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1832() As String
            Get
                Return ResourceManager.GetString("str1832", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1833() As String
            Get
                Return ResourceManager.GetString("str1833", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1834() As String
            Get
                Return ResourceManager.GetString("str1834", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1835() As String
            Get
                Return ResourceManager.GetString("str1835", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1836() As String
            Get
                Return ResourceManager.GetString("str1836", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1837() As String
            Get
                Return ResourceManager.GetString("str1837", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1838() As String
            Get
                Return ResourceManager.GetString("str1838", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1839() As String
            Get
                Return ResourceManager.GetString("str1839", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1840() As String
            Get
                Return ResourceManager.GetString("str1840", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1841() As String
            Get
                Return ResourceManager.GetString("str1841", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1842() As String
            Get
                Return ResourceManager.GetString("str1842", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1843() As String
            Get
                Return ResourceManager.GetString("str1843", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1844() As String
            Get
                Return ResourceManager.GetString("str1844", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1845() As String
            Get
                Return ResourceManager.GetString("str1845", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1846() As String
            Get
                Return ResourceManager.GetString("str1846", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1847() As String
            Get
                Return ResourceManager.GetString("str1847", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1848() As String
            Get
                Return ResourceManager.GetString("str1848", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1849() As String
            Get
                Return ResourceManager.GetString("str1849", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1850() As String
            Get
                Return ResourceManager.GetString("str1850", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1851() As String
            Get
                Return ResourceManager.GetString("str1851", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1852() As String
            Get
                Return ResourceManager.GetString("str1852", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1853() As String
            Get
                Return ResourceManager.GetString("str1853", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property str1854() As String
            Get
                Return ResourceManager.GetString("str1854", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
