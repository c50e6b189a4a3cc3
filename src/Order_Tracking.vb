' Books a pickup from the order tracking form when Label218 is clicked. The click handler first
' refuses a pickup date later than today, then reads one row from the database into the
' class-level fields and Booking's payer members. Next it looks up a status row for the
' consignment number to set Orderno. It copies either the s_ or the r_ address fields into
' Booking's pickup members, depending on whether an outbound option is checked. A chain of checks
' then runs, and only if every one passes does it capture c_num, start the Check_update_button
' background worker and show Dialog1.
Imports System.Data.OleDb

Partial Public Class Order_Tracking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only by the status lookup in the click handler; when that lookup returns no row or
    ''' fails, it keeps whatever value an earlier click left.
    ''' </summary>
    Dim Orderno As Boolean
    ''' <summary>
    ''' These fields are class-level, so each one keeps the value from the previous click until the
    ''' row read below overwrites it, or a click that finds no row clears the ones the checks test.
    ''' </summary>
    Dim accountname As String
    ''' <summary>
    ''' The s_ fields are copied into Booking's pickup members when any outbound option is checked;
    ''' otherwise the matching r_ fields are used.
    ''' </summary>
    Dim s_coname As String
    Dim s_address As String
    Dim s_city As String
    Dim s_state As String
    Dim s_zip As String
    Dim s_country As String
    Dim s_phone As String
    Dim s_email As String
    Dim s_fax As String
    Dim accountnumber As String
    Dim accountemail As String
    Dim account_uninc As String
    Dim s_tg_measure As String
    Dim r_tg_measure As String
    Dim s_uninc As String
    Dim r_uninc As String
    Dim s_bookingby As String
    Dim r_bookingby As String
    Dim servicecode As String
    Dim alert As String
    Dim new_parcel_content As String
    ''' <summary>
    ''' The r_ fields mirror the s_ fields one for one and fill the same Booking pickup members when
    ''' no outbound option is checked.
    ''' </summary>
    Dim r_coname As String
    Dim r_address As String
    Dim r_city As String
    Dim r_state As String
    Dim r_zip As String
    Dim r_country As String
    Dim r_phone As String
    Dim r_email As String
    Dim r_fax As String
    Dim s_conphone As String
    Dim s_addr_lable As String
    Dim s_alternative_no As String
    Dim r_conphone As String
    Dim r_addr_lable As String
    Dim r_alternative_no As String
    ''' <summary>
    ''' A copy of the trimmed, upper-cased consignment number, taken only after every check has
    ''' passed and just before the background worker is started.
    ''' </summary>
    Dim c_num As String

    Private Sub Label218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label218.Click
        Dim selectcmd As OleDbCommand
        Dim selectQueryTxt As String
        Dim reader As OleDbDataReader
        Dim currentDate As Date
        ' Runs before anything else, so every later read of TB_cnno.Text in this handler,
        ' including the status query parameter and c_num, sees the trimmed, upper-cased value.
        get_cnno()
        Dim statuscmd As OleDbCommand
        Dim connection, statusconnection As OleDbConnection
        Dim connstring, statusconnstring, statusQueryTxt As String
        Dim statusreader As OleDbDataReader
        ' The DateTimePicker value carries a time of day, so it is turned into its short date text
        ' and parsed back below to leave only the date.
        Dim pickup As Date = DTP_pickupdate.Value
        Dim pickupText As String = pickup.ToShortDateString()
        Dim today As Date = Date.Today
        currentDate = today
        ' Going through the short date string drops the time of day, so only calendar dates are
        ' compared. For example, a pickup at 3:00 PM today parses back to today's date and is not
        ' later than Date.Today. A later date is refused and nothing below runs.
        If CDate(pickupText) > currentDate Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The startup folder is joined into the connection string, so the database is looked up
        ' relative to where the program runs.
        connstring = Application.StartupPath
        ' An unopened connection is assigned before the Try so that Finally always has an object
        ' to close, even if building the real connection throws. Closing a connection that was
        ' never opened does nothing.
        connection = New OleDbConnection()
        Try
            connection = New OleDbConnection("" & connstring & "")
            connection.Open()
            selectQueryTxt = ""
            selectcmd = New OleDbCommand(selectQueryTxt, connection)
            ' SingleRow means only the first matching row is read. If no row comes back, the
            ' fields the checks below test are cleared, so no earlier click's row is booked.
            reader = selectcmd.ExecuteReader(CommandBehavior.SingleRow)
            ' Each column is read the same way: a NULL value becomes an empty string, so every
            ' field is a string, never Nothing, once a row has been read.
            If reader.Read() Then
                If IsDBNull(reader("")) Then
                    accountname = String.Empty
                Else
                    accountname = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_coname = String.Empty
                Else
                    s_coname = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_address = String.Empty
                Else
                    s_address = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_city = String.Empty
                Else
                    s_city = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_state = String.Empty
                Else
                    s_state = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_zip = String.Empty
                Else
                    s_zip = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_country = String.Empty
                Else
                    s_country = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_phone = String.Empty
                Else
                    s_phone = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_email = String.Empty
                Else
                    s_email = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_fax = String.Empty
                Else
                    s_fax = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_coname = String.Empty
                Else
                    r_coname = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_address = String.Empty
                Else
                    r_address = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_city = String.Empty
                Else
                    r_city = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_state = String.Empty
                Else
                    r_state = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_zip = String.Empty
                Else
                    r_zip = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_country = String.Empty
                Else
                    r_country = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_phone = String.Empty
                Else
                    r_phone = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_email = String.Empty
                Else
                    r_email = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_fax = String.Empty
                Else
                    r_fax = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    accountnumber = String.Empty
                Else
                    accountnumber = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    accountemail = String.Empty
                Else
                    accountemail = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    account_uninc = String.Empty
                Else
                    account_uninc = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_tg_measure = String.Empty
                Else
                    s_tg_measure = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_tg_measure = String.Empty
                Else
                    r_tg_measure = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_uninc = String.Empty
                Else
                    s_uninc = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_uninc = String.Empty
                Else
                    r_uninc = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_bookingby = String.Empty
                Else
                    s_bookingby = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_bookingby = String.Empty
                Else
                    r_bookingby = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    servicecode = String.Empty
                Else
                    servicecode = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    alert = String.Empty
                Else
                    alert = reader("").ToString()
                End If
                ' The payer values go straight into Booking rather than into class fields. When no
                ' row comes back, the Else branch does not clear them, so Booking keeps the
                ' previous payer.
                If IsDBNull(reader("")) Then
                    Booking.Payer_Name = String.Empty
                Else
                    Booking.Payer_Name = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    Booking.Payer_Number = String.Empty
                Else
                    Booking.Payer_Number = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    Booking.Payer_Email = String.Empty
                Else
                    Booking.Payer_Email = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    new_parcel_content = String.Empty
                Else
                    new_parcel_content = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_conphone = String.Empty
                Else
                    s_conphone = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_addr_lable = String.Empty
                Else
                    s_addr_lable = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    s_alternative_no = String.Empty
                Else
                    s_alternative_no = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_conphone = String.Empty
                Else
                    r_conphone = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_addr_lable = String.Empty
                Else
                    r_addr_lable = reader("").ToString()
                End If
                If IsDBNull(reader("")) Then
                    r_alternative_no = String.Empty
                Else
                    r_alternative_no = reader("").ToString()
                End If
            Else
                ' Only these three are cleared because the checks below test them. With no row,
                ' Booking.Pickup_City ends up empty whichever side is chosen, so the city check
                ' fires before anything is booked.
                s_city = String.Empty
                r_city = String.Empty
                account_uninc = String.Empty
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The account could not be read, so the booking stops here; Finally still closes.
            Exit Sub
        Finally
            connection.Close()
        End Try

        ' The status lookup opens its own connection after the first one has been closed, and it
        ' has the same Finally close pattern.
        statusconnstring = Application.StartupPath
        statusconnection = New OleDbConnection()
        Try
            statusconnection = New OleDbConnection("" & statusconnstring & "")
            statusconnection.Open()
            statusQueryTxt = ""
            statuscmd = New OleDbCommand(statusQueryTxt, statusconnection)
            ' OleDb binds parameters by position, not by name, so this single value fills the
            ' query's first placeholder.
            statuscmd.Parameters.AddWithValue("", TB_cnno.Text.Trim().ToUpper())
            statusreader = statuscmd.ExecuteReader(CommandBehavior.SingleRow)
            ' With no matching row, Orderno is not touched and keeps its earlier value.
            If statusreader.Read() Then
                If IsDBNull(statusreader("")) Then
                    Orderno = False
                ElseIf statusreader("").ToString().Contains("") Then
                    Orderno = True
                Else
                    Orderno = False
                End If
            End If
        Catch ex As Exception
            ' Unlike the first lookup, a failure here does not stop the booking. The checks below
            ' still run, with Orderno left as it was.
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            statusconnection.Close()
        End Try

        ' Or evaluates every operand. If any outbound option is checked, the s_ side is used.
        ' Every other case, including none checked at all, takes the r_ side, and the check near
        ' the end then refuses the case where nothing is checked.
        If Rb_outbound1.Checked Or Rb_outbound2.Checked Or Rb_outbound3.Checked Or Rb_outbound4.Checked Or Rb_outbound5.Checked Or Rb_outbound6.Checked Or Rb_outbound7.Checked Or Rb_outbound8.Checked Or Rb_outbound9.Checked Or Rb_outbound10.Checked Or Rb_outbound11.Checked Or Rb_outbound12.Checked Then
            Booking.Pickup_Company = s_coname
            Booking.Pickup_Address = s_address
            Booking.Pickup_City = s_city
            Booking.Pickup_State = s_state
            Booking.Pickup_Zip = s_zip
            Booking.Pickup_Country = s_country
            Booking.Pickup_Phone = s_phone
            Booking.Pickup_Email = s_email
            Booking.Pickup_Fax = s_fax
            Booking.Pickup_Contact_Phone = s_conphone
            Booking.Pickup_Label = s_addr_lable
            Booking.Pickup_Alternative_No = s_alternative_no
        Else
            Booking.Pickup_Company = r_coname
            Booking.Pickup_Address = r_address
            Booking.Pickup_City = r_city
            Booking.Pickup_State = r_state
            Booking.Pickup_Zip = r_zip
            Booking.Pickup_Country = r_country
            Booking.Pickup_Phone = r_phone
            Booking.Pickup_Email = r_email
            Booking.Pickup_Fax = r_fax
            Booking.Pickup_Contact_Phone = r_conphone
            Booking.Pickup_Label = r_addr_lable
            Booking.Pickup_Alternative_No = r_alternative_no
        End If

        ' Only the first failing check shows its message, so each click reports one problem and
        ' the order of these tests decides which one. Booking.Pickup_City is never Nothing at this
        ' point, because the first lookup either fills the city fields, clears them, or exits the
        ' handler on error.
        If TB_reference.Text = String.Empty Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Booking.Pickup_City.Trim() = "" Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf account_uninc = String.Empty Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not Rb_package1.Checked And Not Rb_package2.Checked And Not Rb_package3.Checked And Not Rb_package4.Checked And Not Rb_package5.Checked Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not Rb_payment1.Checked And Not Rb_payment2.Checked And Not Rb_payment3.Checked Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf TB_weight.Text.Contains("") Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf TB_weight.Text = String.Empty Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf (Rb_inbound1.Checked Or Rb_inbound2.Checked Or Rb_inbound3.Checked Or Rb_inbound4.Checked Or Rb_inbound5.Checked Or Rb_inbound6.Checked Or Rb_inbound7.Checked Or Rb_inbound8.Checked Or Rb_inbound9.Checked Or Rb_inbound10.Checked Or Rb_inbound11.Checked Or Rb_inbound12.Checked Or Rb_inbound13.Checked) And TB_cnno.Text.Trim() = String.Empty Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf (Rb_outbound1.Checked Or Rb_outbound2.Checked Or Rb_outbound3.Checked Or Rb_outbound4.Checked Or Rb_outbound5.Checked Or Rb_outbound6.Checked Or Rb_outbound7.Checked Or Rb_outbound8.Checked Or Rb_outbound9.Checked Or Rb_outbound10.Checked Or Rb_outbound11.Checked Or Rb_outbound12.Checked) And (Rb_inbound1.Checked Or Rb_inbound2.Checked Or Rb_inbound3.Checked Or Rb_inbound4.Checked Or Rb_inbound5.Checked Or Rb_inbound6.Checked Or Rb_inbound7.Checked Or Rb_inbound8.Checked Or Rb_inbound9.Checked Or Rb_inbound10.Checked Or Rb_inbound11.Checked Or Rb_inbound12.Checked Or Rb_inbound13.Checked) Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Not Rb_outbound1.Checked And Not Rb_outbound2.Checked And Not Rb_outbound3.Checked And Not Rb_outbound4.Checked And Not Rb_outbound5.Checked And Not Rb_outbound6.Checked And Not Rb_outbound7.Checked And Not Rb_outbound8.Checked And Not Rb_outbound9.Checked And Not Rb_outbound10.Checked And Not Rb_outbound11.Checked And Not Rb_outbound12.Checked And (Not Rb_inbound1.Checked And Not Rb_inbound2.Checked And Not Rb_inbound3.Checked And Not Rb_inbound4.Checked And Not Rb_inbound5.Checked And Not Rb_inbound6.Checked And Not Rb_inbound7.Checked And Not Rb_inbound8.Checked And Not Rb_inbound9.Checked And Not Rb_inbound10.Checked And Not Rb_inbound11.Checked And Not Rb_inbound12.Checked And Not Rb_inbound13.Checked) Then
            MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            c_num = TB_cnno.Text.Trim().ToUpper()
            ' RunWorkerAsync throws when the worker is already running, so a busy worker gets a
            ' message instead of a second start.
            If Check_update_button.IsBusy Then
                MessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Try
                    Check_update_button.RunWorkerAsync()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
            ' Dialog1 is shown whenever the checks pass, even when the worker was busy or failed
            ' to start.
            Dialog1.Show()
        End If
    End Sub

    ''' <summary>
    ''' The consignment number is read as typed, without surrounding spaces and in capitals.
    ''' </summary>
    Private Sub get_cnno()
        ' Writing the result back to the text box means the normalized form is also what the user
        ' sees after the click.
        TB_cnno.Text = TB_cnno.Text.Trim().ToUpper()
    End Sub
End Class
