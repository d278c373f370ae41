Imports System.Windows.Forms

''' <summary>
''' Drives a dialog or message box that blocks the test. Application.Idle is raised by the modal
''' loop that shows it, after its Load (not by the DoEvents calls inside a Load), so the action
''' runs once on the loaded form. Actions hold no asserts: they record, and the test asserts.
''' </summary>
Friend Module Modal

    Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        WhenIdle(Function(frm) TypeOf frm Is T, Sub(frm) act(DirectCast(frm, T)))
    End Sub

    ''' <summary>Closes the next message box, adding its caption to the list.</summary>
    Sub CloseMessageBox(ByVal captions As List(Of String))
        WhenIdle(Function(frm) frm.GetType.DeclaringType Is GetType(MessageBox),
                 Sub(frm)
                     captions.Add(frm.Text)
                     frm.Close()
                 End Sub)
    End Sub

    Private Sub WhenIdle(ByVal isWanted As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub()
                      Dim frm As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(isWanted)
                      If frm Is Nothing Then Exit Sub
                      RemoveHandler Application.Idle, handler
                      act(frm)
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

End Module
