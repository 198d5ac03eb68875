''' <summary>
''' Opens the program's main window as My.Application does, answering the consent dialog and the
''' password box the way a user would.
''' </summary>
Public Module Program

    Public Function Start(consent As Boolean, password As String) As HEAD_FORM
        Dim answering As New Timer With {.Interval = 50}
        AddHandler answering.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form).ToList()
                    If TypeOf dialog Is KEEPINGYourDATAWarning Then
                        With CType(dialog, KEEPINGYourDATAWarning)
                            If consent Then .LOGYesButton.PerformClick() Else .LOGNoButton.PerformClick()
                        End With
                    ElseIf Not TypeOf dialog Is HEAD_FORM And dialog.AcceptButton IsNot Nothing Then
                        dialog.Controls.OfType(Of TextBox).First().Text = password
                        CType(dialog.AcceptButton, Button).PerformClick()
                    End If
                Next
            End Sub
        answering.Start()
        Dim main As HEAD_FORM = Global.PrineTec.My.MyProject.Forms.HEAD_FORM
        main.Show()
        answering.Dispose()
        If Not main.IsDisposed Then TestDatabase.WaitFor(Function() Not main.Timer1.Enabled)
        Return main
    End Function
End Module
