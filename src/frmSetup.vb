' Loads one stored set of sender and "UPS" address details and box sizes from the Addresses table
' of Data.mdb, found in the application's startup folder, into the text boxes when the form loads.
' When the form closes, it fills blank fields with placeholder text, checks that the key fields of
' each address block differ from one another, and writes every box back with one UPDATE. The load
' and close handlers each open and close their own OleDb connection, so no connection stays open
' between them. The load reads only the first row, while the save has no WHERE clause and so
' writes to every row of Addresses.
Imports System.Data.OleDb
Public Class frmSetup
    ''' <summary>
    ''' Set to True at the end of the load handler, after the Finally block, so it turns True even
    ''' when the read failed and the boxes stayed empty.
    ''' </summary>
    Private hasLoaded As Boolean = False
    Sub New()
        InitializeComponent()
    End Sub
#Region "events"

    ''' <summary>
    ''' Runs on every close, and it is the only place the settings are saved. When a check below
    ''' fails, e.Cancel keeps the form open, so the fields can be mended before it closes.
    ''' </summary>
    Private Sub frmSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' When both first street lines are blank, the form closes with no placeholders, no checks
        ' and no save. If only one of them is blank, the steps below still run for both blocks.
        If txtStreet1.Text.Trim = String.Empty And txtUPSStreet1.Text.Trim = String.Empty Then
            Exit Sub
        End If

        ' Optional fields (name, company, second street line) that hold only spaces are cleared to
        ' an empty string rather than given a placeholder.
        If txtName.Text.Trim = String.Empty Then
            txtName.Text = String.Empty
        End If
        If txtCo.Text.Trim = String.Empty Then
            txtCo.Text = String.Empty
        End If
        ' Required fields that are blank get placeholder text, and that text is then saved like a
        ' real value. Every placeholder in a block differs from the others, so blank fields alone
        ' never trip the sameness checks below. For example, a blank Street1 with City "Leeds" is
        ' saved as Street1 "Line".
        If txtStreet1.Text.Trim = String.Empty Then
            txtStreet1.Text = "Line"
        End If
        If txtStreet2.Text.Trim = String.Empty Then
            txtStreet2.Text = String.Empty
        End If
        If txtCity.Text.Trim = String.Empty Then
            txtCity.Text = "Enter your city."
        End If
        If txtState.Text.Trim = String.Empty Then
            txtState.Text = "Enter your state."
        End If
        If txtZip.Text.Trim = String.Empty Then
            txtZip.Text = "Enter your zip code."
        End If
        If txtCountry.Text.Trim = String.Empty Then
            txtCountry.Text = "Country"
        End If
        ' The box weight and the three dimensions also get placeholders. Only the weight takes
        ' part in the sameness checks; length, width and height do not.
        If txtWeight.Text.Trim = String.Empty Then
            txtWeight.Text = "Enter the weight of the box here."
        End If
        If txtLength.Text.Trim = String.Empty Then
            txtLength.Text = "Enter the length of the box here."
        End If
        If txtWidth.Text.Trim = String.Empty Then
            txtWidth.Text = "Enter the width of the box here."
        End If
        If txtHeight.Text.Trim = String.Empty Then
            txtHeight.Text = "Enter the height of the box here."
        End If
        ' The second block repeats the same fill-in rules on the txtUPS boxes, using the same
        ' placeholder texts.
        If txtUPSName.Text.Trim = String.Empty Then
            txtUPSName.Text = String.Empty
        End If
        If txtUPSCo.Text.Trim = String.Empty Then
            txtUPSCo.Text = String.Empty
        End If

        If txtUPSStreet1.Text.Trim = String.Empty Then
            txtUPSStreet1.Text = "Line"
        End If
        If txtUPSStreet2.Text.Trim = String.Empty Then
            txtUPSStreet2.Text = String.Empty
        End If
        If txtUPSCity.Text.Trim = String.Empty Then
            txtUPSCity.Text = "Enter your city."
        End If
        If txtUPSState.Text.Trim = String.Empty Then
            txtUPSState.Text = "Enter your state."
        End If
        If txtUPSZip.Text.Trim = String.Empty Then
            txtUPSZip.Text = "Enter your zip code."
        End If
        If txtUPSCountry.Text.Trim = String.Empty Then
            txtUPSCountry.Text = "Country"
        End If
        If txtUPSWeight.Text.Trim = String.Empty Then
            txtUPSWeight.Text = "Enter the weight of the box here."
        End If

        If txtUPSLength.Text.Trim = String.Empty Then
            txtUPSLength.Text = "Enter the length of the box here."
        End If
        If txtUPSWidth.Text.Trim = String.Empty Then
            txtUPSWidth.Text = "Enter the width of the box here."
        End If
        If txtUPSHeight.Text.Trim = String.Empty Then
            txtUPSHeight.Text = "Enter the height of the box here."
        End If

        ' Street1, City, State, Zip, Country and Weight of the first block are compared after
        ' trimming. Across the five If blocks that follow, each field is tested against those
        ' after it, which covers all 15 pairs of the six. The first equal pair shows the message,
        ' sets e.Cancel and leaves, so nothing is saved and the form stays open. For example, City
        ' "York" and State "York" are caught by the second block.
        If txtStreet1.Text.Trim = txtCity.Text.Trim Or txtStreet1.Text.Trim = txtState.Text.Trim Or txtStreet1.Text.Trim = txtZip.Text.Trim Or txtStreet1.Text.Trim = txtCountry.Text.Trim _
            Or txtStreet1.Text.Trim = txtWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtCity.Text.Trim = txtState.Text.Trim Or txtCity.Text.Trim = txtZip.Text.Trim _
            Or txtCity.Text.Trim = txtCountry.Text.Trim Or txtCity.Text.Trim = txtWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtState.Text.Trim = txtZip.Text.Trim Or txtState.Text.Trim = txtCountry.Text.Trim _
            Or txtState.Text.Trim = txtWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtZip.Text.Trim = txtCountry.Text.Trim Or txtZip.Text.Trim = txtWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtCountry.Text.Trim = txtWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If

        ' The same 15 pairwise comparisons run over the txtUPS fields. They start only after the
        ' first block has passed every check, so the user sees at most one message per close
        ' attempt.
        If txtUPSStreet1.Text.Trim = txtUPSCity.Text.Trim Or txtUPSStreet1.Text.Trim = txtUPSState.Text.Trim Or txtUPSStreet1.Text.Trim = txtUPSZip.Text.Trim Or txtUPSStreet1.Text.Trim = txtUPSCountry.Text.Trim Or txtUPSStreet1.Text.Trim = txtUPSWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If

        If txtUPSCity.Text.Trim = txtUPSState.Text.Trim Or txtUPSCity.Text.Trim = txtUPSZip.Text.Trim Or txtUPSCity.Text.Trim = txtUPSCountry.Text.Trim Or txtUPSCity.Text.Trim = txtUPSWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtUPSState.Text.Trim = txtUPSZip.Text.Trim Or txtUPSState.Text.Trim = txtUPSCountry.Text.Trim Or txtUPSState.Text.Trim = txtUPSWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtUPSZip.Text.Trim = txtUPSCountry.Text.Trim Or txtUPSZip.Text.Trim = txtUPSWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        If txtUPSCountry.Text.Trim = txtUPSWeight.Text.Trim Then
            MessageBox.Show("Name, Company, Street1, State, Zip, and City must be different.")
            e.Cancel = True
            Exit Sub
        End If
        ' Get the path and assign it to a variable.
        Dim strRoot As String = System.Windows.Forms.Application.StartupPath()
        ' The connection is created before Try so that Finally always has an object to close, even
        ' if building the real connection throws.
        Dim objConnection As New OleDbConnection 'Setting up the Database
        Try
            ' Database connection string.
            objConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
             strRoot & "\Data.mdb;")

            objConnection.Open()
            ' OleDb matches parameters by their position, not by their names, so the AddWithValue
            ' calls below must stay in the same order as the placeholders in this statement. The
            ' Weight column takes @ULetterWeight, the value of txtWeight, which is the same column
            ' the load handler reads into txtWeight.
            Dim strSQL As String = "UPDATE Addresses set Name=@Name,Company=@Company,Street1=@Street1,Street2=@Street2,City=@City,State=@State,Zip=@Zip,Country=@Country,Weight=@ULetterWeight,ULetterLength=@ULetterLength,ULetterWidth=@ULetterWidth,ULetterHeight=@ULetterHeight,UTubeLength=@UTubeLength,UTubeWidth=@UTubeWidth,UTubeHeight=@UTubeHeight,UName=@UName,UCompany=@UCompany,UStreet1=@UStreet1,UStreet2=@UStreet2,UCity=@UCity,UState=@UState,UZip=@UZip,UCountry=@UCountry,UTubeWeight=@UTubeWeight"
            Dim objCommand As New OleDbCommand(strSQL, objConnection)
            ' Every value is sent as a trimmed string, including the weights and dimensions.
            objCommand.Parameters.AddWithValue("@Name", txtName.Text.Trim)
            objCommand.Parameters.AddWithValue("@Company", txtCo.Text.Trim)
            objCommand.Parameters.AddWithValue("@Street1", txtStreet1.Text.Trim)
            objCommand.Parameters.AddWithValue("@Street2", txtStreet2.Text.Trim)
            objCommand.Parameters.AddWithValue("@City", txtCity.Text.Trim)
            objCommand.Parameters.AddWithValue("@State", txtState.Text.Trim)
            objCommand.Parameters.AddWithValue("@Zip", txtZip.Text.Trim)
            objCommand.Parameters.AddWithValue("@Country", txtCountry.Text.Trim)
            objCommand.Parameters.AddWithValue("@ULetterWeight", txtWeight.Text.Trim)
            objCommand.Parameters.AddWithValue("@ULetterLength", txtLength.Text.Trim)
            objCommand.Parameters.AddWithValue("@ULetterWidth", txtWidth.Text.Trim)
            objCommand.Parameters.AddWithValue("@ULetterHeight", txtHeight.Text.Trim)
            ' The tube length, width and height come before UName in the statement, so they are
            ' added here, ahead of the second block's name and address, and UTubeWeight comes
            ' last.
            objCommand.Parameters.AddWithValue("@UTubeLength", txtUPSLength.Text.Trim)
            objCommand.Parameters.AddWithValue("@UTubeWidth", txtUPSWidth.Text.Trim)
            objCommand.Parameters.AddWithValue("@UTubeHeight", txtUPSHeight.Text.Trim)
            objCommand.Parameters.AddWithValue("@UName", txtUPSName.Text.Trim)
            objCommand.Parameters.AddWithValue("@UCompany", txtUPSCo.Text.Trim)
            objCommand.Parameters.AddWithValue("@UStreet1", txtUPSStreet1.Text.Trim)
            objCommand.Parameters.AddWithValue("@UStreet2", txtUPSStreet2.Text.Trim)
            objCommand.Parameters.AddWithValue("@UCity", txtUPSCity.Text.Trim)
            objCommand.Parameters.AddWithValue("@UState", txtUPSState.Text.Trim)
            objCommand.Parameters.AddWithValue("@UZip", txtUPSZip.Text.Trim)
            objCommand.Parameters.AddWithValue("@UCountry", txtUPSCountry.Text.Trim)
            objCommand.Parameters.AddWithValue("@UTubeWeight", txtUPSWeight.Text.Trim)

            ' The affected-row count is ignored. If Addresses has no rows, the update changes
            ' nothing and no message appears.
            objCommand.ExecuteNonQuery()


        Catch ex As Exception
            ' An error whose lower-cased message contains this phrase is dropped without a
            ' message; any other error is shown. In both cases e.Cancel stays False, so the form
            ' still closes even though the save failed.
            If Not ex.Message.ToLower.Contains("the oledbconnection's datasource") Then
                MessageBox.Show(ex.Message)
            End If
        Finally
            ' Close is allowed on a connection that never opened, so this runs whether or not the
            ' constructor or Open succeeded.
            objConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fills every text box from the first row of Addresses. If the table is empty, the boxes keep
    ''' whatever text they already had. Errors show a message, but the form still opens.
    ''' </summary>
    Private Sub frmSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Get the path and assign it to a variable. 
        Dim strRoot As String = System.Windows.Forms.Application.StartupPath()
        ' As in the close handler, this placeholder object lets Finally call Close even when the
        ' real constructor throws.
        Dim objConnection As New OleDbConnection
        Try
            objConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                          strRoot & "\Data.mdb;")

            objConnection.Open()

            Dim strSQL As String = "SELECT * from Addresses"

            Dim objCommand As New OleDbCommand(strSQL, objConnection)

            ' SingleRow asks the provider for just one row, and the code calls Read only once, so
            ' any further rows are never seen.
            Dim objReader As OleDbDataReader = objCommand.ExecuteReader(CommandBehavior.SingleRow)
            'This is for the Name
            If objReader.Read Then
                ' Columns are read by name, so, unlike the parameters in the save, their order
                ' here does not matter. A NULL column becomes empty text, which the close handler
                ' will later turn into a placeholder for required fields.
                If IsDBNull(objReader("Name")) Then
                    txtName.Text = String.Empty
                Else
                    txtName.Text = objReader("Name").ToString
                End If

                If IsDBNull(objReader("Company")) Then
                    txtCo.Text = String.Empty
                Else
                    txtCo.Text = objReader("Company").ToString
                End If
                If IsDBNull(objReader("Street1")) Then
                    txtStreet1.Text = String.Empty
                Else
                    txtStreet1.Text = objReader("Street1").ToString
                End If
                If IsDBNull(objReader("Street2")) Then
                    txtStreet2.Text = String.Empty
                Else
                    txtStreet2.Text = objReader("Street2").ToString
                End If
                If IsDBNull(objReader("City")) Then
                    txtCity.Text = String.Empty
                Else
                    txtCity.Text = objReader("City").ToString
                End If
                If IsDBNull(objReader("State")) Then
                    txtState.Text = String.Empty
                Else
                    txtState.Text = objReader("State").ToString
                End If
                If IsDBNull(objReader("Zip")) Then
                    txtZip.Text = String.Empty
                Else
                    txtZip.Text = objReader("Zip").ToString
                End If
                If IsDBNull(objReader("Country")) Then
                    txtCountry.Text = String.Empty
                Else
                    txtCountry.Text = objReader("Country").ToString
                End If
                ' The Weight column fills the first block's weight box, matching the column the
                ' save writes from txtWeight.
                If IsDBNull(objReader("Weight")) Then
                    txtWeight.Text = String.Empty
                Else
                    txtWeight.Text = objReader("Weight").ToString
                End If
                ' The second block's name and address come from the U-prefixed columns.
                If IsDBNull(objReader("UName")) Then
                    txtUPSName.Text = String.Empty
                Else
                    txtUPSName.Text = objReader("UName").ToString
                End If
                If IsDBNull(objReader("UCompany")) Then
                    txtUPSCo.Text = String.Empty
                Else
                    txtUPSCo.Text = objReader("UCompany").ToString
                End If
                If IsDBNull(objReader("UStreet1")) Then
                    txtUPSStreet1.Text = String.Empty
                Else
                    txtUPSStreet1.Text = objReader("UStreet1").ToString
                End If
                If IsDBNull(objReader("UStreet2")) Then
                    txtUPSStreet2.Text = String.Empty
                Else
                    txtUPSStreet2.Text = objReader("UStreet2").ToString
                End If
                If IsDBNull(objReader("UCity")) Then
                    txtUPSCity.Text = String.Empty
                Else
                    txtUPSCity.Text = objReader("UCity").ToString
                End If
                If IsDBNull(objReader("UState")) Then
                    txtUPSState.Text = String.Empty
                Else
                    txtUPSState.Text = objReader("UState").ToString
                End If
                If IsDBNull(objReader("UZip")) Then
                    txtUPSZip.Text = String.Empty
                Else
                    txtUPSZip.Text = objReader("UZip").ToString
                End If
                If IsDBNull(objReader("UCountry")) Then
                    txtUPSCountry.Text = String.Empty
                Else
                    txtUPSCountry.Text = objReader("UCountry").ToString
                End If
                ' UTubeWeight fills the second block's weight box, which the save writes back to
                ' the same column.
                If IsDBNull(objReader("UTubeWeight")) Then
                    txtUPSWeight.Text = String.Empty
                Else
                    txtUPSWeight.Text = objReader("UTubeWeight").ToString
                End If
                ' The ULetter columns fill the first block's length, width and height, and the
                ' UTube columns fill the second block's.
                If IsDBNull(objReader("ULetterLength")) Then
                    txtLength.Text = String.Empty
                Else
                    txtLength.Text = objReader("ULetterLength").ToString
                End If
                If IsDBNull(objReader("ULetterWidth")) Then
                    txtWidth.Text = String.Empty
                Else
                    txtWidth.Text = objReader("ULetterWidth").ToString
                End If
                If IsDBNull(objReader("ULetterHeight")) Then
                    txtHeight.Text = String.Empty
                Else
                    txtHeight.Text = objReader("ULetterHeight").ToString
                End If
                If IsDBNull(objReader("UTubeLength")) Then
                    txtUPSLength.Text = String.Empty
                Else
                    txtUPSLength.Text = objReader("UTubeLength").ToString
                End If
                If IsDBNull(objReader("UTubeWidth")) Then
                    txtUPSWidth.Text = String.Empty
                Else
                    txtUPSWidth.Text = objReader("UTubeWidth").ToString
                End If
                If IsDBNull(objReader("UTubeHeight")) Then
                    txtUPSHeight.Text = String.Empty
                Else
                    txtUPSHeight.Text = objReader("UTubeHeight").ToString
                End If



            End If


        Catch ex As Exception
            ' The same message filter as in the save applies. Other errors are shown with the
            ' exception's type name as the caption.
            If Not ex.Message.ToLower.Contains("the oledbconnection's datasource") Then
                MessageBox.Show(ex.Message, ex.GetType.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally

            objConnection.Close()
        End Try
        ' Reached after Finally, whether the read succeeded, found no row or failed.
        hasLoaded = True
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the default instance of frmMain, the main window, without closing this form. Settings are
    ''' saved only when this form itself closes, and TopMost keeps it above the main window.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmMain.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Closing raises FormClosing, so a close from here goes through the placeholder fill, the
        ' checks and the save, and a failed check cancels it.
        Me.Close()
    End Sub

    Private Sub txtName_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtStreet1_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtCity_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtStreet1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStreet1.TextChanged

    End Sub

#End Region
End Class
