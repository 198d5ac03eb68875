Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading

Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup gates: an internet check, the data-keeping dialog, the password, then a version
    ''' check for everyone except MASTER. Any gate that fails closes the form before loading begins.
    ''' </summary>
    Private Sub HeadForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'AND ONLY AFTER I CHECK IF THEY HAVE THE RIGHT SOFTWARE VERSION

        If CheckWIFI() Then

            ' Reset before the dialog, so that only the dialog setting it to True lets startup
            ' continue.
            AcceptKEEPINGYourDATA = False

            KEEPINGYourDATAWarning.ShowDialog()

            If AcceptKEEPINGYourDATA Then

                ' ✅ Normal behavior

                EnteredPassword = Nothing

                ' InputBox returns an empty string on Cancel. That fails the four-character test,
                ' so cancelling closes the form.
                If CHECK_PASSWORD() Then

                    RESET_TABS()

                    ' CHECK_PASSWORD has already cut the entry to six characters and trimmed it,
                    ' so "master" or "MASTERKEY" both reach this branch. MASTER skips the version
                    ' check and writes no log entry.
                    If EnteredPassword.ToUpper = "MASTER" Then

                        SET_SOFTWARE_TITLE()

                        LoadingAsync()

                    Else

                        ' Nothing means the read failed. An empty text is not Nothing and, unless
                        ' ProductVersion is also empty, falls through to the install prompt.
                        Dim RemoteVersion As String = CheckVERSION()

                        If RemoteVersion = Application.ProductVersion Then

                            SET_SOFTWARE_TITLE()

                            NEWlogENTRY()

                            LoadingAsync()

                        ElseIf RemoteVersion Is Nothing Then

                            ' The version could not be read; its message has been shown.
                            Me.Close()

                        Else

                            ' On a mismatch the form closes whatever the answer. A Yes with a
                            ' valid email also launches AUTOinstall.exe from the current directory
                            ' first.
                            Dim response = MsgBox("WOULD YOU LIKE ME TO UNINSTALL " & Application.ProductVersion & vbCrLf &
                                  "DOWNLOAD AND INSTALL VERSION " & RemoteVersion, MsgBoxStyle.YesNo)

                            If response = MsgBoxResult.Yes Then

                                ' Ask for email
                                EnteredEmail = InputBox("PLEASE ENTER YOUR EMAIL ...")

                                If IsValidEmail(EnteredEmail) Then

                                    ' Logging comes after the email is read, so NEWlogENTRY stores
                                    ' it in LOGPlatformTextBox. On the matching-version path
                                    ' EnteredEmail is still unset, and that field is left as it
                                    ' is.
                                    NEWlogENTRY()
                                    ' Proceed with action
                                    System.Diagnostics.Process.Start(Path.Combine(Directory.GetCurrentDirectory, "AUTOinstall.exe"))

                                Else

                                    MsgBox("❌ Invalid email format.")

                                    Me.Close()

                                End If

                            End If

                            Me.Close()

                        End If

                    End If

                Else

                    Me.Close()

                End If

            Else

                Me.Close()

            End If

        Else

            Me.Close()

        End If

    End Sub

    Private Function CheckWIFI() As Boolean

        If Not My.Computer.Network.IsAvailable Then

            MsgBox("        PLEASE CHECK YOUR INTERNET CONNECTION" & vbCrLf &
                  "*** YOU NEED TO BE CONNECTED TO THE INTERNET ***", MsgBoxStyle.OkOnly, " R E Q U I R E M E N T ")

            Return False

        Else

            Return True

        End If

    End Function

    ''' <summary>
    ''' Returns the version read from the database, or Nothing after showing the exception message.
    ''' </summary>
    Private Function CheckVERSION() As String

        Dim RemoteVersion As String = ""

        Try

            ' Fill the table from your database
            Me.DetailedSSatTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.DetailedSSat)

            Me.DetailedSSatBindingSource.MoveFirst()

            ' The version is taken from DSt_Field1TextBox after the binding source has moved to
            ' its first row.
            RemoteVersion = DSt_Field1TextBox.Text

        Catch ex As Exception

            MessageBox.Show(ex.Message)
            RemoteVersion = Nothing

        End Try

        ' Clears every pooled SqlClient connection, whether or not the read succeeded.
        SqlConnection.ClearAllPools()

        Return RemoteVersion

    End Function

    Private Function CHECK_PASSWORD() As Boolean

        ' Define the placeholder text with the version number
        Dim Placeholder As String = "PRINETEC Version " & Application.ProductVersion

        ' Only the MASTER case sets this back to True. SET_SOFTWARE_TITLE reads it to choose
        ' between BUILDER and USER.
        MAKE_BACKUP = False

        ' Set the password variable to the value entered in the InputBox
        EnteredPassword = InputBox("PLEASE ENTER YOUR PASSWORD", Placeholder, "FREE")

        ' A password shorter than four characters once trimmed is rejected
        If EnteredPassword.Trim.Length < 4 Then

            ' the password is all wrong and the program shall not open

            Return False

        End If

        ' The length test runs on the trimmed text, but the cut is taken before trimming. For
        ' example, "  masterkey" passes with length 9, Left gives "  mast", and trimming gives
        ' "mast", which falls to Case Else.
        EnteredPassword = Strings.Left(EnteredPassword, 6)
        EnteredPassword = EnteredPassword.Trim()

        Select Case EnteredPassword.Trim.ToUpper

            Case "MASTER"

                ' Show confidential buttons
                TextBoxCover.Visible = False
                MAKE_BACKUP = True

            ' ABYAD differs from Case Else only in that MakeExcelFile stays visible.
            Case "ABYAD"

                TextBoxCover.BringToFront()
                TextBoxCover.Visible = True
                USERSLOG.Visible = False
                MakeXMLBtn.Visible = False
                UPLOAD_TODAY_TYPICON.Visible = False

            Case Else

                TextBoxCover.BringToFront()
                TextBoxCover.Visible = True
                USERSLOG.Visible = False
                MakeExcelFile.Visible = False
                MakeXMLBtn.Visible = False
                UPLOAD_TODAY_TYPICON.Visible = False

        End Select

        Return True

    End Function

    ''' <summary>
    ''' Selects each main tab from last to second, and every sub tab while main tab 2 is current. It
    ''' then returns both controls to their first page. Index 0 is left out of the loops because the
    ''' last two lines select it.
    ''' </summary>
    Private Sub RESET_TABS()

        ' Loop through each tab starting from the last one down to the first.
        For index As Integer = MainTabControl.TabCount - 1 To 1 Step -1

            MainTabControl.SelectTab(index)

            If index = 2 Then

                For SUBindex As Integer = SubTabControl.TabCount - 1 To 1 Step -1

                    SubTabControl.SelectTab(SUBindex)

                Next

            End If

        Next

        SubTabControl.SelectTab(0)
        MainTabControl.SelectTab(0)

    End Sub

    Private Sub SET_SOFTWARE_TITLE()

        If MAKE_BACKUP = True Then

            Me.Text = My.Application.Info.Copyright & " - Version " & Application.ProductVersion & " - Data Version: 'Couturier'  - PRINETEC BUILDER"

        Else

            Me.Text = My.Application.Info.Copyright & " - Version " & Application.ProductVersion & " - Data Version: 'Couturier'  - PRINETEC USER"

        End If

    End Sub

    ''' <summary>
    ''' Adds one LOGUsers row through the bound text boxes and writes it to the database.
    ''' </summary>
    Private Sub NEWlogENTRY()

        ' Fill the table from your database
        Me.LOGUsersTableAdapter.Fill(Me.Typiconc_QualeNorDataSet.LOGUsers)

        ' AddNew makes a new row current. The text boxes below fill that row, and Validate plus
        ' EndEdit commit it to the table before Update saves it.
        Me.LOGUsersBindingSource.AddNew()

        LOGUserNameTextBox.Text = New RegionInfo(CultureInfo.CurrentCulture.Name).EnglishName
        LOGDateTextBox.Text = CStr(Now().ToLocalTime())
        LOGTimeTextBox.Text = EnteredPassword
        LOGPCNameTextBox.Text = My.User.Name
        LOGOSTextBox.Text = My.Computer.Info.OSFullName
        LOGVersionTextBox.Text = Application.ProductVersion

        If EnteredEmail IsNot Nothing Then
            LOGPlatformTextBox.Text = EnteredEmail
        End If

        Me.Validate()
        Me.LOGUsersBindingSource.EndEdit()
        Me.LOGUsersTableAdapter.Update(Me.Typiconc_QualeNorDataSet.LOGUsers)

        ' Once the binding source is disposed and set to Nothing, a second call would fail at
        ' AddNew. Each Load path calls this at most once.
        Me.LOGUsersBindingSource.Dispose()
        Me.LOGUsersBindingSource = Nothing

    End Sub

    Private Function IsValidEmail(email As String) As Boolean

        If String.IsNullOrWhiteSpace(email) Then

            Return False

        End If

        ' Regex pattern for basic email validation
        Return Regex.IsMatch(email, "^[A-Z0-9._%+-]+@[A-Z0-9.-]+\.[A-Z]{2,}$", RegexOptions.IgnoreCase)

    End Function

    Private Sub LoadingAsync()

        ' Defines the maximum value of the progress bar
        ProgressBar.Maximum = 100
        ' Starts the timer which traces the progress of loading elements,
        ' and updates the progress bar accordingly
        ' to the established increment.
        Timer1.Start()
        QUIET_BINDINGS(True)

        ' 22 matches the count of workers started below.
        BackgroundDone = 22

        Try

            ' RunWorkerAsync throws on a worker that is already busy. The catch then shows the
            ' message, and the workers listed after it are not started.
            Menaion_BackgroundWorker.RunWorkerAsync()
            Triodion_BackgroundWorker.RunWorkerAsync()
            BackgroundWorker1.RunWorkerAsync()
            BackgroundWorker2.RunWorkerAsync()
            BackgroundWorker3.RunWorkerAsync()
            BackgroundWorker4.RunWorkerAsync()
            BackgroundWorker5.RunWorkerAsync()
            BackgroundWorker6.RunWorkerAsync()
            BackgroundWorker7.RunWorkerAsync()
            BackgroundWorker9.RunWorkerAsync()
            BackgroundWorker11.RunWorkerAsync()
            BackgroundWorker12.RunWorkerAsync()
            BackgroundWorker13.RunWorkerAsync()
            BackgroundWorker14.RunWorkerAsync()
            BackgroundWorker15.RunWorkerAsync()
            BackgroundWorker16.RunWorkerAsync()
            BackgroundWorker17.RunWorkerAsync()
            BackgroundWorker18.RunWorkerAsync()
            BackgroundWorker19.RunWorkerAsync()
            BackgroundWorker20.RunWorkerAsync()
            SimilarCodeTank_BackgroundWorker.RunWorkerAsync()
            CheckerBoard_BackgroundWorker.RunWorkerAsync()

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' At the starting count, 22 × 4.54 = 99.88 rounds to 100, the bar's maximum. Lower counts
        ' give a shorter bar.
        ProgressBar.Value = CInt(BackgroundDone * 4.54)

        If BackgroundDone < 1 Then

            ' Bindings are silenced from LoadingAsync until the count drops below 1. Setting
            ' DatePicker to Today raises ValueChanged when the date differs, which builds the
            ' first screens.
            QUIET_BINDINGS(False)
            DatePicker.Value = Today

            Timer1.Stop()

            Timer1.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Each date change recomputes the cycles and then rebuilds the screens, in that order.
    ''' </summary>
    Private Sub DatePicker_ValueChanged(sender As Object, e As EventArgs) Handles DatePicker.ValueChanged

        COORDINATE_CYCLES()

        MAKE_SCREENS()

    End Sub

End Class
