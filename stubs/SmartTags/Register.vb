' Stand-in for registering the smart tag DLLs, as regsvr32 does on Windows: writes each
' stand-in's ProgID under the keys that Smart Tag Explorer lists. Run it once before starting.
Public Module Register

    Public Const SMARTTAGKEY As String = "Software\Microsoft\Office\Common\Smart Tag\"

    ' The smart tag types that both stand-ins know.
    Public ReadOnly TypeNames() As String = {"urn:schemas-stub-smarttag#city", "urn:schemas-stub-smarttag#person"}

    Public Function LocaleText(ByVal LocaleID As Integer, ByVal strJapanese As String, ByVal strEnglish As String) As String
        Return If(LocaleID = 1041, strJapanese, strEnglish)
    End Function

    Sub Main()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(SMARTTAGKEY & "Recognizers\SmartTagStub.Recognizer").Close()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(SMARTTAGKEY & "Actions\SmartTagStub.Action").Close()
    End Sub

End Module
