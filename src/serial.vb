' Validates a registration key typed into txtSerial. On success it stores an encrypted date in the
' current user's registry, saves the key in the application's database, and restarts the
' application. The key must start and end with the same one-character l.dw marker. The text
' between the markers is decrypted by Crypto.Cipher using fixed parameters and split into a
' twelve-character machine part and a date part. The machine part, regrouped with the l.dw
' separator, is compared against AppGlobals.MachineId before anything is written.
Imports Microsoft.Win32
Imports System.Management

Public Class serial

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The trimmed text is written back so that the marker checks below do not see leading or
        ' trailing spaces.
        txtSerial.Text = txtSerial.Text.Trim
        If txtSerial.Text.Length < 1 Then
            MessageBox.Show("Please enter registration keyword.")
            Exit Sub
        End If
        If txtSerial.Text.Substring(0, 1).ToString = l.dw(-364682476) Then
            If txtSerial.Text.Substring(txtSerial.Text.Length - 1, 1).ToString = l.dw(-364682476) Then
                ' Length - 2 removes both markers. For example, a 10-character key yields 8
                ' characters starting at index 1.
                Dim EncodedSerial As String = txtSerial.Text.Substring(1, txtSerial.Text.Length - 2)
                Dim sharedCover As String = l.dw(-364682554)
                Dim sharedRune As String = l.dw(-364682571)
                Dim sharedGrail As String = l.dw(-364682562)
                ' Encrypt below receives the same six values, so decryption and encryption here
                ' share one parameter set.
                Dim sharedPotion As Integer = 7
                Dim sharedStaff As String = l.dw(-364682581)
                Dim sharedRecipe As Integer = 128

                Dim SHORT_key As String = String.Empty
                Try
                    SHORT_key = Crypto.Cipher.Decrypt(EncodedSerial, sharedCover, sharedRune, sharedGrail, sharedPotion, sharedStaff, sharedRecipe)
                Catch
                    MessageBox.Show("Registration keyword is invalid.")
                    Exit Sub
                End Try

                Dim DateFoundBoy As DateTime
                Dim TrimTheDate As String = String.Empty
                Dim LengthOfDate As Integer = 0

                Dim LongTime As String = String.Empty
                Try
                    ' Worked example: a 23-character plain text loses its last character, leaving
                    ' 22. The first 12 become TrimTheDate, and the 10 characters from index 12 are
                    ' converted to a DateTime using the current culture.
                    Dim TrimDate As String = SHORT_key.Substring(0, SHORT_key.Length - 1)
                    TrimTheDate = TrimDate.Substring(0, 12)
                    LengthOfDate = TrimDate.Length - 12
                    Dim TrimTheTime As DateTime = TrimDate.Substring(12, LengthOfDate)
                    ' Round-tripping through ToShortDateString keeps only the date and drops any
                    ' time of day.
                    DateFoundBoy = TrimTheTime.ToShortDateString
                    ' Three four-character groups joined by the separator give 14 characters when
                    ' the separator is one character. The offsets 0, 5 and 10 below depend on
                    ' that.
                    LongTime = TrimTheDate.Substring(0, 4) + l.dw(-364682653) + TrimTheDate.Substring(4, 4) + l.dw(-364682653) + TrimTheDate.Substring(8, 4)
                Catch
                    MessageBox.Show("Registration keyword is invalid")
                    Exit Sub
                End Try

                ' The key is accepted when the whole value matches AppGlobals.MachineId or when any two of the
                ' three groups match.
                If LongTime = AppGlobals.MachineId Then

                Else
                    ' These Substring calls expect MachineId to have at least 14 characters, like
                    ' the joined LongTime.
                    If LongTime.Substring(0, 4) = AppGlobals.MachineId.Substring(0, 4) And LongTime.Substring(5, 4) = AppGlobals.MachineId.Substring(5, 4) Then

                    Else
                        If LongTime.Substring(0, 4) = AppGlobals.MachineId.Substring(0, 4) And LongTime.Substring(10, 4) = AppGlobals.MachineId.Substring(10, 4) Then

                        Else
                            If LongTime.Substring(5, 4) = AppGlobals.MachineId.Substring(5, 4) And LongTime.Substring(10, 4) = AppGlobals.MachineId.Substring(10, 4) Then

                            Else
                                MessageBox.Show("Registration keyword is invalid")
                                Exit Sub
                            End If
                        End If
                    End If
                End If

                ' Only the encrypted short date goes to the registry. The key text between the
                ' markers is what gets stored in the database.
                My.Computer.Registry.CurrentUser.CreateSubKey(l.dw(-364682845))
                Dim AllThings As String = Crypto.Cipher.Encrypt(DateFoundBoy.ToShortDateString, sharedCover, sharedRune, sharedGrail, sharedPotion, sharedStaff, sharedRecipe)
                My.Computer.Registry.SetValue(l.dw(-364682835), l.dw(-364682871), AllThings)

                Dim AppPath As String = Application.StartupPath
                Dim dbConn As New OleDb.OleDbConnection
                Dim cmdLOL As OleDb.OleDbCommand

                Try
                    dbConn = New OleDb.OleDbConnection(l.dw(-364682891) + AppPath + l.dw(-364682935))
                    dbConn.Open()

                    Dim cmdSelect As String = l.dw(-364683003)
                    cmdLOL = New OleDb.OleDbCommand(cmdSelect, dbConn)

                    cmdLOL.Parameters.AddWithValue(l.dw(-364683047), EncodedSerial)
                    cmdLOL.ExecuteNonQuery()
                Catch ex As Exception
                    MessageBox.Show(ex.Message.ToString)
                Finally
                    dbConn.Close()
                End Try


                ' This message and Application.Restart run even if the database write failed,
                ' because that failure is only shown, not rethrown.
                MessageBox.Show(l.dw(-364683068) + DateFoundBoy.ToShortDateString + l.dw(-364683129))
                Application.Restart()

            Else
                ' A key missing either marker gets this same l.dw message from both branches.
                MessageBox.Show(l.dw(-364682468))
            End If
        Else
            MessageBox.Show(l.dw(-364682468))
        End If


    End Sub

End Class
