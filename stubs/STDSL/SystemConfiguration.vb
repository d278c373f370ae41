' Stand-in for the outside STDSL library: only the members that frmSystemSettings calls.
' Each value is kept in the current user's registry with GetSetting/SaveSetting.
Public Class SystemConfiguration

    Public Property CheckForNewSmartTags() As String
        Get
            Return GetSetting("STDSL", "Global", "CheckForNewSmartTags", "")
        End Get
        Set(ByVal Value As String)
            SaveSetting("STDSL", "Global", "CheckForNewSmartTags", Value)
        End Set
    End Property

    Public Property CheckForNewActions() As String
        Get
            Return GetSetting("STDSL", "Global", "CheckForNewActions", "")
        End Get
        Set(ByVal Value As String)
            SaveSetting("STDSL", "Global", "CheckForNewActions", Value)
        End Set
    End Property

    Public Property SmartTagUnderlineColor() As Integer
        Get
            Return CInt(GetSetting("STDSL", "Global", "SmartTagUnderlineColor", "12976326"))
        End Get
        Set(ByVal Value As Integer)
            SaveSetting("STDSL", "Global", "SmartTagUnderlineColor", CStr(Value))
        End Set
    End Property

    Public ReadOnly Property ExcelSettings() As New ExcelSettings

    Public ReadOnly Property WordSettings() As New WordSettings

End Class
