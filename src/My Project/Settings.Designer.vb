Namespace My

    ' The program's user settings (My.Settings), each with its default value.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono stores a setting that was never set as an empty value; setting each to its own value
        ' first makes Save store the value itself.
        Public Overrides Sub Save()
            For Each setting As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                setting.PropertyValue = setting.PropertyValue
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property Rows2Draw() As Integer
            Get
                Return CType(Me("Rows2Draw"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Rows2Draw") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property MaxUe06() As Integer
            Get
                Return CType(Me("MaxUe06"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe06") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property MaxUe15() As Integer
            Get
                Return CType(Me("MaxUe15"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property MaxUe24() As Integer
            Get
                Return CType(Me("MaxUe24"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property MaxUe33() As Integer
            Get
                Return CType(Me("MaxUe33"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe33") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property MaxUe42() As Integer
            Get
                Return CType(Me("MaxUe42"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe42") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property MaxUe51() As Integer
            Get
                Return CType(Me("MaxUe51"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe51") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property MaxUe60() As Integer
            Get
                Return CType(Me("MaxUe60"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxUe60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property MaxLh06() As Integer
            Get
                Return CType(Me("MaxLh06"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh06") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property MaxLh15() As Integer
            Get
                Return CType(Me("MaxLh15"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property MaxLh24() As Integer
            Get
                Return CType(Me("MaxLh24"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property MaxLh33() As Integer
            Get
                Return CType(Me("MaxLh33"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh33") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property MaxLh42() As Integer
            Get
                Return CType(Me("MaxLh42"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh42") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property MaxLh51() As Integer
            Get
                Return CType(Me("MaxLh51"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh51") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property MaxLh60() As Integer
            Get
                Return CType(Me("MaxLh60"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MaxLh60") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UseueFilter() As Boolean
            Get
                Return CType(Me("UseueFilter"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UseueFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UselhFilter() As Boolean
            Get
                Return CType(Me("UselhFilter"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UselhFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property usecolFilter() As Boolean
            Get
                Return CType(Me("usecolFilter"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("usecolFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UserowFilter() As Boolean
            Get
                Return CType(Me("UserowFilter"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UserowFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property ColsFree0() As Integer
            Get
                Return CType(Me("ColsFree0"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ColsFree0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property ColsFree1() As Integer
            Get
                Return CType(Me("ColsFree1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ColsFree1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property ColsFree2() As Integer
            Get
                Return CType(Me("ColsFree2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ColsFree2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property RowsFree3() As Integer
            Get
                Return CType(Me("RowsFree3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RowsFree3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property RowsFree4() As Integer
            Get
                Return CType(Me("RowsFree4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RowsFree4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property RowsFree5() As Integer
            Get
                Return CType(Me("RowsFree5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RowsFree5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property RowsFree6() As Integer
            Get
                Return CType(Me("RowsFree6"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RowsFree6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property SpeedClass1() As Integer
            Get
                Return CType(Me("SpeedClass1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SpeedClass1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property SpeedClass2() As Integer
            Get
                Return CType(Me("SpeedClass2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SpeedClass2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property SpeedClass3() As Integer
            Get
                Return CType(Me("SpeedClass3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SpeedClass3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property SpeedClass4() As Integer
            Get
                Return CType(Me("SpeedClass4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SpeedClass4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property SpeedClass5() As Integer
            Get
                Return CType(Me("SpeedClass5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SpeedClass5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property Sdev() As Integer
            Get
                Return CType(Me("Sdev"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Sdev") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property wp_pmb() As Boolean
            Get
                Return CType(Me("wp_pmb"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_pmb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property wp_hit() As Boolean
            Get
                Return CType(Me("wp_hit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_hit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property wp_pmb2() As Boolean
            Get
                Return CType(Me("wp_pmb2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_pmb2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property wp_pmb3() As Boolean
            Get
                Return CType(Me("wp_pmb3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_pmb3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property wp_pmb4() As Boolean
            Get
                Return CType(Me("wp_pmb4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_pmb4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property wp_pmb5() As Boolean
            Get
                Return CType(Me("wp_pmb5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_pmb5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property wp_pmb6() As Boolean
            Get
                Return CType(Me("wp_pmb6"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_pmb6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property wp_amount2() As String
            Get
                Return CType(Me("wp_amount2"), String)
            End Get
            Set(ByVal value As String)
                Me("wp_amount2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property wp_amount3() As String
            Get
                Return CType(Me("wp_amount3"), String)
            End Get
            Set(ByVal value As String)
                Me("wp_amount3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property wp_amount4() As String
            Get
                Return CType(Me("wp_amount4"), String)
            End Get
            Set(ByVal value As String)
                Me("wp_amount4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1000")> _
        Public Property wp_amount5() As String
            Get
                Return CType(Me("wp_amount5"), String)
            End Get
            Set(ByVal value As String)
                Me("wp_amount5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1000000")> _
        Public Property wp_amount6() As String
            Get
                Return CType(Me("wp_amount6"), String)
            End Get
            Set(ByVal value As String)
                Me("wp_amount6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property wp_hit2() As Boolean
            Get
                Return CType(Me("wp_hit2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_hit2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property wp_hit3() As Boolean
            Get
                Return CType(Me("wp_hit3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_hit3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property wp_hit4() As Boolean
            Get
                Return CType(Me("wp_hit4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_hit4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property wp_hit5() As Boolean
            Get
                Return CType(Me("wp_hit5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_hit5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property wp_hit6() As Boolean
            Get
                Return CType(Me("wp_hit6"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("wp_hit6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("50")> _
        Public Property draw_top() As Integer
            Get
                Return CType(Me("draw_top"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("draw_top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("50")> _
        Public Property draw_left() As Integer
            Get
                Return CType(Me("draw_left"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("draw_left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("590")> _
        Public Property draw_width() As Integer
            Get
                Return CType(Me("draw_width"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("draw_width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("485")> _
        Public Property draw_height() As Integer
            Get
                Return CType(Me("draw_height"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("draw_height") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ns_Blotto.My.MySettings
            Get
                Return Global.ns_Blotto.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
