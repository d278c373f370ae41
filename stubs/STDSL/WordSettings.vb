' Stand-in for the outside STDSL library: the Word settings that frmSystemSettings edits.
Public Class WordSettings

    Public Property LabelTextwithSmartTags() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Word", "LabelTextwithSmartTags", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Word", "LabelTextwithSmartTags", CStr(Value))
        End Set
    End Property

    Public Property EmbedSmartTags() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Word", "EmbedSmartTags", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Word", "EmbedSmartTags", CStr(Value))
        End Set
    End Property

    Public Property ShowSmartTagActionbuttons() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Word", "ShowSmartTagActionbuttons", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Word", "ShowSmartTagActionbuttons", CStr(Value))
        End Set
    End Property

    Public Property SmartTagsAsXMLProps() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Word", "SmartTagsAsXMLProps", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Word", "SmartTagsAsXMLProps", CStr(Value))
        End Set
    End Property

    Public Property EmailOptionsEmbedSmartTag() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Word", "EmailOptionsEmbedSmartTag", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Word", "EmailOptionsEmbedSmartTag", CStr(Value))
        End Set
    End Property

    Public Property EmailOptionsFilterHTMLBeforeSending() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Word", "EmailOptionsFilterHTMLBeforeSending", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Word", "EmailOptionsFilterHTMLBeforeSending", CStr(Value))
        End Set
    End Property

End Class
