Option Strict On
Option Explicit On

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
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _10() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _100() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_100", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _11() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _12() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _13() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _14() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _15() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _16() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_16", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _17() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _18() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _19() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_19", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _20() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_20", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _21() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_21", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _22() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_22", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _23() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_23", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _24() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_24", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _25() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_25", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _26() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_26", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _27() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_27", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _28() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_28", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _29() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_29", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _30() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_30", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _31() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_31", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _32() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_32", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _33() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_33", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _34() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_34", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _35() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_35", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _36() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_36", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _37() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_37", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _38() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_38", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _39() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_39", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _40() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_40", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _41() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_41", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _42() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_42", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _43() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_43", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _44() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_44", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _45() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_45", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _46() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_46", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _47() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_47", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _48() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_48", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _49() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_49", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _50() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_50", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _51() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_51", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _52() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_52", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _53() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_53", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _54() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_54", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _55() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_55", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _56() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_56", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _57() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_57", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _58() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_58", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _59() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_59", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _60() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_60", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _61() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_61", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _62() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_62", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _63() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_63", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _64() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_64", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _65() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_65", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _66() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_66", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _67() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_67", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _68() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_68", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _69() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_69", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _70() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_70", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _71() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_71", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _72() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_72", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _73() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_73", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _74() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_74", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _75() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_75", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _76() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_76", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _77() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_77", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _78() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_78", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _79() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_79", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _80() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_80", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _81() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_81", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _82() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_82", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _83() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_83", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _84() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_84", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _85() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_85", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _86() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_86", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _87() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_87", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _88() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_88", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _89() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_89", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _90() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_90", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _91() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_91", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _92() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_92", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _93() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_93", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _94() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_94", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _95() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_95", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _96() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_96", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _97() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_97", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _98() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_98", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _99() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_99", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("e", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property o() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("o", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
