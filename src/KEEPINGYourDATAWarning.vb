Public Class KEEPINGYourDATAWarning
    Private Sub KEEPINGYourDATAWarning_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The formatting below counts offsets back from TextLength, so a version string of any
        ' length does not shift them; any edit to the fixed text means redoing all three offsets.
        ' Each line break is one character (vbLf), as the box counts its positions.
        LOGRichTextBox.Text = ("PRINETEC  VERSION  " & Application.ProductVersion & vbCrLf & vbCrLf _
& "PRINETEC AUTOMATICALLY RECORDS THE FOLLOWING INFORMATION WHEN YOU USE IT:" & vbCrLf & vbCrLf _
& "1.  The date and time you connect to the PrineTec database." & vbCrLf _
& "2.  Your computer name." & vbCrLf _
& "3.  The user's name and email address." & vbCrLf _
& "4.  Your operating system." & vbCrLf & vbCrLf _
& "WE DO NOT COLLECT ANY OTHER DATA." & vbCrLf _
& "WE DO NOT DISCLOSE, SHARE, OR SELL THIS DATA." & vbCrLf _
& "THIS DATA IS USED ONLY TO IMPROVE PRINETEC." & vbCrLf _
& "THIS DATA IS PERIODICALLY DELETED." & vbCrLf & vbCrLf & vbCrLf _
& "DO YOU CONSENT TO RECORDING THESE FOUR (4) ITEMS?").Replace(vbCrLf, vbLf)

        ' ===================================================================================================================================
        ' Quick Note about "RichTextBox1.Select" VB codes.
        '
        'RichTextBox1.Select(Start, Length)
        ' ===================================================================================================================================

        '===== Color RED =====
        Me.LOGRichTextBox.Select(Me.LOGRichTextBox.TextLength - 52, 52)
        Me.LOGRichTextBox.SelectionColor = Color.Red

        '===== BOLD Symbol: B =====
        'information about ".SelectionFont" at https://www.vbforums.com/showthread.php?436105-HOW-TO-Bold-Italic-Underline-and-Color-Parts-of-the-Contents-of-RichTextBox-(with-screenshots).
        ' The bold span is items 1 to 4.
        Me.LOGRichTextBox.Select(Me.LOGRichTextBox.TextLength - 361, 149)
        ' A new Font with one style replaces the old style rather than adding to it; the underline
        ' span (the heading) ends before the bold span starts, so neither overwrites the other.
        Me.LOGRichTextBox.SelectionFont = New Font(Me.LOGRichTextBox.SelectionFont, FontStyle.Bold)

        '===== UNDERLINE Symbol: U =====
        'information about ".SelectionFont" at https://www.vbforums.com/showthread.php?436105-HOW-TO-Bold-Italic-Underline-and-Color-Parts-of-the-Contents-of-RichTextBox-(with-screenshots).
        Me.LOGRichTextBox.Select(Me.LOGRichTextBox.TextLength - 436, 73)
        Me.LOGRichTextBox.SelectionFont = New Font(Me.LOGRichTextBox.SelectionFont, FontStyle.Underline)

        '===== CENTER Symbol =====
        Me.LOGRichTextBox.SelectAll()
        ' Alignment applies to whole paragraphs, so selecting all centres every line.
        Me.LOGRichTextBox.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub LOGYesButton_Click(sender As Object, e As EventArgs) Handles LOGYesButton.Click
        ' Only Yes sets this flag; No closes without touching it.
        HEAD_FORM.AcceptKEEPINGYourDATA = True
        Me.Close()
    End Sub

    Private Sub LOGNoButton_Click(sender As Object, e As EventArgs) Handles LOGNoButton.Click
        Me.Close()
    End Sub

    Private Sub KEEPINGYourDATAWarning_FormClosing(sender As Object, e As Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

End Class
