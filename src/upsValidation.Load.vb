' Fills the UPS validation form from the first customer record in a local Access database as the
' form loads. The load handler first sets fixed defaults. It then opens an OLE DB connection,
' reads a single row of tbl_customer and copies each column into a text box, a combo box or a form
' field, turning database nulls into empty strings for every column except ups_pref. The
' connection is closed in a Finally block whether or not the read succeeds, and any error is
' reported in a message box instead of stopping the load. After the read, the full state name held
' in the state field is turned into a short code and selected in the state combo box.
Imports System.Data.OleDb

Partial Public Class upsValidation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole read and region selection run once, when the form opens.
    ''' </summary>
    Private Sub upsValidation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-- Populate Unit Weight combo with Pounds
        unitWeightComboBox.SelectedItem = "Pounds"

        '-- Turn off always on top
        My.Forms.AlwaysOnTop.TopMost = False

        ' cmd, rtn and rdr are declared outside the Try but are only assigned and used inside it.
        ' Once the Try ends nothing reads them again, so the row must be fully copied into
        ' controls and fields before the Try finishes.
        Dim cmd As OleDbCommand
        Dim rtn As String
        Dim rdr As OleDbDataReader

        '-- Path and extension of database
        Dim p As String = Application.StartupPath

        '-- Connect the database
        Dim connection As New OleDbConnection

        ' The connection was already created without a connection string before this Try. If
        ' building the real connection below throws, connection still refers to an object, so the
        ' Close in the Finally block does not fail on Nothing. Every step from here to the last
        ' column read shares one handler, so an error at any point skips all the reads after it.
        Try
            '-- Path and extension of database
            connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & p & "\elnolin.mdb")
            ' The database file must be elnolin.mdb in Application.StartupPath. The Jet 4.0 OLE
            ' DB provider exists only for 32-bit processes, so under a 64-bit process Open fails
            ' and the error goes to the message box below.
            connection.Open()

            '-- Fetch data from the database
            rtn = "SELECT * FROM tbl_customer"

            ' The query has no WHERE or ORDER BY, so which customer row comes first is left to the
            ' database. With CommandBehavior.SingleRow and the single Read below, only that first
            ' row is ever used. The reads below look up every column by name, so column order in
            ' the table does not matter, but each named column must exist or the lookup throws and
            ' control jumps to the Catch.
            cmd = New OleDbCommand(rtn, connection)

            '-- Execute reader
            rdr = cmd.ExecuteReader(CommandBehavior.SingleRow)

            '-- Read command, if true fetch data and display
            If rdr.Read Then

                '-- Shipper --

                '-- Shipper Company
                If Not IsDBNull(rdr("company")) Then
                    ' Assigned without ToString, so the Object from the reader is converted to the
                    ' box's string on assignment, which Visual Basic allows only with Option
                    ' Strict Off. If the table has no rows, Read returns False and neither this
                    ' box nor any field below is touched, so they all keep the values they had
                    ' before the load.
                    companyTextBox.Text = rdr("company")
                Else
                    ' A null company leaves the box empty.
                    companyTextBox.Text = String.Empty
                End If

                '-- Shipper Street Address
                If Not IsDBNull(rdr("address1")) Then
                    ' address1 is stored in a form field and is not shown in a control by this
                    ' handler. Like company, it is converted implicitly from Object rather than
                    ' through ToString as the later columns are.
                    Me.streetAddress = rdr("address1")
                Else
                    ' A null address1 becomes String.Empty rather than Nothing. Every Else branch
                    ' below follows the same empty-string rule.
                    Me.streetAddress = String.Empty
                End If

                '-- Shipper Apt / Unit
                If Not IsDBNull(rdr("address2")) Then
                    ' ToString on a non-null value turns any column type into text, e.g. a numeric
                    ' 12 becomes "12".
                    Me.aptUnit = rdr("address2").ToString
                Else
                    Me.aptUnit = String.Empty
                End If

                '-- Shipper City
                If Not IsDBNull(rdr("city")) Then
                    Me.city = rdr("city").ToString
                Else
                    Me.city = String.Empty
                End If

                '-- Shipper State / Province
                If Not IsDBNull(rdr("state")) Then
                    ' The state column is read twice: here into stateProv and again further down
                    ' into state. Both get the same text from the same row, but only state drives
                    ' the combo selection after the Try, so changing one of these reads does not
                    ' change the other.
                    Me.stateProv = rdr("state").ToString
                Else
                    Me.stateProv = String.Empty
                End If

                '-- Service
                If Not IsDBNull(rdr("ups_pref")) Then
                    ' ToUpper makes the combo text upper case whatever case the column holds, e.g.
                    ' "ground" becomes "GROUND". There is no Else here, so a null ups_pref leaves
                    ' the service combo's current text as it is instead of clearing it.
                    serviceComboBox.Text = rdr("ups_pref").ToString.ToUpper
                End If

                '-- Shipper Postal Code
                If Not IsDBNull(rdr("postal_code")) Then
                    ' postal_code goes through ToString, so a code held in a numeric column comes
                    ' through as its digits only. Leading zeros are already gone in such a column:
                    ' 02134 stored as 2134 gives "2134".
                    Me.postalCode = rdr("postal_code").ToString
                Else
                    Me.postalCode = String.Empty
                End If

                '-- Telephone
                If Not IsDBNull(rdr("telephone")) Then
                    ' telephone is copied as stored with no reformatting, so digits, dashes and
                    ' spaces all pass through unchanged.
                    Me.telephone = rdr("telephone").ToString
                Else
                    Me.telephone = String.Empty
                End If

                '-- Company Type
                If Not IsDBNull(rdr("c_type")) Then
                    ' c_type is kept as raw text with no mapping, trimming or check against
                    ' allowed values; whatever the column holds, spaces included, becomes
                    ' companyType.
                    Me.companyType = rdr("c_type").ToString
                Else
                    Me.companyType = String.Empty
                End If

                '-- State
                If Not IsDBNull(rdr("state")) Then
                    ' This second read of the state column feeds the long chain of comparisons
                    ' after the Try. The value is taken as stored, without trimming, so "Texas "
                    ' with a trailing space would not match the "Texas" test.
                    Me.state = rdr("state").ToString
                Else
                    ' A null state gives String.Empty, which matches none of the names below, so
                    ' the state combo keeps its existing selection.
                    Me.state = String.Empty
                End If

                '-- Shipment Type
                If Not IsDBNull(rdr("s_type")) Then
                    Me.shipmentType = rdr("s_type").ToString
                Else
                    Me.shipmentType = String.Empty
                End If

                '-- Unit Weight
                If Not IsDBNull(rdr("unit")) Then
                    ' unit is read into unitWeight only. The unit weight combo was already set to
                    ' Pounds before the read, and this column does not change that selection here.
                    Me.unitWeight = rdr("unit").ToString
                Else
                    Me.unitWeight = String.Empty
                End If

                '-- Shipper's ups account
                If Not IsDBNull(rdr("ups_account")) Then
                    ' ups_account is read into a field only and is not shown in a control by this
                    ' handler.
                    Me.upsAccount = rdr("ups_account").ToString
                Else
                    Me.upsAccount = String.Empty
                End If

                '-- Additional Address
                If Not IsDBNull(rdr("additional_id")) Then
                    ' additional_id is the last column read. If an earlier lookup throws, for
                    ' example because the unit column is missing, then unitWeight, upsAccount and
                    ' additionalId are never assigned and keep their previous values, while the
                    ' fields read before it hold new ones.
                    Me.additionalId = rdr("additional_id").ToString
                Else
                    Me.additionalId = String.Empty
                End If

            End If

        Catch ex As Exception
            ' Only the exception's Message text is shown; its type and stack trace are dropped.
            ' Execution continues after the Finally, so the state selection still runs with
            ' whatever state held before or during the failed read.
            Dim result As String = ex.Message
            ' ServiceNotification shows the box on the active desktop with no owner window, so it
            ' is not tied to this form. MessageBox.Show blocks until OK is pressed, and then the
            ' load resumes.
            MessageBox.Show(result, "Error Resolved!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
        Finally
            ' Runs after both the normal path and the Catch, so the database file is released
            ' before the state lookup. Close on a connection that never opened does nothing and
            ' does not throw.
            connection.Close()
        End Try

        '-- Populate State
        If Me.state = "Alabama" Then
            ' Each test below is a separate If, not an ElseIf, so every comparison runs even after
            ' a match. Because the names are distinct, at most one matches and the order of the
            ' tests does not change the outcome. For example, state = "Alabama" selects "AL" and
            ' all later tests fail.
            stateComboBox.SelectedItem = "AL"
        End If

        '-- Populate State
        If Me.state = "Alaska" Then
            stateComboBox.SelectedItem = "AK"
        End If

        '-- Populate State
        If Me.state = "Arizona" Then
            stateComboBox.SelectedItem = "AZ"
        End If

        '-- Populate State
        If Me.state = "Arkansas" Then
            stateComboBox.SelectedItem = "AR"
        End If

        '-- Populate State
        If Me.state = "California" Then
            stateComboBox.SelectedItem = "CA"
        End If

        '-- Populate State
        If Me.state = "Colorado" Then
            stateComboBox.SelectedItem = "CO"
        End If

        '-- Populate State
        If Me.state = "Connecticut" Then
            stateComboBox.SelectedItem = "CT"
        End If

        '-- Populate State
        If Me.state = "Delaware" Then
            stateComboBox.SelectedItem = "DE"
        End If

        '-- Populate State
        If Me.state = "District of Columbia" Then
            ' District of Columbia sits in the alphabetical run with the states and maps to "DC".
            ' The comparison needs the full name exactly as written, so a stored "Washington DC"
            ' would match neither this test nor the "Washington" one.
            stateComboBox.SelectedItem = "DC"
        End If

        '-- Populate State
        If Me.state = "Florida" Then
            ' SelectedItem picks the list entry equal to the code string, so the state combo's
            ' items have to hold these codes themselves, not the full names.
            stateComboBox.SelectedItem = "FL"
        End If

        '-- Populate State
        If Me.state = "Georgia" Then
            stateComboBox.SelectedItem = "GA"
        End If

        '-- Populate State
        If Me.state = "Hawaii" Then
            stateComboBox.SelectedItem = "HI"
        End If

        '-- Populate State
        If Me.state = "Idaho" Then
            stateComboBox.SelectedItem = "ID"
        End If

        '-- Populate State
        If Me.state = "Illinois" Then
            stateComboBox.SelectedItem = "IL"
        End If

        '-- Populate State
        If Me.state = "Indiana" Then
            stateComboBox.SelectedItem = "IN"
        End If

        '-- Populate State
        If Me.state = "Iowa" Then
            stateComboBox.SelectedItem = "IA"
        End If

        '-- Populate State
        If Me.state = "Kansas" Then
            stateComboBox.SelectedItem = "KS"
        End If

        '-- Populate State
        If Me.state = "Kentucky" Then
            stateComboBox.SelectedItem = "KY"
        End If

        '-- Populate State
        If Me.state = "Louisiana" Then
            stateComboBox.SelectedItem = "LA"
        End If

        '-- Populate State
        If Me.state = "Maine" Then
            stateComboBox.SelectedItem = "ME"
        End If

        '-- Populate State
        If Me.state = "Maryland" Then
            stateComboBox.SelectedItem = "MD"
        End If

        '-- Populate State
        If Me.state = "Massachusetts" Then
            stateComboBox.SelectedItem = "MA"
        End If

        '-- Populate State
        If Me.state = "Michigan" Then
            stateComboBox.SelectedItem = "MI"
        End If

        '-- Populate State
        If Me.state = "Minnesota" Then
            stateComboBox.SelectedItem = "MN"
        End If

        '-- Populate State
        If Me.state = "Mississippi" Then
            stateComboBox.SelectedItem = "MS"
        End If

        '-- Populate State
        If Me.state = "Missouri" Then
            stateComboBox.SelectedItem = "MO"
        End If

        '-- Populate State
        If Me.state = "Montana" Then
            stateComboBox.SelectedItem = "MT"
        End If

        '-- Populate State
        If Me.state = "Nebraska" Then
            stateComboBox.SelectedItem = "NE"
        End If

        '-- Populate State
        If Me.state = "Nevada" Then
            stateComboBox.SelectedItem = "NV"
        End If

        '-- Populate State
        If Me.state = "New Hampshire" Then
            stateComboBox.SelectedItem = "NH"
        End If

        '-- Populate State
        If Me.state = "New Jersey" Then
            stateComboBox.SelectedItem = "NJ"
        End If

        '-- Populate State
        If Me.state = "New Mexico" Then
            stateComboBox.SelectedItem = "NM"
        End If

        '-- Populate State
        If Me.state = "New York" Then
            ' Multi-word names such as "New York" compare as whole strings, including the single
            ' inner space. "New  York" with two spaces, or "NY" stored directly in the column,
            ' would fall through every test.
            stateComboBox.SelectedItem = "NY"
        End If

        '-- Populate State
        If Me.state = "North Carolina" Then
            stateComboBox.SelectedItem = "NC"
        End If

        '-- Populate State
        If Me.state = "North Dakota" Then
            stateComboBox.SelectedItem = "ND"
        End If

        '-- Populate State
        If Me.state = "Ohio" Then
            stateComboBox.SelectedItem = "OH"
        End If

        '-- Populate State
        If Me.state = "Oklahoma" Then
            stateComboBox.SelectedItem = "OK"
        End If

        '-- Populate State
        If Me.state = "Oregon" Then
            stateComboBox.SelectedItem = "OR"
        End If

        '-- Populate State
        If Me.state = "Pennsylvania" Then
            stateComboBox.SelectedItem = "PA"
        End If

        '-- Populate State
        If Me.state = "Rhode Island" Then
            stateComboBox.SelectedItem = "RI"
        End If

        '-- Populate State
        If Me.state = "South Carolina" Then
            stateComboBox.SelectedItem = "SC"
        End If

        '-- Populate State
        If Me.state = "South Dakota" Then
            stateComboBox.SelectedItem = "SD"
        End If

        '-- Populate State
        If Me.state = "Tennessee" Then
            stateComboBox.SelectedItem = "TN"
        End If

        '-- Populate State
        If Me.state = "Texas" Then
            ' If state was never assigned because the table was empty, Visual Basic's string
            ' equality treats Nothing like an empty string. No test throws, none matches, and the
            ' combo keeps its selection.
            stateComboBox.SelectedItem = "TX"
        End If

        '-- Populate State
        If Me.state = "Utah" Then
            stateComboBox.SelectedItem = "UT"
        End If

        '-- Populate State
        If Me.state = "Vermont" Then
            stateComboBox.SelectedItem = "VT"
        End If

        '-- Populate State
        If Me.state = "Virginia" Then
            stateComboBox.SelectedItem = "VA"
        End If

        '-- Populate State
        If Me.state = "Washington" Then
            stateComboBox.SelectedItem = "WA"
        End If

        '-- Populate State
        If Me.state = "West Virginia" Then
            stateComboBox.SelectedItem = "WV"
        End If

        '-- Populate State
        If Me.state = "Wisconsin" Then
            stateComboBox.SelectedItem = "WI"
        End If

        '-- Populate State
        If Me.state = "Wyoming" Then
            ' Wyoming closes the 51 entries with real names. From the next test on, the names
            ' switch to a numbered form.
            stateComboBox.SelectedItem = "WY"
        End If

        '-- Populate State
        If Me.state = "State 52" Then
            ' From here the names follow one pattern: "State N" maps to "S" followed by the same
            ' N. Numbering starts at 52, right after the 51 named entries, so N equals the entry's
            ' position in the chain. For example, "State 52" selects "S52".
            stateComboBox.SelectedItem = "S52"
        End If

        '-- Populate State
        If Me.state = "State 53" Then
            stateComboBox.SelectedItem = "S53"
        End If

        '-- Populate State
        If Me.state = "State 54" Then
            stateComboBox.SelectedItem = "S54"
        End If

        '-- Populate State
        If Me.state = "State 55" Then
            stateComboBox.SelectedItem = "S55"
        End If

        '-- Populate State
        If Me.state = "State 56" Then
            stateComboBox.SelectedItem = "S56"
        End If

        '-- Populate State
        If Me.state = "State 57" Then
            stateComboBox.SelectedItem = "S57"
        End If

        '-- Populate State
        If Me.state = "State 58" Then
            stateComboBox.SelectedItem = "S58"
        End If

        '-- Populate State
        If Me.state = "State 59" Then
            stateComboBox.SelectedItem = "S59"
        End If

        '-- Populate State
        If Me.state = "State 60" Then
            ' The number is part of the string and is not parsed. "State 60" matches, but "State
            ' 060" or "State60" do not, and "State 6" matches no test at all because the numbering
            ' starts at 52.
            stateComboBox.SelectedItem = "S60"
        End If

        '-- Populate State
        If Me.state = "State 61" Then
            stateComboBox.SelectedItem = "S61"
        End If

        '-- Populate State
        If Me.state = "State 62" Then
            stateComboBox.SelectedItem = "S62"
        End If

        '-- Populate State
        If Me.state = "State 63" Then
            stateComboBox.SelectedItem = "S63"
        End If

        '-- Populate State
        If Me.state = "State 64" Then
            stateComboBox.SelectedItem = "S64"
        End If

        '-- Populate State
        If Me.state = "State 65" Then
            stateComboBox.SelectedItem = "S65"
        End If

        '-- Populate State
        If Me.state = "State 66" Then
            stateComboBox.SelectedItem = "S66"
        End If

        '-- Populate State
        If Me.state = "State 67" Then
            stateComboBox.SelectedItem = "S67"
        End If

        '-- Populate State
        If Me.state = "State 68" Then
            stateComboBox.SelectedItem = "S68"
        End If

        '-- Populate State
        If Me.state = "State 69" Then
            stateComboBox.SelectedItem = "S69"
        End If

        '-- Populate State
        If Me.state = "State 70" Then
            stateComboBox.SelectedItem = "S70"
        End If

        '-- Populate State
        If Me.state = "State 71" Then
            stateComboBox.SelectedItem = "S71"
        End If

        '-- Populate State
        If Me.state = "State 72" Then
            stateComboBox.SelectedItem = "S72"
        End If

        '-- Populate State
        If Me.state = "State 73" Then
            stateComboBox.SelectedItem = "S73"
        End If

        '-- Populate State
        If Me.state = "State 74" Then
            stateComboBox.SelectedItem = "S74"
        End If

        '-- Populate State
        If Me.state = "State 75" Then
            stateComboBox.SelectedItem = "S75"
        End If

        '-- Populate State
        If Me.state = "State 76" Then
            stateComboBox.SelectedItem = "S76"
        End If

        '-- Populate State
        If Me.state = "State 77" Then
            stateComboBox.SelectedItem = "S77"
        End If

        '-- Populate State
        If Me.state = "State 78" Then
            stateComboBox.SelectedItem = "S78"
        End If

        '-- Populate State
        If Me.state = "State 79" Then
            stateComboBox.SelectedItem = "S79"
        End If

        '-- Populate State
        If Me.state = "State 80" Then
            ' The match against the combo's items uses string equality, which is case-sensitive,
            ' so "S80" and "s80" count as different entries.
            stateComboBox.SelectedItem = "S80"
        End If

        '-- Populate State
        If Me.state = "State 81" Then
            stateComboBox.SelectedItem = "S81"
        End If

        '-- Populate State
        If Me.state = "State 82" Then
            stateComboBox.SelectedItem = "S82"
        End If

        '-- Populate State
        If Me.state = "State 83" Then
            stateComboBox.SelectedItem = "S83"
        End If

        '-- Populate State
        If Me.state = "State 84" Then
            stateComboBox.SelectedItem = "S84"
        End If

        '-- Populate State
        If Me.state = "State 85" Then
            stateComboBox.SelectedItem = "S85"
        End If

        '-- Populate State
        If Me.state = "State 86" Then
            stateComboBox.SelectedItem = "S86"
        End If

        '-- Populate State
        If Me.state = "State 87" Then
            stateComboBox.SelectedItem = "S87"
        End If

        '-- Populate State
        If Me.state = "State 88" Then
            stateComboBox.SelectedItem = "S88"
        End If

        '-- Populate State
        If Me.state = "State 89" Then
            stateComboBox.SelectedItem = "S89"
        End If

        '-- Populate State
        If Me.state = "State 90" Then
            stateComboBox.SelectedItem = "S90"
        End If

        '-- Populate State
        If Me.state = "State 91" Then
            stateComboBox.SelectedItem = "S91"
        End If

        '-- Populate State
        If Me.state = "State 92" Then
            stateComboBox.SelectedItem = "S92"
        End If

        '-- Populate State
        If Me.state = "State 93" Then
            stateComboBox.SelectedItem = "S93"
        End If

        '-- Populate State
        If Me.state = "State 94" Then
            stateComboBox.SelectedItem = "S94"
        End If

        '-- Populate State
        If Me.state = "State 95" Then
            stateComboBox.SelectedItem = "S95"
        End If

        '-- Populate State
        If Me.state = "State 96" Then
            stateComboBox.SelectedItem = "S96"
        End If

        '-- Populate State
        If Me.state = "State 97" Then
            stateComboBox.SelectedItem = "S97"
        End If

        '-- Populate State
        If Me.state = "State 98" Then
            stateComboBox.SelectedItem = "S98"
        End If

        '-- Populate State
        If Me.state = "State 99" Then
            stateComboBox.SelectedItem = "S99"
        End If

        '-- Populate State
        If Me.state = "State 100" Then
            ' At 100 the number reaches three digits and the code grows to four characters, e.g.
            ' "State 100" gives "S100". Nothing here limits the code's length, so the combo's
            ' items must carry the same longer codes.
            stateComboBox.SelectedItem = "S100"
        End If

        '-- Populate State
        If Me.state = "State 101" Then
            stateComboBox.SelectedItem = "S101"
        End If

        '-- Populate State
        If Me.state = "State 102" Then
            stateComboBox.SelectedItem = "S102"
        End If

        '-- Populate State
        If Me.state = "State 103" Then
            stateComboBox.SelectedItem = "S103"
        End If

        '-- Populate State
        If Me.state = "State 104" Then
            stateComboBox.SelectedItem = "S104"
        End If

        '-- Populate State
        If Me.state = "State 105" Then
            stateComboBox.SelectedItem = "S105"
        End If

        '-- Populate State
        If Me.state = "State 106" Then
            stateComboBox.SelectedItem = "S106"
        End If

        '-- Populate State
        If Me.state = "State 107" Then
            stateComboBox.SelectedItem = "S107"
        End If

        '-- Populate State
        If Me.state = "State 108" Then
            stateComboBox.SelectedItem = "S108"
        End If

        '-- Populate State
        If Me.state = "State 109" Then
            stateComboBox.SelectedItem = "S109"
        End If

        '-- Populate State
        If Me.state = "State 110" Then
            stateComboBox.SelectedItem = "S110"
        End If

        '-- Populate State
        If Me.state = "State 111" Then
            stateComboBox.SelectedItem = "S111"
        End If

        '-- Populate State
        If Me.state = "State 112" Then
            stateComboBox.SelectedItem = "S112"
        End If

        '-- Populate State
        If Me.state = "State 113" Then
            stateComboBox.SelectedItem = "S113"
        End If

        '-- Populate State
        If Me.state = "State 114" Then
            stateComboBox.SelectedItem = "S114"
        End If

        '-- Populate State
        If Me.state = "State 115" Then
            stateComboBox.SelectedItem = "S115"
        End If

        '-- Populate State
        If Me.state = "State 116" Then
            stateComboBox.SelectedItem = "S116"
        End If

        '-- Populate State
        If Me.state = "State 117" Then
            stateComboBox.SelectedItem = "S117"
        End If

        '-- Populate State
        If Me.state = "State 118" Then
            stateComboBox.SelectedItem = "S118"
        End If

        '-- Populate State
        If Me.state = "State 119" Then
            stateComboBox.SelectedItem = "S119"
        End If

        '-- Populate State
        If Me.state = "State 120" Then
            stateComboBox.SelectedItem = "S120"
        End If

        '-- Populate State
        If Me.state = "State 121" Then
            stateComboBox.SelectedItem = "S121"
        End If

        '-- Populate State
        If Me.state = "State 122" Then
            stateComboBox.SelectedItem = "S122"
        End If

        '-- Populate State
        If Me.state = "State 123" Then
            stateComboBox.SelectedItem = "S123"
        End If

        '-- Populate State
        If Me.state = "State 124" Then
            stateComboBox.SelectedItem = "S124"
        End If

        '-- Populate State
        If Me.state = "State 125" Then
            stateComboBox.SelectedItem = "S125"
        End If

        '-- Populate State
        If Me.state = "State 126" Then
            stateComboBox.SelectedItem = "S126"
        End If

        '-- Populate State
        If Me.state = "State 127" Then
            stateComboBox.SelectedItem = "S127"
        End If

        '-- Populate State
        If Me.state = "State 128" Then
            stateComboBox.SelectedItem = "S128"
        End If

        '-- Populate State
        If Me.state = "State 129" Then
            stateComboBox.SelectedItem = "S129"
        End If

        '-- Populate State
        If Me.state = "State 130" Then
            ' Adding an entry means adding both a test here and the matching code to the combo's
            ' item list. A test whose code is missing from the list cannot select a matching
            ' entry.
            stateComboBox.SelectedItem = "S130"
        End If

        '-- Populate State
        If Me.state = "State 131" Then
            stateComboBox.SelectedItem = "S131"
        End If

        '-- Populate State
        If Me.state = "State 132" Then
            stateComboBox.SelectedItem = "S132"
        End If

        '-- Populate State
        If Me.state = "State 133" Then
            stateComboBox.SelectedItem = "S133"
        End If

        '-- Populate State
        If Me.state = "State 134" Then
            stateComboBox.SelectedItem = "S134"
        End If

        '-- Populate State
        If Me.state = "State 135" Then
            stateComboBox.SelectedItem = "S135"
        End If

        '-- Populate State
        If Me.state = "State 136" Then
            stateComboBox.SelectedItem = "S136"
        End If

        '-- Populate State
        If Me.state = "State 137" Then
            stateComboBox.SelectedItem = "S137"
        End If

        '-- Populate State
        If Me.state = "State 138" Then
            stateComboBox.SelectedItem = "S138"
        End If

        '-- Populate State
        If Me.state = "State 139" Then
            stateComboBox.SelectedItem = "S139"
        End If

        '-- Populate State
        If Me.state = "State 140" Then
            stateComboBox.SelectedItem = "S140"
        End If

        '-- Populate State
        If Me.state = "State 141" Then
            stateComboBox.SelectedItem = "S141"
        End If

        '-- Populate State
        If Me.state = "State 142" Then
            stateComboBox.SelectedItem = "S142"
        End If

        '-- Populate State
        If Me.state = "State 143" Then
            stateComboBox.SelectedItem = "S143"
        End If

        '-- Populate State
        If Me.state = "State 144" Then
            stateComboBox.SelectedItem = "S144"
        End If

        '-- Populate State
        If Me.state = "State 145" Then
            stateComboBox.SelectedItem = "S145"
        End If

        '-- Populate State
        If Me.state = "State 146" Then
            stateComboBox.SelectedItem = "S146"
        End If

        '-- Populate State
        If Me.state = "State 147" Then
            stateComboBox.SelectedItem = "S147"
        End If

        '-- Populate State
        If Me.state = "State 148" Then
            stateComboBox.SelectedItem = "S148"
        End If

        '-- Populate State
        If Me.state = "State 149" Then
            stateComboBox.SelectedItem = "S149"
        End If

        '-- Populate State
        If Me.state = "State 150" Then
            stateComboBox.SelectedItem = "S150"
        End If

        '-- Populate State
        If Me.state = "State 151" Then
            stateComboBox.SelectedItem = "S151"
        End If

        '-- Populate State
        If Me.state = "State 152" Then
            stateComboBox.SelectedItem = "S152"
        End If

        '-- Populate State
        If Me.state = "State 153" Then
            stateComboBox.SelectedItem = "S153"
        End If

        '-- Populate State
        If Me.state = "State 154" Then
            stateComboBox.SelectedItem = "S154"
        End If

        '-- Populate State
        If Me.state = "State 155" Then
            stateComboBox.SelectedItem = "S155"
        End If

        '-- Populate State
        If Me.state = "State 156" Then
            stateComboBox.SelectedItem = "S156"
        End If

        '-- Populate State
        If Me.state = "State 157" Then
            stateComboBox.SelectedItem = "S157"
        End If

        '-- Populate State
        If Me.state = "State 158" Then
            stateComboBox.SelectedItem = "S158"
        End If

        '-- Populate State
        If Me.state = "State 159" Then
            stateComboBox.SelectedItem = "S159"
        End If

        '-- Populate State
        If Me.state = "State 160" Then
            ' Every test compares against the same Me.state value set in the Try. No test changes
            ' it, so a later test never reacts to an earlier selection.
            stateComboBox.SelectedItem = "S160"
        End If

        '-- Populate State
        If Me.state = "State 161" Then
            stateComboBox.SelectedItem = "S161"
        End If

        '-- Populate State
        If Me.state = "State 162" Then
            stateComboBox.SelectedItem = "S162"
        End If

        '-- Populate State
        If Me.state = "State 163" Then
            stateComboBox.SelectedItem = "S163"
        End If

        '-- Populate State
        If Me.state = "State 164" Then
            stateComboBox.SelectedItem = "S164"
        End If

        '-- Populate State
        If Me.state = "State 165" Then
            stateComboBox.SelectedItem = "S165"
        End If

        '-- Populate State
        If Me.state = "State 166" Then
            stateComboBox.SelectedItem = "S166"
        End If

        '-- Populate State
        If Me.state = "State 167" Then
            stateComboBox.SelectedItem = "S167"
        End If

        '-- Populate State
        If Me.state = "State 168" Then
            stateComboBox.SelectedItem = "S168"
        End If

        '-- Populate State
        If Me.state = "State 169" Then
            stateComboBox.SelectedItem = "S169"
        End If

        '-- Populate State
        If Me.state = "State 170" Then
            stateComboBox.SelectedItem = "S170"
        End If

        '-- Populate State
        If Me.state = "State 171" Then
            stateComboBox.SelectedItem = "S171"
        End If

        '-- Populate State
        If Me.state = "State 172" Then
            stateComboBox.SelectedItem = "S172"
        End If

        '-- Populate State
        If Me.state = "State 173" Then
            stateComboBox.SelectedItem = "S173"
        End If

        '-- Populate State
        If Me.state = "State 174" Then
            stateComboBox.SelectedItem = "S174"
        End If

        '-- Populate State
        If Me.state = "State 175" Then
            stateComboBox.SelectedItem = "S175"
        End If

        '-- Populate State
        If Me.state = "State 176" Then
            stateComboBox.SelectedItem = "S176"
        End If

        '-- Populate State
        If Me.state = "State 177" Then
            stateComboBox.SelectedItem = "S177"
        End If

        '-- Populate State
        If Me.state = "State 178" Then
            stateComboBox.SelectedItem = "S178"
        End If

        '-- Populate State
        If Me.state = "State 179" Then
            stateComboBox.SelectedItem = "S179"
        End If

        '-- Populate State
        If Me.state = "State 180" Then
            stateComboBox.SelectedItem = "S180"
        End If

        '-- Populate State
        If Me.state = "State 181" Then
            stateComboBox.SelectedItem = "S181"
        End If

        '-- Populate State
        If Me.state = "State 182" Then
            stateComboBox.SelectedItem = "S182"
        End If

        '-- Populate State
        If Me.state = "State 183" Then
            stateComboBox.SelectedItem = "S183"
        End If

        '-- Populate State
        If Me.state = "State 184" Then
            stateComboBox.SelectedItem = "S184"
        End If

        '-- Populate State
        If Me.state = "State 185" Then
            stateComboBox.SelectedItem = "S185"
        End If

        '-- Populate State
        If Me.state = "State 186" Then
            stateComboBox.SelectedItem = "S186"
        End If

        '-- Populate State
        If Me.state = "State 187" Then
            stateComboBox.SelectedItem = "S187"
        End If

        '-- Populate State
        If Me.state = "State 188" Then
            stateComboBox.SelectedItem = "S188"
        End If

        '-- Populate State
        If Me.state = "State 189" Then
            stateComboBox.SelectedItem = "S189"
        End If

        '-- Populate State
        If Me.state = "State 190" Then
            ' Since the tests are independent, any entry can be removed or moved without affecting
            ' the others. Only a duplicated name would matter, because the last matching test
            ' would then win.
            stateComboBox.SelectedItem = "S190"
        End If

        '-- Populate State
        If Me.state = "State 191" Then
            stateComboBox.SelectedItem = "S191"
        End If

        '-- Populate State
        If Me.state = "State 192" Then
            stateComboBox.SelectedItem = "S192"
        End If

        '-- Populate State
        If Me.state = "State 193" Then
            stateComboBox.SelectedItem = "S193"
        End If

        '-- Populate State
        If Me.state = "State 194" Then
            stateComboBox.SelectedItem = "S194"
        End If

        '-- Populate State
        If Me.state = "State 195" Then
            stateComboBox.SelectedItem = "S195"
        End If

        '-- Populate State
        If Me.state = "State 196" Then
            stateComboBox.SelectedItem = "S196"
        End If

        '-- Populate State
        If Me.state = "State 197" Then
            stateComboBox.SelectedItem = "S197"
        End If

        '-- Populate State
        If Me.state = "State 198" Then
            stateComboBox.SelectedItem = "S198"
        End If

        '-- Populate State
        If Me.state = "State 199" Then
            stateComboBox.SelectedItem = "S199"
        End If

        '-- Populate State
        If Me.state = "State 200" Then
            stateComboBox.SelectedItem = "S200"
        End If

        '-- Populate State
        If Me.state = "State 201" Then
            stateComboBox.SelectedItem = "S201"
        End If

        '-- Populate State
        If Me.state = "State 202" Then
            stateComboBox.SelectedItem = "S202"
        End If

        '-- Populate State
        If Me.state = "State 203" Then
            stateComboBox.SelectedItem = "S203"
        End If

        '-- Populate State
        If Me.state = "State 204" Then
            stateComboBox.SelectedItem = "S204"
        End If

        '-- Populate State
        If Me.state = "State 205" Then
            stateComboBox.SelectedItem = "S205"
        End If

        '-- Populate State
        If Me.state = "State 206" Then
            stateComboBox.SelectedItem = "S206"
        End If

        '-- Populate State
        If Me.state = "State 207" Then
            stateComboBox.SelectedItem = "S207"
        End If

        '-- Populate State
        If Me.state = "State 208" Then
            stateComboBox.SelectedItem = "S208"
        End If

        '-- Populate State
        If Me.state = "State 209" Then
            stateComboBox.SelectedItem = "S209"
        End If

        '-- Populate State
        If Me.state = "State 210" Then
            ' Setting SelectedItem raises the combo's selection-change events when the selection
            ' actually changes, so any handler wired to stateComboBox runs here, during Load.
            stateComboBox.SelectedItem = "S210"
        End If

        '-- Populate State
        If Me.state = "State 211" Then
            stateComboBox.SelectedItem = "S211"
        End If

        '-- Populate State
        If Me.state = "State 212" Then
            stateComboBox.SelectedItem = "S212"
        End If

        '-- Populate State
        If Me.state = "State 213" Then
            stateComboBox.SelectedItem = "S213"
        End If

        '-- Populate State
        If Me.state = "State 214" Then
            stateComboBox.SelectedItem = "S214"
        End If

        '-- Populate State
        If Me.state = "State 215" Then
            stateComboBox.SelectedItem = "S215"
        End If

        '-- Populate State
        If Me.state = "State 216" Then
            stateComboBox.SelectedItem = "S216"
        End If

        '-- Populate State
        If Me.state = "State 217" Then
            stateComboBox.SelectedItem = "S217"
        End If

        '-- Populate State
        If Me.state = "State 218" Then
            stateComboBox.SelectedItem = "S218"
        End If

        '-- Populate State
        If Me.state = "State 219" Then
            stateComboBox.SelectedItem = "S219"
        End If

        '-- Populate State
        If Me.state = "State 220" Then
            ' The same field value is compared 246 times in all, whatever the outcome. The chain
            ' runs once each time the form loads.
            stateComboBox.SelectedItem = "S220"
        End If

        '-- Populate State
        If Me.state = "State 221" Then
            stateComboBox.SelectedItem = "S221"
        End If

        '-- Populate State
        If Me.state = "State 222" Then
            stateComboBox.SelectedItem = "S222"
        End If

        '-- Populate State
        If Me.state = "State 223" Then
            stateComboBox.SelectedItem = "S223"
        End If

        '-- Populate State
        If Me.state = "State 224" Then
            stateComboBox.SelectedItem = "S224"
        End If

        '-- Populate State
        If Me.state = "State 225" Then
            stateComboBox.SelectedItem = "S225"
        End If

        '-- Populate State
        If Me.state = "State 226" Then
            stateComboBox.SelectedItem = "S226"
        End If

        '-- Populate State
        If Me.state = "State 227" Then
            stateComboBox.SelectedItem = "S227"
        End If

        '-- Populate State
        If Me.state = "State 228" Then
            stateComboBox.SelectedItem = "S228"
        End If

        '-- Populate State
        If Me.state = "State 229" Then
            stateComboBox.SelectedItem = "S229"
        End If

        '-- Populate State
        If Me.state = "State 230" Then
            stateComboBox.SelectedItem = "S230"
        End If

        '-- Populate State
        If Me.state = "State 231" Then
            stateComboBox.SelectedItem = "S231"
        End If

        '-- Populate State
        If Me.state = "State 232" Then
            stateComboBox.SelectedItem = "S232"
        End If

        '-- Populate State
        If Me.state = "State 233" Then
            stateComboBox.SelectedItem = "S233"
        End If

        '-- Populate State
        If Me.state = "State 234" Then
            stateComboBox.SelectedItem = "S234"
        End If

        '-- Populate State
        If Me.state = "State 235" Then
            stateComboBox.SelectedItem = "S235"
        End If

        '-- Populate State
        If Me.state = "State 236" Then
            stateComboBox.SelectedItem = "S236"
        End If

        '-- Populate State
        If Me.state = "State 237" Then
            stateComboBox.SelectedItem = "S237"
        End If

        '-- Populate State
        If Me.state = "State 238" Then
            stateComboBox.SelectedItem = "S238"
        End If

        '-- Populate State
        If Me.state = "State 239" Then
            stateComboBox.SelectedItem = "S239"
        End If

        '-- Populate State
        If Me.state = "State 240" Then
            stateComboBox.SelectedItem = "S240"
        End If

        '-- Populate State
        If Me.state = "State 241" Then
            stateComboBox.SelectedItem = "S241"
        End If

        '-- Populate State
        If Me.state = "State 242" Then
            stateComboBox.SelectedItem = "S242"
        End If

        '-- Populate State
        If Me.state = "State 243" Then
            stateComboBox.SelectedItem = "S243"
        End If

        '-- Populate State
        If Me.state = "State 244" Then
            stateComboBox.SelectedItem = "S244"
        End If

        '-- Populate State
        If Me.state = "State 245" Then
            stateComboBox.SelectedItem = "S245"
        End If

        '-- Populate State
        If Me.state = "State 246" Then
            ' This is the last test, and "State 246" is the highest name recognised. Any larger
            ' number or unlisted text leaves the state combo as it was. After this test the
            ' handler returns and the form is shown with the fields loaded above.
            stateComboBox.SelectedItem = "S246"
        End If

    End Sub

End Class
