Namespace My

    'The 108 tile settings, a <code>icon and a <code>path for each tile code AA to FI, kept in
    'the user's user.config.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'Saves the settings when the program shuts down, as SaveMySettingsOnExit asks.
        Shared Sub New()
            AddHandler My.Application.Shutdown, Sub() If My.Application.SaveMySettingsOnExit Then defaultInstance.Save()
        End Sub

        <UserScopedSetting()>
        Public Property AAicon As String
            Get
                Return Me("AAicon")
            End Get
            Set(value As String)
                Me("AAicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AApath As String
            Get
                Return Me("AApath")
            End Get
            Set(value As String)
                Me("AApath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ABicon As String
            Get
                Return Me("ABicon")
            End Get
            Set(value As String)
                Me("ABicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ABpath As String
            Get
                Return Me("ABpath")
            End Get
            Set(value As String)
                Me("ABpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ACicon As String
            Get
                Return Me("ACicon")
            End Get
            Set(value As String)
                Me("ACicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ACpath As String
            Get
                Return Me("ACpath")
            End Get
            Set(value As String)
                Me("ACpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ADicon As String
            Get
                Return Me("ADicon")
            End Get
            Set(value As String)
                Me("ADicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ADpath As String
            Get
                Return Me("ADpath")
            End Get
            Set(value As String)
                Me("ADpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AEicon As String
            Get
                Return Me("AEicon")
            End Get
            Set(value As String)
                Me("AEicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AEpath As String
            Get
                Return Me("AEpath")
            End Get
            Set(value As String)
                Me("AEpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AFicon As String
            Get
                Return Me("AFicon")
            End Get
            Set(value As String)
                Me("AFicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AFpath As String
            Get
                Return Me("AFpath")
            End Get
            Set(value As String)
                Me("AFpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AGicon As String
            Get
                Return Me("AGicon")
            End Get
            Set(value As String)
                Me("AGicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AGpath As String
            Get
                Return Me("AGpath")
            End Get
            Set(value As String)
                Me("AGpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AHicon As String
            Get
                Return Me("AHicon")
            End Get
            Set(value As String)
                Me("AHicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AHpath As String
            Get
                Return Me("AHpath")
            End Get
            Set(value As String)
                Me("AHpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AIicon As String
            Get
                Return Me("AIicon")
            End Get
            Set(value As String)
                Me("AIicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property AIpath As String
            Get
                Return Me("AIpath")
            End Get
            Set(value As String)
                Me("AIpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BAicon As String
            Get
                Return Me("BAicon")
            End Get
            Set(value As String)
                Me("BAicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BApath As String
            Get
                Return Me("BApath")
            End Get
            Set(value As String)
                Me("BApath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BBicon As String
            Get
                Return Me("BBicon")
            End Get
            Set(value As String)
                Me("BBicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BBpath As String
            Get
                Return Me("BBpath")
            End Get
            Set(value As String)
                Me("BBpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BCicon As String
            Get
                Return Me("BCicon")
            End Get
            Set(value As String)
                Me("BCicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BCpath As String
            Get
                Return Me("BCpath")
            End Get
            Set(value As String)
                Me("BCpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BDicon As String
            Get
                Return Me("BDicon")
            End Get
            Set(value As String)
                Me("BDicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BDpath As String
            Get
                Return Me("BDpath")
            End Get
            Set(value As String)
                Me("BDpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BEicon As String
            Get
                Return Me("BEicon")
            End Get
            Set(value As String)
                Me("BEicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BEpath As String
            Get
                Return Me("BEpath")
            End Get
            Set(value As String)
                Me("BEpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BFicon As String
            Get
                Return Me("BFicon")
            End Get
            Set(value As String)
                Me("BFicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BFpath As String
            Get
                Return Me("BFpath")
            End Get
            Set(value As String)
                Me("BFpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BGicon As String
            Get
                Return Me("BGicon")
            End Get
            Set(value As String)
                Me("BGicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BGpath As String
            Get
                Return Me("BGpath")
            End Get
            Set(value As String)
                Me("BGpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BHicon As String
            Get
                Return Me("BHicon")
            End Get
            Set(value As String)
                Me("BHicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BHpath As String
            Get
                Return Me("BHpath")
            End Get
            Set(value As String)
                Me("BHpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BIicon As String
            Get
                Return Me("BIicon")
            End Get
            Set(value As String)
                Me("BIicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property BIpath As String
            Get
                Return Me("BIpath")
            End Get
            Set(value As String)
                Me("BIpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CAicon As String
            Get
                Return Me("CAicon")
            End Get
            Set(value As String)
                Me("CAicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CApath As String
            Get
                Return Me("CApath")
            End Get
            Set(value As String)
                Me("CApath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CBicon As String
            Get
                Return Me("CBicon")
            End Get
            Set(value As String)
                Me("CBicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CBpath As String
            Get
                Return Me("CBpath")
            End Get
            Set(value As String)
                Me("CBpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CCicon As String
            Get
                Return Me("CCicon")
            End Get
            Set(value As String)
                Me("CCicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CCpath As String
            Get
                Return Me("CCpath")
            End Get
            Set(value As String)
                Me("CCpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CDicon As String
            Get
                Return Me("CDicon")
            End Get
            Set(value As String)
                Me("CDicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CDpath As String
            Get
                Return Me("CDpath")
            End Get
            Set(value As String)
                Me("CDpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CEicon As String
            Get
                Return Me("CEicon")
            End Get
            Set(value As String)
                Me("CEicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CEpath As String
            Get
                Return Me("CEpath")
            End Get
            Set(value As String)
                Me("CEpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CFicon As String
            Get
                Return Me("CFicon")
            End Get
            Set(value As String)
                Me("CFicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CFpath As String
            Get
                Return Me("CFpath")
            End Get
            Set(value As String)
                Me("CFpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CGicon As String
            Get
                Return Me("CGicon")
            End Get
            Set(value As String)
                Me("CGicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CGpath As String
            Get
                Return Me("CGpath")
            End Get
            Set(value As String)
                Me("CGpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CHicon As String
            Get
                Return Me("CHicon")
            End Get
            Set(value As String)
                Me("CHicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CHpath As String
            Get
                Return Me("CHpath")
            End Get
            Set(value As String)
                Me("CHpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CIicon As String
            Get
                Return Me("CIicon")
            End Get
            Set(value As String)
                Me("CIicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property CIpath As String
            Get
                Return Me("CIpath")
            End Get
            Set(value As String)
                Me("CIpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DAicon As String
            Get
                Return Me("DAicon")
            End Get
            Set(value As String)
                Me("DAicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DApath As String
            Get
                Return Me("DApath")
            End Get
            Set(value As String)
                Me("DApath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DBicon As String
            Get
                Return Me("DBicon")
            End Get
            Set(value As String)
                Me("DBicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DBpath As String
            Get
                Return Me("DBpath")
            End Get
            Set(value As String)
                Me("DBpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DCicon As String
            Get
                Return Me("DCicon")
            End Get
            Set(value As String)
                Me("DCicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DCpath As String
            Get
                Return Me("DCpath")
            End Get
            Set(value As String)
                Me("DCpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DDicon As String
            Get
                Return Me("DDicon")
            End Get
            Set(value As String)
                Me("DDicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DDpath As String
            Get
                Return Me("DDpath")
            End Get
            Set(value As String)
                Me("DDpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DEicon As String
            Get
                Return Me("DEicon")
            End Get
            Set(value As String)
                Me("DEicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DEpath As String
            Get
                Return Me("DEpath")
            End Get
            Set(value As String)
                Me("DEpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DFicon As String
            Get
                Return Me("DFicon")
            End Get
            Set(value As String)
                Me("DFicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DFpath As String
            Get
                Return Me("DFpath")
            End Get
            Set(value As String)
                Me("DFpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DGicon As String
            Get
                Return Me("DGicon")
            End Get
            Set(value As String)
                Me("DGicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DGpath As String
            Get
                Return Me("DGpath")
            End Get
            Set(value As String)
                Me("DGpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DHicon As String
            Get
                Return Me("DHicon")
            End Get
            Set(value As String)
                Me("DHicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DHpath As String
            Get
                Return Me("DHpath")
            End Get
            Set(value As String)
                Me("DHpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DIicon As String
            Get
                Return Me("DIicon")
            End Get
            Set(value As String)
                Me("DIicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property DIpath As String
            Get
                Return Me("DIpath")
            End Get
            Set(value As String)
                Me("DIpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EAicon As String
            Get
                Return Me("EAicon")
            End Get
            Set(value As String)
                Me("EAicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EApath As String
            Get
                Return Me("EApath")
            End Get
            Set(value As String)
                Me("EApath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EBicon As String
            Get
                Return Me("EBicon")
            End Get
            Set(value As String)
                Me("EBicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EBpath As String
            Get
                Return Me("EBpath")
            End Get
            Set(value As String)
                Me("EBpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ECicon As String
            Get
                Return Me("ECicon")
            End Get
            Set(value As String)
                Me("ECicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property ECpath As String
            Get
                Return Me("ECpath")
            End Get
            Set(value As String)
                Me("ECpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EDicon As String
            Get
                Return Me("EDicon")
            End Get
            Set(value As String)
                Me("EDicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EDpath As String
            Get
                Return Me("EDpath")
            End Get
            Set(value As String)
                Me("EDpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EEicon As String
            Get
                Return Me("EEicon")
            End Get
            Set(value As String)
                Me("EEicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EEpath As String
            Get
                Return Me("EEpath")
            End Get
            Set(value As String)
                Me("EEpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EFicon As String
            Get
                Return Me("EFicon")
            End Get
            Set(value As String)
                Me("EFicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EFpath As String
            Get
                Return Me("EFpath")
            End Get
            Set(value As String)
                Me("EFpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EGicon As String
            Get
                Return Me("EGicon")
            End Get
            Set(value As String)
                Me("EGicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EGpath As String
            Get
                Return Me("EGpath")
            End Get
            Set(value As String)
                Me("EGpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EHicon As String
            Get
                Return Me("EHicon")
            End Get
            Set(value As String)
                Me("EHicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EHpath As String
            Get
                Return Me("EHpath")
            End Get
            Set(value As String)
                Me("EHpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EIicon As String
            Get
                Return Me("EIicon")
            End Get
            Set(value As String)
                Me("EIicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property EIpath As String
            Get
                Return Me("EIpath")
            End Get
            Set(value As String)
                Me("EIpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FAicon As String
            Get
                Return Me("FAicon")
            End Get
            Set(value As String)
                Me("FAicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FApath As String
            Get
                Return Me("FApath")
            End Get
            Set(value As String)
                Me("FApath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FBicon As String
            Get
                Return Me("FBicon")
            End Get
            Set(value As String)
                Me("FBicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FBpath As String
            Get
                Return Me("FBpath")
            End Get
            Set(value As String)
                Me("FBpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FCicon As String
            Get
                Return Me("FCicon")
            End Get
            Set(value As String)
                Me("FCicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FCpath As String
            Get
                Return Me("FCpath")
            End Get
            Set(value As String)
                Me("FCpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FDicon As String
            Get
                Return Me("FDicon")
            End Get
            Set(value As String)
                Me("FDicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FDpath As String
            Get
                Return Me("FDpath")
            End Get
            Set(value As String)
                Me("FDpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FEicon As String
            Get
                Return Me("FEicon")
            End Get
            Set(value As String)
                Me("FEicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FEpath As String
            Get
                Return Me("FEpath")
            End Get
            Set(value As String)
                Me("FEpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FFicon As String
            Get
                Return Me("FFicon")
            End Get
            Set(value As String)
                Me("FFicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FFpath As String
            Get
                Return Me("FFpath")
            End Get
            Set(value As String)
                Me("FFpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FGicon As String
            Get
                Return Me("FGicon")
            End Get
            Set(value As String)
                Me("FGicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FGpath As String
            Get
                Return Me("FGpath")
            End Get
            Set(value As String)
                Me("FGpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FHicon As String
            Get
                Return Me("FHicon")
            End Get
            Set(value As String)
                Me("FHicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FHpath As String
            Get
                Return Me("FHpath")
            End Get
            Set(value As String)
                Me("FHpath") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FIicon As String
            Get
                Return Me("FIicon")
            End Get
            Set(value As String)
                Me("FIicon") = value
            End Set
        End Property
        <UserScopedSetting()>
        Public Property FIpath As String
            Get
                Return Me("FIpath")
            End Get
            Set(value As String)
                Me("FIpath") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.iPad_Launcher.My.MySettings
            Get
                Return Global.iPad_Launcher.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
