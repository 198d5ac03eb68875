''' <summary>
''' Opens the program's main window as My.Application does, and answers the dialogs it opens the way
''' a user would.
''' </summary>
Public Module Program

    ''' <summary>Calls answer with each open window but the main one, until disposed.</summary>
    Public Function Answering(answer As Action(Of Form)) As IDisposable
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) Not TypeOf f Is HEAD_FORM).ToList()
                    answer(dialog)
                Next
            End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>Clicks the button of a message box or input box that bears the text.</summary>
    Public Sub Click(dialog As Form, text As String)
        Dim button = dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = text)
        If button Is Nothing Then Throw New InvalidOperationException(dialog.GetType().Name & " """ & dialog.Text & """ has no button " & text & ": " & MessageText(dialog))
        button.PerformClick()
    End Sub

    ''' <summary>The text a message box shows (Mono's message box draws it rather than holding it in a label).</summary>
    Public Function MessageText(dialog As Form) As String
        Return String.Join(" ", dialog.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(dialog))))
    End Function

    Public Function Start(consent As Boolean, password As String, Optional answer As Action(Of Form) = Nothing) As HEAD_FORM
        ' A clean start: no window of an earlier test is left.
        For Each window In Application.OpenForms.Cast(Of Form).ToList()
            window.Dispose()
        Next
        Dim main As HEAD_FORM = Global.PrineTec.My.MyProject.Forms.HEAD_FORM
        Using Answering(
            Sub(dialog)
                If TypeOf dialog Is KEEPINGYourDATAWarning Then
                    With CType(dialog, KEEPINGYourDATAWarning)
                        If consent Then .LOGYesButton.PerformClick() Else .LOGNoButton.PerformClick()
                    End With
                ElseIf dialog.Controls.OfType(Of TextBox).Any() And dialog.Text.StartsWith("PRINETEC Version") Then
                    dialog.Controls.OfType(Of TextBox).First().Text = password
                    Click(dialog, "OK")
                ElseIf answer IsNot Nothing Then
                    answer(dialog)
                End If
            End Sub)
            main.Show()
        End Using
        If Not main.IsDisposed Then TestDatabase.WaitFor(Function() Not main.Timer1.Enabled)
        Return main
    End Function
End Module
