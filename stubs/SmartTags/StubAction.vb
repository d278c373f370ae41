' Stand-in for a smart tag action DLL: answers the members that Smart Tag Explorer reads. It
' acts on the recognizer's smart tag types, so it takes SmartTagCount and SmartTagName from it.
<System.Runtime.InteropServices.ProgId("SmartTagStub.Action")>
Public Class StubAction
    Inherits StubRecognizer

    ' One row a verb: smart tag type, Japanese caption, English caption. A verb's ID is its row + 1.
    Private ReadOnly mVerbs(,) As String = {
        {TypeNames(0), "地図を表示", "Show a map"},
        {TypeNames(0), "天気を表示", "Show the weather"},
        {TypeNames(1), "メールを送信", "Send a mail"}}

    Public Overrides ReadOnly Property Name(ByVal LocaleID As Integer) As String
        Get
            Return LocaleText(LocaleID, "スタブ アクション", "Stub action")
        End Get
    End Property

    Public Overrides ReadOnly Property Desc(ByVal LocaleID As Integer) As String
        Get
            Return LocaleText(LocaleID, "都市と人にアクションを提供します", "Offers actions on cities and persons")
        End Get
    End Property

    Public ReadOnly Property VerbCount(ByVal SmartTagName As String) As Integer
        Get
            Dim i, n As Integer
            For i = 0 To mVerbs.GetUpperBound(0)
                If mVerbs(i, 0) = SmartTagName Then n += 1
            Next
            Return n
        End Get
    End Property

    Public ReadOnly Property VerbID(ByVal SmartTagName As String, ByVal VerbIndex As Integer) As Integer
        Get
            Dim i As Integer
            For i = 0 To mVerbs.GetUpperBound(0)
                If mVerbs(i, 0) = SmartTagName Then VerbIndex -= 1
                If VerbIndex = 0 Then Return i + 1
            Next
            Throw New ArgumentOutOfRangeException("VerbIndex")
        End Get
    End Property

    Public ReadOnly Property VerbCaptionFromID(ByVal VerbID As Integer, ByVal ApplicationName As String, ByVal LocaleID As Integer) As String
        Get
            Return LocaleText(LocaleID, mVerbs(VerbID - 1, 1), mVerbs(VerbID - 1, 2)) & " (" & ApplicationName & ")"
        End Get
    End Property

End Class
