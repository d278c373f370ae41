' Stand-in for a smart tag recognizer DLL: answers the members that Smart Tag Explorer reads.
<System.Runtime.InteropServices.ProgId("SmartTagStub.Recognizer")>
Public Class StubRecognizer

    Public Overridable ReadOnly Property Name(ByVal LocaleID As Integer) As String
        Get
            Return LocaleText(LocaleID, "スタブ レコグナイザ", "Stub recognizer")
        End Get
    End Property

    Public Overridable ReadOnly Property Desc(ByVal LocaleID As Integer) As String
        Get
            Return LocaleText(LocaleID, "都市名と人名を認識します", "Recognizes city and person names")
        End Get
    End Property

    Public ReadOnly Property SmartTagCount() As Integer
        Get
            Return TypeNames.Length
        End Get
    End Property

    Public ReadOnly Property SmartTagName(ByVal SmartTagID As Integer) As String
        Get
            Return TypeNames(SmartTagID - 1)
        End Get
    End Property

End Class
