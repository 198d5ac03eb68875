''' <summary>
''' Builds and styles a consent notice when the form loads, then records the answer. Yes sets
''' HEAD_FORM.AcceptKEEPINGYourDATA to True before closing, while No only closes. Closing by any
''' path disposes the form.
''' </summary>
Public Class LOGWarning
    Private Sub LOGWarning_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LOGRichTextBox.Text = "PRINETEC  VERSION  " + Application.ProductVersion + vbCrLf + vbCrLf + "PRINETEC AUTOMATICALLY LOGS THE FOLLOWING DATA DURING ITS USE:" + vbCrLf + vbCrLf + "1.  The Date And Time of your connection to PrineTec Database." + vbCrLf + "2.  The Name of your PC and the Name of the user." + vbCrLf + "3.  Your Operating System, Version and Platform of your PC." + vbCrLf + vbCrLf + "NO OTHER DATA is COLLECTED." + vbCrLf + vbCrLf + "We do Not disclose, share or trade the collected Data." + vbCrLf + "Collected Data Is used exclusively for improving PrineTec software." + vbCrLf + "This data Is purged from time to time. " + vbCrLf + vbCrLf + "DO YOU PERMIT THE RECORDING OF THE ABOVE (3) ITEMS?"

        LOGRichTextBox.Select(LOGRichTextBox.TextLength - 55, 55) 'ESTABLISH Color in the last 55 characters
        LOGRichTextBox.SelectionColor = Color.Red

        ' These offsets count back from the end of the finished text, so any change to the wording
        ' above shifts which characters turn bold or underlined.
        LOGRichTextBox.Select(LOGRichTextBox.TextLength - 250, 30)
        ' The new Font copies the selection's current font and changes only its style.
        LOGRichTextBox.SelectionFont = New Font(LOGRichTextBox.SelectionFont, FontStyle.Bold)

        LOGRichTextBox.Select(LOGRichTextBox.TextLength - 495, 67)
        LOGRichTextBox.SelectionFont = New Font(LOGRichTextBox.SelectionFont, FontStyle.Underline)

        ' Centring is applied to the whole text after the per-range colour and font changes.
        LOGRichTextBox.SelectAll()
        LOGRichTextBox.SelectionAlignment = HorizontalAlignment.Center

    End Sub

    Private Sub LOGYesButton_Click(sender As Object, e As EventArgs) Handles LOGYesButton.Click

        HEAD_FORM.AcceptKEEPINGYourDATA = True
        Me.Close()

    End Sub

    Private Sub LOGNoButton_Click(sender As Object, e As EventArgs) Handles LOGNoButton.Click

        ' AcceptKEEPINGYourDATA is left as it was here, because this form never sets it to False.
        Me.Close()

    End Sub

    Private Sub LOGWarning_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()

    End Sub
End Class
