' Stand-in for the outside STDSL library: the Excel setting that frmSystemSettings edits.
Public Class ExcelSettings

    Public Property LabeldatawithSmartTags() As Boolean
        Get
            Return CBool(GetSetting("STDSL", "Excel", "LabeldatawithSmartTags", "False"))
        End Get
        Set(ByVal Value As Boolean)
            SaveSetting("STDSL", "Excel", "LabeldatawithSmartTags", CStr(Value))
        End Set
    End Property

End Class
