Namespace My.Resources

    ''' <summary>
    ''' The strings of My Project/Resources.resx, one read-only property a key.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZenroRo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property res_check_001() As String
            Get
                Return ResourceManager.GetString("res_check_001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_check_002() As String
            Get
                Return ResourceManager.GetString("res_check_002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_check_003() As String
            Get
                Return ResourceManager.GetString("res_check_003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_check_004() As String
            Get
                Return ResourceManager.GetString("res_check_004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_date_format() As String
            Get
                Return ResourceManager.GetString("res_date_format", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_001() As String
            Get
                Return ResourceManager.GetString("res_error_001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_002() As String
            Get
                Return ResourceManager.GetString("res_error_002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_003() As String
            Get
                Return ResourceManager.GetString("res_error_003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_004() As String
            Get
                Return ResourceManager.GetString("res_error_004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_005() As String
            Get
                Return ResourceManager.GetString("res_error_005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_006() As String
            Get
                Return ResourceManager.GetString("res_error_006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_007() As String
            Get
                Return ResourceManager.GetString("res_error_007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_error_008() As String
            Get
                Return ResourceManager.GetString("res_error_008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_file_1() As String
            Get
                Return ResourceManager.GetString("res_file_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_file_2() As String
            Get
                Return ResourceManager.GetString("res_file_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_file_3() As String
            Get
                Return ResourceManager.GetString("res_file_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_file_4() As String
            Get
                Return ResourceManager.GetString("res_file_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_file_5() As String
            Get
                Return ResourceManager.GetString("res_file_5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_msg_001() As String
            Get
                Return ResourceManager.GetString("res_msg_001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_msg_002() As String
            Get
                Return ResourceManager.GetString("res_msg_002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_msg_003() As String
            Get
                Return ResourceManager.GetString("res_msg_003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_msg_004() As String
            Get
                Return ResourceManager.GetString("res_msg_004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_msg_005() As String
            Get
                Return ResourceManager.GetString("res_msg_005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_001() As String
            Get
                Return ResourceManager.GetString("res_print_001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_002() As String
            Get
                Return ResourceManager.GetString("res_print_002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_003() As String
            Get
                Return ResourceManager.GetString("res_print_003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_005() As String
            Get
                Return ResourceManager.GetString("res_print_005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_006() As String
            Get
                Return ResourceManager.GetString("res_print_006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_007() As String
            Get
                Return ResourceManager.GetString("res_print_007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_008() As String
            Get
                Return ResourceManager.GetString("res_print_008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_009() As String
            Get
                Return ResourceManager.GetString("res_print_009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_010() As String
            Get
                Return ResourceManager.GetString("res_print_010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_011() As String
            Get
                Return ResourceManager.GetString("res_print_011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_012() As String
            Get
                Return ResourceManager.GetString("res_print_012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_013() As String
            Get
                Return ResourceManager.GetString("res_print_013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_014() As String
            Get
                Return ResourceManager.GetString("res_print_014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_015() As String
            Get
                Return ResourceManager.GetString("res_print_015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_016() As String
            Get
                Return ResourceManager.GetString("res_print_016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_017() As String
            Get
                Return ResourceManager.GetString("res_print_017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_018() As String
            Get
                Return ResourceManager.GetString("res_print_018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_019() As String
            Get
                Return ResourceManager.GetString("res_print_019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_020() As String
            Get
                Return ResourceManager.GetString("res_print_020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_021() As String
            Get
                Return ResourceManager.GetString("res_print_021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_022() As String
            Get
                Return ResourceManager.GetString("res_print_022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_023() As String
            Get
                Return ResourceManager.GetString("res_print_023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_024() As String
            Get
                Return ResourceManager.GetString("res_print_024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_025() As String
            Get
                Return ResourceManager.GetString("res_print_025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_026() As String
            Get
                Return ResourceManager.GetString("res_print_026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_027() As String
            Get
                Return ResourceManager.GetString("res_print_027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_028() As String
            Get
                Return ResourceManager.GetString("res_print_028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_029() As String
            Get
                Return ResourceManager.GetString("res_print_029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_030() As String
            Get
                Return ResourceManager.GetString("res_print_030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_031() As String
            Get
                Return ResourceManager.GetString("res_print_031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_032() As String
            Get
                Return ResourceManager.GetString("res_print_032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_033() As String
            Get
                Return ResourceManager.GetString("res_print_033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_034() As String
            Get
                Return ResourceManager.GetString("res_print_034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_035() As String
            Get
                Return ResourceManager.GetString("res_print_035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_036() As String
            Get
                Return ResourceManager.GetString("res_print_036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_037() As String
            Get
                Return ResourceManager.GetString("res_print_037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_038() As String
            Get
                Return ResourceManager.GetString("res_print_038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_039() As String
            Get
                Return ResourceManager.GetString("res_print_039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_040() As String
            Get
                Return ResourceManager.GetString("res_print_040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_041() As String
            Get
                Return ResourceManager.GetString("res_print_041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_042() As String
            Get
                Return ResourceManager.GetString("res_print_042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_043() As String
            Get
                Return ResourceManager.GetString("res_print_043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_044() As String
            Get
                Return ResourceManager.GetString("res_print_044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_045() As String
            Get
                Return ResourceManager.GetString("res_print_045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_046() As String
            Get
                Return ResourceManager.GetString("res_print_046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_047() As String
            Get
                Return ResourceManager.GetString("res_print_047", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_048() As String
            Get
                Return ResourceManager.GetString("res_print_048", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_049() As String
            Get
                Return ResourceManager.GetString("res_print_049", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_051() As String
            Get
                Return ResourceManager.GetString("res_print_051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_053() As String
            Get
                Return ResourceManager.GetString("res_print_053", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_font() As String
            Get
                Return ResourceManager.GetString("res_print_font", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_font_size_customer() As String
            Get
                Return ResourceManager.GetString("res_print_font_size_customer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_font_size_title() As String
            Get
                Return ResourceManager.GetString("res_print_font_size_title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_font_size_type() As String
            Get
                Return ResourceManager.GetString("res_print_font_size_type", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_001() As String
            Get
                Return ResourceManager.GetString("res_print_offset_001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_002() As String
            Get
                Return ResourceManager.GetString("res_print_offset_002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_003() As String
            Get
                Return ResourceManager.GetString("res_print_offset_003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_004() As String
            Get
                Return ResourceManager.GetString("res_print_offset_004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_005() As String
            Get
                Return ResourceManager.GetString("res_print_offset_005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_006() As String
            Get
                Return ResourceManager.GetString("res_print_offset_006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_007() As String
            Get
                Return ResourceManager.GetString("res_print_offset_007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_008() As String
            Get
                Return ResourceManager.GetString("res_print_offset_008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_009() As String
            Get
                Return ResourceManager.GetString("res_print_offset_009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_010() As String
            Get
                Return ResourceManager.GetString("res_print_offset_010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_011() As String
            Get
                Return ResourceManager.GetString("res_print_offset_011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_012() As String
            Get
                Return ResourceManager.GetString("res_print_offset_012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_013() As String
            Get
                Return ResourceManager.GetString("res_print_offset_013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_014() As String
            Get
                Return ResourceManager.GetString("res_print_offset_014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_015() As String
            Get
                Return ResourceManager.GetString("res_print_offset_015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_016() As String
            Get
                Return ResourceManager.GetString("res_print_offset_016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_017() As String
            Get
                Return ResourceManager.GetString("res_print_offset_017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_018() As String
            Get
                Return ResourceManager.GetString("res_print_offset_018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_019() As String
            Get
                Return ResourceManager.GetString("res_print_offset_019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_020() As String
            Get
                Return ResourceManager.GetString("res_print_offset_020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_021() As String
            Get
                Return ResourceManager.GetString("res_print_offset_021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_022() As String
            Get
                Return ResourceManager.GetString("res_print_offset_022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_023() As String
            Get
                Return ResourceManager.GetString("res_print_offset_023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_024() As String
            Get
                Return ResourceManager.GetString("res_print_offset_024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_025() As String
            Get
                Return ResourceManager.GetString("res_print_offset_025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_026() As String
            Get
                Return ResourceManager.GetString("res_print_offset_026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_027() As String
            Get
                Return ResourceManager.GetString("res_print_offset_027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_029() As String
            Get
                Return ResourceManager.GetString("res_print_offset_029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_030() As String
            Get
                Return ResourceManager.GetString("res_print_offset_030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_031() As String
            Get
                Return ResourceManager.GetString("res_print_offset_031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_032() As String
            Get
                Return ResourceManager.GetString("res_print_offset_032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_033() As String
            Get
                Return ResourceManager.GetString("res_print_offset_033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_034() As String
            Get
                Return ResourceManager.GetString("res_print_offset_034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_035() As String
            Get
                Return ResourceManager.GetString("res_print_offset_035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_036() As String
            Get
                Return ResourceManager.GetString("res_print_offset_036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_037() As String
            Get
                Return ResourceManager.GetString("res_print_offset_037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_038() As String
            Get
                Return ResourceManager.GetString("res_print_offset_038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_039() As String
            Get
                Return ResourceManager.GetString("res_print_offset_039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_040() As String
            Get
                Return ResourceManager.GetString("res_print_offset_040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_041() As String
            Get
                Return ResourceManager.GetString("res_print_offset_041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_042() As String
            Get
                Return ResourceManager.GetString("res_print_offset_042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_043() As String
            Get
                Return ResourceManager.GetString("res_print_offset_043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_044() As String
            Get
                Return ResourceManager.GetString("res_print_offset_044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_offset_045() As String
            Get
                Return ResourceManager.GetString("res_print_offset_045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_symbol_0() As String
            Get
                Return ResourceManager.GetString("res_print_symbol_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_symbol_1() As String
            Get
                Return ResourceManager.GetString("res_print_symbol_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_print_symbol_2() As String
            Get
                Return ResourceManager.GetString("res_print_symbol_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_a() As String
            Get
                Return ResourceManager.GetString("res_unit_a", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_b() As String
            Get
                Return ResourceManager.GetString("res_unit_b", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_kgf() As String
            Get
                Return ResourceManager.GetString("res_unit_kgf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_mm() As String
            Get
                Return ResourceManager.GetString("res_unit_mm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_n() As String
            Get
                Return ResourceManager.GetString("res_unit_n", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_r() As String
            Get
                Return ResourceManager.GetString("res_unit_r", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_t() As String
            Get
                Return ResourceManager.GetString("res_unit_t", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property res_unit_v() As String
            Get
                Return ResourceManager.GetString("res_unit_v", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
