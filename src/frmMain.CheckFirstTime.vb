' Runs the startup licence and settings check for the main form. It sets currentDate from a remote
' time page, or from the local clock if both fetches fail. It builds AppGlobals.MachineId from
' three hardware serials. It then reads the first row of chsort_member.accdb to choose between a
' 21-day trial tracked in the registry and a decrypted licence that holds a machine id and an
' expiry date. Either failure path disables the form and shows Form3. It finally reloads saved
' settings from the same row into fields and controls, then calls LoadJobSheet, so these steps
' must stay in this order.
Imports System.IO
Imports System.Net
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits Form

#Region "First Time"
    Private Sub CheckFirstTime()
        Try
            Dim request As HttpWebRequest
            Dim response As HttpWebResponse = Nothing
            Dim reader As StreamReader
            Dim address As String
            Dim data As Stream
            Dim ds As String
            ' The response body is passed straight to CDate, so the page must return text that
            ' parses as a date in the current culture; any parse or network failure jumps to the
            ' fallback below.
            address = "http://www.microsoft.com/time/atomclock.asp"

            request = DirectCast(WebRequest.Create(address), HttpWebRequest)

            response = DirectCast(request.GetResponse(), HttpWebResponse)

            data = response.GetResponseStream()
            reader = New StreamReader(data, System.Text.Encoding.ASCII)
            ds = reader.ReadToEnd()
            currentDate = CDate(ds)
        Catch ex As Exception
            Try
                Dim dateAddress As String
                Dim dateRequest As HttpWebRequest
                Dim dateResponse As HttpWebResponse
                Dim dateReader As StreamReader
                Dim dateData As Stream
                ' The fallback appends the MachineId as it stood before this call, with
                ' backslashes and dashes removed, because MachineId is only rebuilt further down
                ' this method.
                dateAddress = "http://www.microsoft.com/time/atomclock.asp" & AppGlobals.MachineId.Replace("\", String.Empty).Replace("-", String.Empty)

                dateRequest = DirectCast(WebRequest.Create(dateAddress), HttpWebRequest)

                dateResponse = DirectCast(dateRequest.GetResponse(), HttpWebResponse)

                dateData = dateResponse.GetResponseStream()
                dateReader = New StreamReader(dateData, System.Text.Encoding.ASCII)
                Dim dateDs As String
                dateDs = dateReader.ReadToEnd()
                currentDate = CDate(dateDs)
            Catch ex2 As Exception
                ' If both remote fetches fail, the local clock decides expiry for the rest of this
                ' method.
                currentDate = DateTime.Now
            End Try
        End Try

        ' Each of the three hardware parts falls back to "xxxx" when its lookup throws, so one
        ' failing lookup does not block the others.
        Dim filesearched As String = Application.StartupPath

        Dim processorPart As String
        Dim boardPart As String
        Dim diskPart As String

        Try
            processorPart = String.Empty
            Try
                processorPart = GetProcessorId()
            Catch ex As Exception
                processorPart = "xxxx"
            End Try

            diskPart = String.Empty
            Try
                diskPart = GetHardwareSerial("hd")
            Catch ex As Exception
                diskPart = "xxxx"
            End Try

            boardPart = String.Empty
            Try
                boardPart = GetBoardSerial()
            Catch ex As Exception
                boardPart = "xxxx"
            End Try


            ' Values shorter than 4 characters are also replaced, so the Substring calls below
            ' always have at least 4 characters to take.
            If processorPart.Length < 4 Then
                processorPart = "xxxx"
            End If

            If diskPart.Length < 4 Then
                diskPart = "xxxx"
            End If

            If boardPart.Length < 4 Then
                boardPart = "xxxx"
            End If


            ' Only the last four characters of each serial are kept, for example a processor id
            ' ending in "06EA" gives "06EA".
            processorPart = processorPart.Substring(processorPart.Length - 4, 4)
            diskPart = diskPart.Substring(diskPart.Length - 4, 4)
            boardPart = boardPart.Substring(boardPart.Length - 4, 4)


            ' The result is always three 4-character parts joined by dashes, 14 characters in all,
            ' so the parts sit at indexes 0, 5 and 10; the licence comparison below depends on
            ' this layout.
            AppGlobals.MachineId = processorPart & "-" & diskPart & "-" & boardPart
        Catch ex As Exception
        End Try


        Dim fileSearch As String = Application.StartupPath
        ' The connection is created up front so the Finally blocks can call Close even when the
        ' constructor inside the Try throws.
        Dim db As New OleDbConnection

        Try
            Try
                db = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;Data Source=" & fileSearch & "\chsort_member.accdb;")

                db.Open()
                Dim sql As String = "SELECT top 1 *  FROM [" & "chsort_member" & "]"

                Dim cmd As New OleDbCommand(sql, db)
                ' Only the first row of chsort_member is used; every read and UPDATE in this
                ' method treats the table as one row of settings.
                Dim dr As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
                If dr.Read() Then

                    If IsDBNull(dr("memberno")) Then
                        memberNo = String.Empty
                    Else
                        memberNo = CType(dr("memberno"), String)
                    End If

                    ' The payment form opens when paymentstatus is null or only whitespace; any
                    ' other value leaves it closed.
                    If IsDBNull(dr("paymentstatus")) Then
                        My.Forms.frmPayment.Show()
                    Else
                        If dr("paymentstatus").ToString().Trim() = String.Empty Then
                            My.Forms.frmPayment.Show()
                        End If
                    End If
                End If

            Catch ex As Exception

                MessageBox.Show(ex.Message.ToString, "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.[Error], MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                ' A failure to open or read the database is shown to the user and ends the
                ' application.
                Application.Exit()

            Finally
                db.Close()
            End Try


            ' A memberno shorter than 4 characters, including an empty one, is treated as having
            ' no licence and goes to the trial branch; otherwise memberno is decrypted as a
            ' licence.
            If memberNo.Length < 4 Then

                ' The absence of the registry value Open marks the first trial start.
                If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\RunOnce", "Open", Nothing) Is Nothing Then

                    My.Computer.Registry.CurrentUser.CreateSubKey("Software\\Microsoft\\Windows\\RunOnce")
                    ' The trial ends 21 days after currentDate. That date is stored encrypted in
                    ' the registry so that later starts compare against a fixed end and do not
                    ' start a new 21-day period.
                    Dim Key_Open As String = Crypto.Cipher.Encrypt(currentDate.AddDays(21).ToShortDateString(), "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\RunOnce", "Open", Key_Open)

                    ' Dashes are removed so the machine id takes exactly the first 12 characters
                    ' of the licence plaintext, which the licence branch later cuts with
                    ' Substring(0, 12).
                    Dim Value_Open As String = AppGlobals.MachineId.Replace("-", String.Empty)
                    ' The licence plaintext is the 12-character machine id without dashes, then
                    ' the short date, then a suffix. The decoding below removes that whole suffix
                    ' again before it parses the date.
                    Dim Exp_Date As String = currentDate.AddDays(21).ToShortDateString() + "PLACEHOLDER_LICENSE_SUFFIX"
                    Dim Value_Act As String = Crypto.Cipher.Encrypt(Value_Open & Exp_Date, "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128)

                    Try
                        db.Open()
                        ' The UPDATE has no WHERE clause, so it writes the licence text into
                        ' memberno on every row; this fits the single-row table the SELECT
                        ' assumes.
                        Dim sql As String = "UPDATE chsort_member SET memberno=(?)"
                        Dim cmd As New OleDbCommand(sql, db)
                        cmd.Parameters.AddWithValue("@memberno", Value_Act)
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        MessageBox.Show(ex.Message.ToString, "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.[Error], MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
                    Finally
                        db.Close()
                    End Try

                Else
                    ' Decrypt, parse, shorten to a date string, and parse again so ExpDate carries
                    ' no time of day.
                    Dim ExpDate As Date = CDate(CDate(Crypto.Cipher.Decrypt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\RunOnce", "Open", Nothing).ToString(), "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128)).ToShortDateString())
                    ' ExpiryDate is set before the expiry test so the status label at the end of
                    ' this method sees it even when the trial has ended.
                    AppGlobals.ExpiryDate = ExpDate

                    ' The expiry test is strict, so a currentDate on the expiry date at midnight
                    ' still passes, but any later time on that day fails when currentDate carries
                    ' a time of day.
                    If currentDate > ExpDate Then
                        Me.Enabled = False
                        My.Forms.Form3.Show()
                    Else
                        Dim NewExpDate As String

                        Dim Value_Open As String = AppGlobals.MachineId.Replace("-", String.Empty)
                        ' While the trial is still running, memberno is rewritten with a licence
                        ' built from the registry expiry date. Once it holds 4 or more characters,
                        ' later starts take the licence branch below instead of this registry
                        ' path.
                        Dim Exp_Date As String = ExpDate.ToShortDateString() + "PLACEHOLDER_LICENSE_SUFFIX"

                        NewExpDate = Crypto.Cipher.Encrypt(Value_Open & Exp_Date, "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128)

                        Try
                            db.Open()
                            Dim sql As String = "UPDATE chsort_member SET memberno=(?)"
                            Dim cmd As New OleDbCommand(sql, db)
                            cmd.Parameters.AddWithValue("@memberno", NewExpDate)
                            cmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MessageBox.Show(ex.Message.ToString, "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.[Error], MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)

                        Finally
                            db.Close()
                        End Try
                    End If

                    If currentDate.AddDays(7) > AppGlobals.ExpiryDate And AppGlobals.ExpiryDate > currentDate Then


                    End If
                End If

            Else

                Dim DD As String

                Dim act_ As String
                Dim key As String
                act_ = String.Empty
                key = String.Empty

                ' The licence plaintext must decrypt to the 12-character machine id, then a date,
                ' then the fixed suffix, as written by the trial branch.
                Try
                    ' If decryption fails, act_ stays empty. The Substring below then throws, and the
                    ' outer handler also disables the form.
                    act_ = Crypto.Cipher.Decrypt(memberNo, "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128)
                Catch ex As Exception
                    Me.Enabled = False
                    My.Forms.Form3.Show()
                End Try

                ' The suffix is cut off by its length alone. Its text is not checked, so any
                ' trailing characters of that length are dropped.
                key = act_.Substring(0, act_.Length - "PLACEHOLDER_LICENSE_SUFFIX".Length)


                ' The first 12 characters are the stored machine id without dashes.
                DD = key.Substring(0, 12)
                ' Everything after index 12 is the date; for example a 22-character key gives
                ' startExp 10 and reads characters 12 through 21 as the date.
                Dim startExp As Integer = key.Length - 12


                ' The same double CDate as the trial branch removes any time part, so expiry
                ' compares whole dates.
                AppGlobals.ExpiryDate = CDate(CDate(key.Substring(12, startExp)).ToShortDateString())

                If currentDate > AppGlobals.ExpiryDate Then
                    Me.Enabled = False
                    My.Forms.Form3.Show()
                End If
                Dim lengthkey As Integer = key.Length
                ' The dashes are restored so the stored id lines up with AppGlobals.MachineId at
                ' indexes 0, 5 and 10.
                Dim ProcessorId As String = DD.Substring(0, 4) + "-" + DD.Substring(4, 4) + "-" + DD.Substring(8, 4)

                ' A licence is accepted when all three parts match or any two of the three match.
                ' For example, stored "06EA-1234-ABCD" against current "06EA-xxxx-ABCD" matches
                ' the first and third parts and passes, so one replaced or unreadable component
                ' does not lock the program.
                If ProcessorId = AppGlobals.MachineId Then
                ElseIf ((ProcessorId.Substring(0, 4) = AppGlobals.MachineId.Substring(0, 4)) And (ProcessorId.Substring(5, 4) = AppGlobals.MachineId.Substring(5, 4))) Then
                ElseIf ((ProcessorId.Substring(0, 4) = AppGlobals.MachineId.Substring(0, 4)) And (ProcessorId.Substring(10, 4) = AppGlobals.MachineId.Substring(10, 4))) Then
                ElseIf ((ProcessorId.Substring(5, 4) = AppGlobals.MachineId.Substring(5, 4)) And (ProcessorId.Substring(10, 4) = AppGlobals.MachineId.Substring(10, 4))) Then
                Else
                    Me.Enabled = False
                    My.Forms.Form3.Show()
                End If
            End If

        Catch ex As Exception
            ' Any exception in the licence block, such as a bad date, a key that is too short or a
            ' Substring past the end, ends here with the form disabled and Form3 shown.
            If ex.Message.ToString.ToLower.Contains("invalid") Then
                Me.Enabled = False
                My.Forms.Form3.Show()
            End If
            Me.Enabled = False
            My.Forms.Form3.Show()
        End Try

        Try
            ' A second connection reads the same first row again, this time for saved settings
            ' rather than licence data.
            db = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;Data Source=" & fileSearch & "\chsort_member.accdb;")

            db.Open()
            Dim sql As String = "SELECT top 1 *  FROM [" & "chsort_member" & "]"

            Dim cmd As New OleDbCommand(sql, db)
            Dim dr As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            If dr.Read() Then
                ' Each column is read in turn inside one Try, so an exception on any column stops
                ' the later assignments. The earlier fields keep their new values and the later
                ' ones keep whatever they held before.
                If IsDBNull(dr("chinhaccount")) Then
                    chinhAccount = String.Empty
                Else
                    chinhAccount = dr("chinhaccount").ToString()
                End If

                If IsDBNull(dr("jobno")) Then
                    jobNo = String.Empty
                Else
                    jobNo = dr("jobno").ToString()
                End If

                If IsDBNull(dr("jobperiod")) Then
                    jobPeriod = String.Empty
                Else
                    jobPeriod = dr("jobperiod").ToString()
                End If

                If IsDBNull(dr("jobperiodweek")) Then
                    jobPeriodWeek = String.Empty
                Else
                    jobPeriodWeek = dr("jobperiodweek").ToString()
                End If

                If IsDBNull(dr("checkjob")) Then
                    checkJob = String.Empty
                Else
                    checkJob = dr("checkjob").ToString()
                End If

                If IsDBNull(dr("jobheaderno1")) Then
                    jobHeaderNo1 = String.Empty
                Else
                    jobHeaderNo1 = dr("jobheaderno1").ToString()
                End If

                If IsDBNull(dr("jobheaderno2")) Then
                    jobHeaderNo2 = String.Empty
                Else
                    jobHeaderNo2 = dr("jobheaderno2").ToString()
                End If

                If IsDBNull(dr("jobheaderno3")) Then
                    jobHeaderNo3 = String.Empty
                Else
                    jobHeaderNo3 = dr("jobheaderno3").ToString()
                End If

                If IsDBNull(dr("jobcode")) Then
                    jobCode = String.Empty
                Else
                    jobCode = dr("jobcode").ToString()
                End If

                If IsDBNull(dr("jobno1")) Then
                    jobNo1 = String.Empty
                Else
                    jobNo1 = dr("jobno1").ToString()
                End If

                If IsDBNull(dr("password")) Then
                    mailPassword = String.Empty
                Else
                    mailPassword = dr("password").ToString()
                End If

                If IsDBNull(dr("address")) Then
                    memberAddress = String.Empty
                Else
                    memberAddress = dr("address").ToString()
                End If

                If IsDBNull(dr("district")) Then
                    district = String.Empty
                Else
                    district = dr("district").ToString()
                End If

                If IsDBNull(dr("city_state")) Then
                    cityState = String.Empty
                Else
                    cityState = dr("city_state").ToString()
                End If

                If IsDBNull(dr("time")) Then
                    timeText = String.Empty
                Else
                    timeText = dr("time").ToString()
                End If

                If IsDBNull(dr("date")) Then
                    dateText = String.Empty
                Else
                    dateText = dr("date").ToString()
                End If

                If IsDBNull(dr("chosen")) Then
                    chosen = String.Empty
                Else
                    chosen = dr("chosen").ToString()
                End If

                If IsDBNull(dr("date2")) Then
                    date2 = String.Empty
                Else
                    date2 = dr("date2").ToString()
                End If

                If IsDBNull(dr("time2")) Then
                    time2 = String.Empty
                Else
                    time2 = dr("time2").ToString()
                End If

                If IsDBNull(dr("totaldate")) Then
                    totalDate = String.Empty
                Else
                    totalDate = dr("totaldate").ToString()
                End If

                If IsDBNull(dr("chinhaccount1")) Then
                    chinhAccount1 = String.Empty
                Else
                    chinhAccount1 = dr("chinhaccount1").ToString()
                End If

                If IsDBNull(dr("checkjob3")) Then
                    checkJob3 = String.Empty
                Else
                    checkJob3 = dr("checkjob3").ToString()
                End If

                If IsDBNull(dr("jobperiodweek4")) Then
                    jobPeriodWeek4 = String.Empty
                Else
                    jobPeriodWeek4 = dr("jobperiodweek4").ToString()
                End If

                If IsDBNull(dr("jobno4")) Then
                    jobNo4 = String.Empty
                Else
                    jobNo4 = dr("jobno4").ToString()
                End If

                If IsDBNull(dr("jobperiod4")) Then
                    jobPeriod4 = String.Empty
                Else
                    jobPeriod4 = dr("jobperiod4").ToString()
                End If

                If IsDBNull(dr("jobperiodweek5")) Then
                    jobPeriodWeek5 = String.Empty
                Else
                    jobPeriodWeek5 = dr("jobperiodweek5").ToString()
                End If

                If IsDBNull(dr("checkjob4")) Then
                    checkJob4 = String.Empty
                Else
                    checkJob4 = dr("checkjob4").ToString()
                End If

                If IsDBNull(dr("jobno7")) Then
                    jobNo7 = String.Empty
                Else
                    jobNo7 = dr("jobno7").ToString()
                End If

                If IsDBNull(dr("jobperiod7")) Then
                    jobPeriod7 = String.Empty
                Else
                    jobPeriod7 = dr("jobperiod7").ToString()
                End If

                If IsDBNull(dr("jobperiodweek7")) Then
                    jobPeriodWeek7 = String.Empty
                Else
                    jobPeriodWeek7 = dr("jobperiodweek7").ToString()
                End If

                If IsDBNull(dr("jobheader1")) Then
                    jobHeader1 = String.Empty
                Else
                    jobHeader1 = dr("jobheader1").ToString()
                End If

                If IsDBNull(dr("jobheader2")) Then
                    jobHeader2 = String.Empty
                Else
                    jobHeader2 = dr("jobheader2").ToString()
                End If

                ' These three values go to AppGlobals rather than form fields, so code outside
                ' this form can read the system code and mail settings.
                If IsDBNull(dr("syscode")) Then
                    AppGlobals.SysCode = String.Empty
                Else
                    AppGlobals.SysCode = dr("syscode").ToString()
                End If

                If IsDBNull(dr("email")) Then
                    AppGlobals.MailAddress = String.Empty
                Else
                    AppGlobals.MailAddress = dr("email").ToString()
                End If

                If IsDBNull(dr("server")) Then
                    AppGlobals.MailServer = String.Empty
                Else
                    AppGlobals.MailServer = dr("server").ToString()
                End If

                If IsDBNull(dr("jobheader3")) Then
                    jobHeader3 = String.Empty
                Else
                    jobHeader3 = dr("jobheader3").ToString()
                End If

                If IsDBNull(dr("extrafield1")) Then
                    extraField1 = String.Empty
                Else
                    extraField1 = dr("extrafield1").ToString()
                End If

                If IsDBNull(dr("extrafield2")) Then
                    extraField2 = String.Empty
                Else
                    extraField2 = dr("extrafield2").ToString()
                End If

                If IsDBNull(dr("extrafield3")) Then
                    extraField3 = String.Empty
                Else
                    extraField3 = dr("extrafield3").ToString()
                End If

                If IsDBNull(dr("extrafield4")) Then
                    extraField4 = String.Empty
                Else
                    extraField4 = dr("extrafield4").ToString()
                End If

                If IsDBNull(dr("extrafield5")) Then
                    extraField5 = String.Empty
                Else
                    extraField5 = dr("extrafield5").ToString()
                End If

                If IsDBNull(dr("extrafield6")) Then
                    extraField6 = String.Empty
                Else
                    extraField6 = dr("extrafield6").ToString()
                End If

                ' Null or unrecognised footphone_us values leave both footer phone buttons as they
                ' are; only "1" and "0" after trimming change the choice.
                If IsDBNull(dr("footphone_us")) Then
                Else
                    If dr("footphone_us").ToString().Trim() = "1" Then
                        rbFooterPhoneUs.Checked = True
                    ElseIf dr("footphone_us").ToString().Trim() = "0" Then
                        rbFooterPhoneLocal.Checked = True
                    End If
                End If

                If IsDBNull(dr("chosen_new")) Then
                Else
                    ' Only the exact text "old" switches the main tabs to the old page; any other
                    ' value keeps the current tab.
                    If dr("chosen_new").ToString().Trim() = "old" Then
                        MainTabs.SelectedTab = tabPageOld
                    End If
                End If

                If IsDBNull(dr("logo")) Then
                Else
                    ' The logo setting accepts "1", "0" and "pe" and maps each to its own radio
                    ' button; other values change nothing.
                    If dr("logo").ToString().Trim() = "1" Then
                        rbLogoYes.Checked = True
                    ElseIf dr("logo").ToString().Trim() = "0" Then
                        rbLogoNo.Checked = True
                    ElseIf dr("logo").ToString().Trim() = "pe" Then
                        rbLogoPe.Checked = True
                    End If
                End If

            End If

        Catch ex As Exception


            ' An exception whose message contains this text is dropped without a message; any
            ' other error is shown to the user, and the method goes on in both cases.
            If ex.Message.ToString.ToLower.Contains("no value given for one or more required parameters") Then

            Else
                MessageBox.Show(ex.Message.ToString, "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.[Error], MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)

            End If

        Finally
            db.Close()
        End Try


        ' The account number fills both account boxes only when it is non-empty and numeric.
        If chinhAccount1 = String.Empty Then

        Else
            If IsNumeric(chinhAccount1) Then
                txtAccount1.Text = chinhAccount1
                txtAccount2.Text = chinhAccount1
            End If
        End If

        ' checkJob3 must match one of these phrases exactly, including case and spacing, to select
        ' the matching pair of radio buttons on both tab pages.
        If checkJob3 = "New Address Exclude Name" Then
            rbExcludeName.Checked = True
            rbExcludeName2.Checked = True
        End If

        If checkJob3 = "New Address Exclude Prefix House No + Street" Then
            rbExcludePrefix.Checked = True
            rbExcludePrefix2.Checked = True
        End If

        If checkJob3 = "New Address Exclude House No + 1 Street Prefix" Then
            rbExcludeHouseNo.Checked = True
            rbExcludeHouseNo2.Checked = True
        End If

        If checkJob3 = "New Address Exclude Newest House No + 1 Street Prefix" Then
            rbExcludeNewest.Checked = True
            rbExcludeNewest2.Checked = True
        End If

        ' The warning shows when expiry falls within the next seven days, for example expiry three
        ' days after currentDate gives currentDate+7 > expiry >= currentDate. Expiry exactly seven
        ' days ahead does not show it, and neither does a date already past.
        If (Date.Compare(currentDate.AddDays(7), AppGlobals.ExpiryDate) > 0) And (Date.Compare(AppGlobals.ExpiryDate, currentDate) >= 0) Then
            StatusLabel.Text = " Review of the Update Job Sheet ( expiry date: " & AppGlobals.ExpiryDate.ToShortDateString & " " & ")"
        End If

        ' The job sheet loads last, after the settings above have set the fields and controls.
        LoadJobSheet()
    End Sub
#End Region

End Class
