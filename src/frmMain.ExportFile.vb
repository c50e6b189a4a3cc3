' Handles a single dropped spreadsheet file, a group of mutually exclusive image check boxes, and
' reads from and writes to an OleDb database in the application's startup folder. A dropped path
' is accepted only if its lowercased text contains an l.dw string. An accepted path is split into
' FOLDER and FILENAME, and then LoadExportNames is called. MouseNone works as the "none" choice:
' checking it clears twelve image check boxes, and checking any of those twelve clears MouseNone.
' LoadComboItems and SaveDefaults_Click build each connection the same way, placing
' Application.StartupPath between one l.dw prefix and one l.dw suffix, and close each connection
' in a Finally block.
Imports System.IO

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only in FileDragDrop, together with FOLDER and FILENAME, which are split from it.
    ''' </summary>
    Private FILEPATH As String
    Private FOLDER As String
    Private FILENAME As String

    ''' <summary>
    ''' Any exception outside the inner Try goes to the empty outer Catch and is silently dropped.
    ''' This includes a DirectCast failure when the drop data is not a String array.
    ''' </summary>
    Private Sub FileDragDrop(ByVal e As Object, ByVal D As System.Windows.Forms.DragEventArgs) Handles SpreadsheetTextBox.DragDrop
        Try
            If D.Data.GetDataPresent(System.Windows.Forms.DataFormats.FileDrop) Then
                Dim ed As String() = DirectCast(D.Data.GetData(System.Windows.Forms.DataFormats.FileDrop), String())
                ' A drop of more than one file is ignored. An empty array passes this test, but
                ' then ed(0) throws and the outer Catch swallows the exception.
                If ed.Count > 1 Then
                    Return
                Else

                    ' The path is lowercased before the Contains test, so this only matches if the
                    ' l.dw value has no uppercase letters. A path that fails the test is ignored
                    ' with no message.
                    If ed(0).ToLower.Contains(l.dw(-364706806)) Then
                        SpreadsheetTextBox.Text = ed(0)
                        Try
                            FILEPATH = SpreadsheetTextBox.Text
                            ' If the path cannot be split, the error is shown but FOLDER keeps its
                            ' previous value, and OutputFolderTextBox still receives it below.
                            FOLDER = Path.GetDirectoryName(FILEPATH)
                            FILENAME = Path.GetFileName(FILEPATH)
                            ' LoadExportNames runs only after FOLDER and FILENAME are set. Any
                            ' exception it throws is shown by the same error box as a failure to
                            ' split the path.
                            LoadExportNames()
                        Catch ex As Exception
                            MessageBox.Show(ex.Message, l.dw(-364686298), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                        OutputFolderTextBox.Text = FOLDER
                    End If
                End If
            End If
        Catch

        End Try
    End Sub
    Private Sub FileDragEnter(ByVal e As Object, ByVal D As System.Windows.Forms.DragEventArgs) Handles SpreadsheetTextBox.DragEnter

        ' Only file-drop data gets an effect other than None, and only then can the DragDrop
        ' handler run for this text box.
        If D.Data.GetDataPresent(System.Windows.Forms.DataFormats.FileDrop) Then
            D.Effect = DragDropEffects.All
        Else
            D.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub RegisterOnline_Click(sender As System.Object, e As System.EventArgs)
        ' Every occurrence of the l.dw separator is removed from MachineId before it is appended to
        ' the string passed to Process.Start.
        Process.Start(l.dw(-364683155) + AppGlobals.MachineId.Replace(l.dw(-364682653), String.Empty))
    End Sub

    ''' <summary>
    ''' This handler, like the eleven after it and Watermarkcheck_CheckedChanged, reacts only when
    ''' its own box becomes checked, so unchecking a box never changes MouseNone.
    ''' </summary>
    Private Sub MouseImg_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles MouseImg.CheckedChanged
        If MouseImg.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub BearNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BearNone.CheckedChanged
        If BearNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub BirdNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BirdNone.CheckedChanged
        If BirdNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub CatNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CatNone.CheckedChanged
        If CatNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub ClownfishNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ClownfishNone.CheckedChanged
        If ClownfishNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub Doge_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Doge.CheckedChanged
        If Doge.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub DolphinNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DolphinNone.CheckedChanged
        If DolphinNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub FishNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FishNone.CheckedChanged
        If FishNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub KittyImg_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles KittyImg.CheckedChanged
        If KittyImg.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub MonkeyNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles MonkeyNone.CheckedChanged
        If MonkeyNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    Private Sub PandaNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PandaNone.CheckedChanged
        If PandaNone.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Setting the other boxes to False fires their handlers, but those handlers only act when a
    ''' box becomes checked, so there is no loop back into this handler. BrowseBtn and LinkLabel1
    ''' stay disabled while MouseNone is checked and are enabled again as soon as anything clears
    ''' it.
    ''' </summary>
    Private Sub MouseNone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles MouseNone.CheckedChanged
        If MouseNone.Checked Then
            MouseImg.Checked = False
            BearNone.Checked = False
            BirdNone.Checked = False
            CatNone.Checked = False
            ClownfishNone.Checked = False
            Doge.Checked = False
            DolphinNone.Checked = False
            FishNone.Checked = False
            KittyImg.Checked = False
            Watermarkcheck.Checked = False
            MonkeyNone.Checked = False
            PandaNone.Checked = False
            NoneImg.Checked = True
            BrowseBtn.Enabled = False
            LinkLabel1.Enabled = False
        Else
            BrowseBtn.Enabled = True
            LinkLabel1.Enabled = True
        End If
    End Sub

    Private Sub OpenWindowOne_Click(sender As System.Object, e As System.EventArgs)
        ' My.Forms supplies the default instance, so repeated clicks show the same form object
        ' rather than new ones.
        My.Forms.aqo.Show()
    End Sub

    Private Sub OpenWindowTwo_Click(sender As System.Object, e As System.EventArgs)
        My.Forms.aqe.Show()
    End Sub

    Private Sub BrowseBtn_Click(sender As Object, e As System.EventArgs) Handles BrowseBtn.Click
        ResetRateQuote()
    End Sub

    Private Sub OpenWebPage_Click(sender As Object, e As System.EventArgs)
        Process.Start(l.dw(-364700684))
    End Sub

    Private Sub IgnoredEventOne(sender As Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Fills ComboBox5 with the first column of every row returned by the l.dw query, then selects
    ''' the first item. An open or query error is shown in a service-notification message box, and
    ''' the method then carries on with whatever rows dbDT holds.
    ''' </summary>
    Private Sub LoadComboItems()
        ' Clearing first means that calling this again replaces the items instead of appending
        ' duplicates.
        ComboBox5.Items.Clear()
        Dim AppPath As String = Application.StartupPath
        Dim dbConn As New OleDb.OleDbConnection
        Dim checkList As New ArrayList
        Dim dbDT As New DataTable

        Try

            dbConn = New OleDb.OleDbConnection(l.dw(-364682891) + AppPath + l.dw(-364682935))
            dbConn.Open()

            Dim dbComm As OleDb.OleDbCommand

            Dim cmdSelect As String = l.dw(-364700731)
            dbComm = New OleDb.OleDbCommand(cmdSelect, dbConn)

            Try
                Dim dbda As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(dbComm)
                dbda.Fill(dbDT)

            Catch ex As Exception
                Throw ex
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, l.dw(-364679517), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
        Finally
            ' dbConn starts as a new unopened connection, so Close here also runs when the
            ' connection string or Open fails.
            dbConn.Close()
        End Try

        If dbDT.Rows.Count = 0 Then

        Else

            For Each row As DataRow In dbDT.Rows
                ' Values pass through checkList and ToString, so a DBNull in the first column
                ' becomes an empty-string item.
                checkList.Add(row(0))
            Next

            For i As Integer = 0 To checkList.Count - 1
                ComboBox5.Items.Add(checkList.Item(i).ToString)
            Next

            ' Index 0 exists here because the zero-row case took the empty branch above.
            ComboBox5.SelectedItem = ComboBox5.Items(0)
        End If
    End Sub
    Private Sub Watermarkcheck_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Watermarkcheck.CheckedChanged
        If Watermarkcheck.Checked Then
            MouseNone.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Shows its message first, then runs two parameterized commands, each on its own connection,
    ''' and finally closes the form. If the first command throws, the exception is rethrown after
    ''' its connection closes, so the second command and Me.Close are both skipped.
    ''' </summary>
    Private Sub SaveDefaults_Click(sender As System.Object, e As System.EventArgs)
        MessageBox.Show(l.dw(-364700775), l.dw(-364679363), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)

        Dim AppPath As String = Application.StartupPath
        Dim dbConn As New OleDb.OleDbConnection
        Dim cmdCreate As OleDb.OleDbCommand

        Try
            dbConn = New OleDb.OleDbConnection(l.dw(-364682891) + AppPath + l.dw(-364682935))
            dbConn.Open()

            Dim cmdSelect As String = l.dw(-364700886)
            cmdCreate = New OleDb.OleDbCommand(cmdSelect, dbConn)
            ' OleDb parameters are bound by position, not by name, so the order of these
            ' AddWithValue calls must match the order of the placeholders in the l.dw command
            ' text.
            cmdCreate.Parameters.AddWithValue(l.dw(-364700972), l.dw(-364700987))
            cmdCreate.Parameters.AddWithValue(l.dw(-364701003), l.dw(-364701022))

            cmdCreate.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            dbConn.Close()
        End Try

        Dim dbConn_2 As New OleDb.OleDbConnection
        Dim cmdCreate2 As OleDb.OleDbCommand

        Try
            dbConn_2 = New OleDb.OleDbConnection(l.dw(-364682891) + AppPath + l.dw(-364682935))
            dbConn_2.Open()

            Dim cmdSelect As String = l.dw(-364701035)
            cmdCreate2 = New OleDb.OleDbCommand(cmdSelect, dbConn_2)
            cmdCreate2.Parameters.AddWithValue(l.dw(-364695903), l.dw(-364701095))
            ' DateTime.Now.ToString formats with the current culture, so the stored text depends
            ' on the machine's regional settings.
            cmdCreate2.Parameters.AddWithValue(l.dw(-364701118), DateTime.Now.ToString)

            cmdCreate2.ExecuteNonQuery()
        Catch ex As Exception
            Throw ex
        Finally
            dbConn_2.Close()
        End Try

        Me.Close()
    End Sub

    Private Sub IgnoredEventTwo(sender As Object, e As System.EventArgs)
    End Sub

    Private Sub NormalMover_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NormalMover.CheckedChanged
        ' Only one direction is handled: checking NormalMover clears WatermarkChecker.
        If NormalMover.Checked Then
            WatermarkChecker.Checked = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.EventArgs) Handles LinkLabel1.LinkClicked
        ' LinkLabel1 is disabled while MouseNone is checked, so this form can only be opened after
        ' MouseNone is cleared.
        My.Forms.apy.Show()
    End Sub
End Class
