' Fills the carrier account form with shipper numbers, credentials, a shipper address and a
' country when it loads, choosing one of three sources in a fixed order. If
' Customer.ReturningFromAddNewCompany is set, the matching UPSTable row is read. Otherwise, if
' frmMain.ComboUPSAcct is empty, the matching UPSNewTable row is read. Otherwise no database is
' touched. Both database paths find the row by Customer.Sender, copy each column into its box with
' DBNull turned into an empty string, and turn the stored country name into a "Name (XX)" string
' that bxcountryCodes must already list. Any exception is shown in a message box, and the form
' still opens with whatever was filled before the failure.
Partial Public Class upsAccessLic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the carrier account and shipper address fields when the form loads. Each branch sets
    ''' only what it reads. The postal and state labels change only where Customer.Country is tested, which
    ''' never happens in the first branch.
    ''' </summary>
    Private Sub upsAccessLic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Three exclusive sources, tested in this order. The flag wins even when the company list
        ' is empty. An empty company list reads UPSNewTable. Otherwise nothing is read from the
        ' database and only Customer.Country is applied.
        If Customer.ReturningFromAddNewCompany = True Then
            ' Application.StartupPath is placed between metroCon and metroConEnd to build the
            ' connection string, so the text handed to the provider changes with the folder the
            ' executable runs from, not with the current directory.
            Dim strAppPath As String = Application.StartupPath
            ' An empty connection is created before the Try so that con is never Nothing when the
            ' Finally block runs. If the constructor inside the Try throws on a bad connection
            ' string, con still points at this unopened object, and Close on it does nothing
            ' instead of raising a NullReferenceException outside the handler.
            Dim con As New OleDb.OleDbConnection()
            Try
                ' Replaces the placeholder connection, which is simply dropped. A malformed
                ' connection string throws here, before anything is read, so the message box
                ' appears and every box on the form keeps its designer or previous text.
                con = New OleDb.OleDbConnection(metroCon & strAppPath & metroConEnd)
                ' Open sits inside the Try, so a missing, locked or unreachable database shows up
                ' as a message box. The form still loads with its boxes unchanged.
                con.Open()
                ' OleDb binds parameters by their position in the SQL, not by name. @Sender is
                ' tied to the single parameter added below only because there is exactly one. A
                ' second placeholder would need its parameter added in the same order it appears
                ' in the text. SELECT * is used, and every column is then read by name, so a
                ' column missing from the table fails at its first read, not here.
                Dim sql As String = "SELECT * FROM UPSTable WHERE CompanyName =@Sender"
                Dim cmd As New OleDb.OleDbCommand(sql, con)
                ' AddWithValue takes its type from Customer.Sender's runtime value. The value is
                ' passed exactly as held, with no trimming or case change. Any difference in
                ' spacing between Customer.Sender and CompanyName is judged by the database's own
                ' comparison, unlike the upper-cased, trimmed text shown in txt_description later.
                cmd.Parameters.AddWithValue("@Sender", Customer.Sender)
                ' SingleRow asks the provider for at most one row. If several UPSTable rows share
                ' the company name, only the first one returned is used, and since the query has
                ' no ORDER BY, the database decides which row that is.
                Dim rdr As OleDb.OleDbDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
                ' When no row matches, Read returns False and the whole block is skipped. The
                ' credential boxes, the address boxes, txt_description and the country selection
                ' all keep the text they had before the form loaded.
                If rdr.Read() Then
                    ' Every column follows the same pattern. DBNull becomes an empty string, and
                    ' any other value goes through ToString. So once a row is found, each box it
                    ' covers is overwritten, and none keeps stale text from before. A column name
                    ' that does not exist throws IndexOutOfRangeException at this first access.
                    If IsDBNull(rdr("CustomerNumberQV")) Then
                        txt_shipperNumber.Text = String.Empty
                    Else
                        ' ToString formats by the current culture. A numeric column stored as 1.5
                        ' could therefore show as "1,5" on a machine whose decimal separator is a
                        ' comma. Text columns are copied unchanged, including any leading or
                        ' trailing spaces.
                        txt_shipperNumber.Text = rdr("CustomerNumberQV").ToString
                    End If

                    ' The security code is copied verbatim. Nothing here checks its length or
                    ' characters, so whatever the table holds, even an empty string, is what the
                    ' user sees and what later code reading txt_accessKey receives.
                    If IsDBNull(rdr("SecurityCodeQV")) Then
                        txt_accessKey.Text = String.Empty
                    Else
                        txt_accessKey.Text = rdr("SecurityCodeQV").ToString
                    End If

                    ' The column name's spelling must match the table exactly as written here. The
                    ' lookup by name is resolved by the provider at this read, so renaming the
                    ' column in the database breaks this line with an exception caught below.
                    If IsDBNull(rdr("accesslicencenumberQV")) Then
                        txt_accessLicNum.Text = String.Empty
                    Else
                        txt_accessLicNum.Text = rdr("accesslicencenumberQV").ToString
                    End If

                    ' Same null-to-empty rule. A stored empty string and a stored DBNull both end
                    ' up as an empty box, so later code cannot tell them apart from the box's
                    ' text.
                    If IsDBNull(rdr("UserIDQV")) Then
                        txt_userID.Text = String.Empty
                    Else
                        txt_userID.Text = rdr("UserIDQV").ToString
                    End If

                    ' The stored password goes straight into txt_password. Whatever masking the
                    ' box has comes from its own settings, not from anything done in this method.
                    If IsDBNull(rdr("PasswordQV")) Then
                        txt_password.Text = String.Empty
                    Else
                        txt_password.Text = rdr("PasswordQV").ToString
                    End If

                    ' This box is cleared in this branch even though a row was read. The
                    ' UPSNewTable branch fills it from ConfirmPasswordQV instead. So after this
                    ' branch, txt_password and txtConfirmPassword differ whenever a password is
                    ' stored.
                    txtConfirmPassword.Text = String.Empty

                    ' The company name comes from Customer.Sender, not from the row, upper-cased and
                    ' trimmed: "  abc ltd " becomes "ABC LTD". It is set only when a matching row
                    ' exists.
                    txt_description.Text = Customer.Sender.ToUpper.Trim

                    If IsDBNull(rdr("Address1QV")) Then
                        txtAddress1.Text = String.Empty
                    Else
                        ' Address1QV, Address2QV, CityQV and ProvinceQV are copied one-for-one
                        ' into their boxes in this order. If one of them throws, the boxes after
                        ' it keep their earlier text while those before it are already updated.
                        txtAddress1.Text = rdr("Address1QV").ToString
                    End If

                    If IsDBNull(rdr("Address2QV")) Then
                        txtAddress2.Text = String.Empty
                    Else
                        txtAddress2.Text = rdr("Address2QV").ToString
                    End If

                    ' The city is copied as stored. Nothing here cross-checks it against the
                    ' country selected further down.
                    If IsDBNull(rdr("CityQV")) Then
                        txt_city.Text = String.Empty
                    Else
                        txt_city.Text = rdr("CityQV").ToString
                    End If

                    ' ProvinceQV goes into txt_stateProv as free text. It is not validated against
                    ' bxcountryCodes, so a stored province and a country that do not belong
                    ' together are shown together without complaint.
                    If IsDBNull(rdr("ProvinceQV")) Then
                        txt_stateProv.Text = String.Empty
                    Else
                        txt_stateProv.Text = rdr("ProvinceQV").ToString
                    End If

                    ' A null CountryQV leaves the combo selection untouched. Unlike an empty
                    ' string, it does not fall back to Customer.Country.
                    If IsDBNull(rdr("CountryQV")) Then

                    Else
                        ' The raw column text is kept untrimmed, because every comparison that
                        ' follows uses it exactly. Only the final blank test trims it.
                        Dim companyCounty As String = rdr("CountryQV").ToString
                        ' Each line is a separate If, not an ElseIf, so every comparison runs even
                        ' after a match. The stored names on the left are distinct, so at most one
                        ' target is chosen. Each right-hand string must equal an item already in
                        ' cbo_stateProv, because SelectedItem can only select an entry that is in
                        ' the combo's Items. The same list is repeated in the UPSNewTable branch.
                        ' A country added or renamed here must be changed there and in the combo's
                        ' items too.
                        If companyCounty = "Afghanistan" Then bxcountryCodes.SelectedItem = "Afghanistan (AF)"
                        ' Each test compares the whole string for equality, not a prefix. Under
                        ' Visual Basic's default binary Option Compare it is also case-sensitive,
                        ' so "aland islands" in lower case matches nothing.
                        If companyCounty = "Aland Islands" Then bxcountryCodes.SelectedItem = "Aland Islands (AX)"
                        If companyCounty = "Albania" Then bxcountryCodes.SelectedItem = "Albania (AL)"
                        If companyCounty = "Algeria" Then bxcountryCodes.SelectedItem = "Algeria (DZ)"
                        If companyCounty = "American Samoa" Then bxcountryCodes.SelectedItem = "American Samoa (AS)"
                        If companyCounty = "Andorra" Then bxcountryCodes.SelectedItem = "Andorra (AD)"
                        If companyCounty = "Angola" Then bxcountryCodes.SelectedItem = "Angola (AO)"
                        If companyCounty = "Anguilla" Then bxcountryCodes.SelectedItem = "Anguilla (AI)"
                        If companyCounty = "Antigua And Barbuda" Then bxcountryCodes.SelectedItem = "Antigua And Barbuda (AG)"
                        If companyCounty = "Argentina" Then bxcountryCodes.SelectedItem = "Argentina (AR)"
                        If companyCounty = "Armenia" Then bxcountryCodes.SelectedItem = "Armenia (AM)"
                        If companyCounty = "Aruba" Then bxcountryCodes.SelectedItem = "Aruba (AW)"
                        ' With separate If lines, a match here does not stop the scan. The later
                        ' lines are still evaluated, though none of them can match "Australia"
                        ' again, so the selection set here survives to the end.
                        If companyCounty = "Australia" Then bxcountryCodes.SelectedItem = "Australia (AU)"
                        If companyCounty = "Austria" Then bxcountryCodes.SelectedItem = "Austria (AT)"
                        If companyCounty = "Azerbaijan" Then bxcountryCodes.SelectedItem = "Azerbaijan (AZ)"
                        If companyCounty = "Bahamas" Then bxcountryCodes.SelectedItem = "Bahamas (BS)"
                        If companyCounty = "Bahrain" Then bxcountryCodes.SelectedItem = "Bahrain (BH)"
                        If companyCounty = "Bangladesh" Then bxcountryCodes.SelectedItem = "Bangladesh (BD)"
                        If companyCounty = "Barbados" Then bxcountryCodes.SelectedItem = "Barbados (BB)"
                        If companyCounty = "Belarus" Then bxcountryCodes.SelectedItem = "Belarus (BY)"
                        If companyCounty = "Belgium" Then bxcountryCodes.SelectedItem = "Belgium (BE)"
                        If companyCounty = "Belize" Then bxcountryCodes.SelectedItem = "Belize (BZ)"
                        If companyCounty = "Benin" Then bxcountryCodes.SelectedItem = "Benin (BJ)"
                        If companyCounty = "Bermuda" Then bxcountryCodes.SelectedItem = "Bermuda (BM)"
                        If companyCounty = "Bhutan" Then bxcountryCodes.SelectedItem = "Bhutan (BT)"
                        If companyCounty = "Bolivia" Then bxcountryCodes.SelectedItem = "Bolivia (BO)"
                        If companyCounty = "Bosnia And Herzegovina" Then bxcountryCodes.SelectedItem = "Bosnia And Herzegovina (BA)"
                        If companyCounty = "Botswana" Then bxcountryCodes.SelectedItem = "Botswana (BW)"
                        If companyCounty = "Brazil" Then bxcountryCodes.SelectedItem = "Brazil (BR)"
                        If companyCounty = "Brunei" Then bxcountryCodes.SelectedItem = "Brunei (BN)"
                        If companyCounty = "Bulgaria" Then bxcountryCodes.SelectedItem = "Bulgaria (BG)"
                        If companyCounty = "Burkina Faso" Then bxcountryCodes.SelectedItem = "Burkina Faso (BF)"
                        ' "Burma" and "Myanmar" are separate entries with different target
                        ' strings, "Burma (BU)" and "Myanmar (MM)". Which item ends up selected
                        ' depends on which name the row stored, and both strings must be present
                        ' in bxcountryCodes for either to work.
                        If companyCounty = "Burma" Then bxcountryCodes.SelectedItem = "Burma (BU)"
                        If companyCounty = "Burundi" Then bxcountryCodes.SelectedItem = "Burundi (BI)"
                        If companyCounty = "Cabo Verde" Then bxcountryCodes.SelectedItem = "Cabo Verde (CV)"
                        If companyCounty = "Cambodia" Then bxcountryCodes.SelectedItem = "Cambodia (KH)"
                        If companyCounty = "Cameroon" Then bxcountryCodes.SelectedItem = "Cameroon (CM)"
                        ' Worked example: a CountryQV of "Canada" fails every earlier test, sets
                        ' the selection to "Canada (CA)" here, then fails every later test and the
                        ' blank check. So the combo ends on "Canada (CA)", provided that exact
                        ' string is one of its items.
                        If companyCounty = "Canada" Then bxcountryCodes.SelectedItem = "Canada (CA)"
                        If companyCounty = "Cayman Islands" Then bxcountryCodes.SelectedItem = "Cayman Islands (KY)"
                        If companyCounty = "Central African Republic" Then bxcountryCodes.SelectedItem = "Central African Republic (CF)"
                        If companyCounty = "Chad" Then bxcountryCodes.SelectedItem = "Chad (TD)"
                        If companyCounty = "Chile" Then bxcountryCodes.SelectedItem = "Chile (CL)"
                        If companyCounty = "China" Then bxcountryCodes.SelectedItem = "China (CN)"
                        If companyCounty = "Colombia" Then bxcountryCodes.SelectedItem = "Colombia (CO)"
                        If companyCounty = "Comoros" Then bxcountryCodes.SelectedItem = "Comoros (KM)"
                        ' Stored names that contain a comma, like this one, must match including
                        ' the comma and the single space after it. "Congo Democratic Republic Of
                        ' The" without the comma finds no line and leaves the selection unchanged.
                        If companyCounty = "Congo, Democratic Republic Of The" Then bxcountryCodes.SelectedItem = "Congo, Democratic Republic Of The (CD)"
                        If companyCounty = "Congo, Republic Of The" Then bxcountryCodes.SelectedItem = "Congo, Republic Of The (CG)"
                        If companyCounty = "Cook Islands" Then bxcountryCodes.SelectedItem = "Cook Islands (CK)"
                        If companyCounty = "Costa Rica" Then bxcountryCodes.SelectedItem = "Costa Rica (CR)"
                        ' Here the stored name and the selected text differ. "Cote Divoire Ivory
                        ' Coast" in the table selects the shorter "Cote Divoire (CI)", so an item
                        ' is not always the stored name plus a bracketed code.
                        If companyCounty = "Cote Divoire Ivory Coast" Then bxcountryCodes.SelectedItem = "Cote Divoire (CI)"
                        If companyCounty = "Croatia" Then bxcountryCodes.SelectedItem = "Croatia (HR)"
                        If companyCounty = "Cuba" Then bxcountryCodes.SelectedItem = "Cuba (CU)"
                        If companyCounty = "Curacao" Then bxcountryCodes.SelectedItem = "Curacao (CW)"
                        If companyCounty = "Cyprus" Then bxcountryCodes.SelectedItem = "Cyprus (CY)"
                        If companyCounty = "Czech Republic" Then bxcountryCodes.SelectedItem = "Czech Republic (CZ)"
                        If companyCounty = "Denmark" Then bxcountryCodes.SelectedItem = "Denmark (DK)"
                        If companyCounty = "Djibouti" Then bxcountryCodes.SelectedItem = "Djibouti (DJ)"
                        If companyCounty = "Dominica" Then bxcountryCodes.SelectedItem = "Dominica (DM)"
                        If companyCounty = "Dominican Republic" Then bxcountryCodes.SelectedItem = "Dominican Republic (DO)"
                        ' Same pattern as the line for Cote Divoire: the table holds "East Timor
                        ' Timor-Leste", but the item selected is "East Timor (TL)". A row storing
                        ' just "East Timor" would match nothing.
                        If companyCounty = "East Timor Timor-Leste" Then bxcountryCodes.SelectedItem = "East Timor (TL)"
                        If companyCounty = "Ecuador" Then bxcountryCodes.SelectedItem = "Ecuador (EC)"
                        If companyCounty = "Egypt" Then bxcountryCodes.SelectedItem = "Egypt (EG)"
                        If companyCounty = "El Salvador" Then bxcountryCodes.SelectedItem = "El Salvador (SV)"
                        ' England, Scotland, Wales, Northern Ireland and United Kingdom each
                        ' select their own item, all ending in "(GB)". They are distinct strings
                        ' in the combo, so the stored constituent name stays visible instead of
                        ' collapsing into one entry.
                        If companyCounty = "England" Then bxcountryCodes.SelectedItem = "England (GB)"
                        If companyCounty = "Equatorial Guinea" Then bxcountryCodes.SelectedItem = "Equatorial Guinea (GQ)"
                        If companyCounty = "Eritrea" Then bxcountryCodes.SelectedItem = "Eritrea (ER)"
                        If companyCounty = "Estonia" Then bxcountryCodes.SelectedItem = "Estonia (EE)"
                        If companyCounty = "Ethiopia" Then bxcountryCodes.SelectedItem = "Ethiopia (ET)"
                        If companyCounty = "Fiji" Then bxcountryCodes.SelectedItem = "Fiji (FJ)"
                        If companyCounty = "Finland" Then bxcountryCodes.SelectedItem = "Finland (FI)"
                        If companyCounty = "France" Then bxcountryCodes.SelectedItem = "France (FR)"
                        If companyCounty = "Gabon" Then bxcountryCodes.SelectedItem = "Gabon (GA)"
                        If companyCounty = "Gambia" Then bxcountryCodes.SelectedItem = "Gambia (GM)"
                        If companyCounty = "Georgia" Then bxcountryCodes.SelectedItem = "Georgia (GE)"
                        ' The bracketed letters need not resemble the name, as "Germany (DE)"
                        ' shows. They are part of the item text and are not derived from
                        ' companyCounty, so a new country needs its full target string written out
                        ' by hand.
                        If companyCounty = "Germany" Then bxcountryCodes.SelectedItem = "Germany (DE)"
                        If companyCounty = "Ghana" Then bxcountryCodes.SelectedItem = "Ghana (GH)"
                        If companyCounty = "Gibraltar" Then bxcountryCodes.SelectedItem = "Gibraltar (GI)"
                        If companyCounty = "Greece" Then bxcountryCodes.SelectedItem = "Greece (GR)"
                        If companyCounty = "Greenland" Then bxcountryCodes.SelectedItem = "Greenland (GL)"
                        If companyCounty = "Grenada" Then bxcountryCodes.SelectedItem = "Grenada (GD)"
                        If companyCounty = "Guam" Then bxcountryCodes.SelectedItem = "Guam (GU)"
                        If companyCounty = "Guatemala" Then bxcountryCodes.SelectedItem = "Guatemala (GT)"
                        If companyCounty = "Guernsey" Then bxcountryCodes.SelectedItem = "Guernsey (GG)"
                        If companyCounty = "Guinea" Then bxcountryCodes.SelectedItem = "Guinea (GN)"
                        ' Because equality is exact, "Guinea" on the previous line does not match
                        ' "Guinea Bissau", and this line does not match "Guinea". Each stored
                        ' value reaches at most one target.
                        If companyCounty = "Guinea Bissau" Then bxcountryCodes.SelectedItem = "Guinea Bissau (GW)"
                        If companyCounty = "Guyana" Then bxcountryCodes.SelectedItem = "Guyana (GY)"
                        If companyCounty = "Haiti" Then bxcountryCodes.SelectedItem = "Haiti (HT)"
                        If companyCounty = "Honduras" Then bxcountryCodes.SelectedItem = "Honduras (HN)"
                        If companyCounty = "Hong Kong" Then bxcountryCodes.SelectedItem = "Hong Kong (HK)"
                        If companyCounty = "Hungary" Then bxcountryCodes.SelectedItem = "Hungary (HU)"
                        If companyCounty = "India" Then bxcountryCodes.SelectedItem = "India (IN)"
                        If companyCounty = "Indonesia" Then bxcountryCodes.SelectedItem = "Indonesia (ID)"
                        If companyCounty = "Iran" Then bxcountryCodes.SelectedItem = "Iran (IR)"
                        If companyCounty = "Iraq" Then bxcountryCodes.SelectedItem = "Iraq (IQ)"
                        If companyCounty = "Ireland" Then bxcountryCodes.SelectedItem = "Ireland (IE)"
                        If companyCounty = "Isle Of Man" Then bxcountryCodes.SelectedItem = "Isle Of Man (IM)"
                        If companyCounty = "Israel" Then bxcountryCodes.SelectedItem = "Israel (IL)"
                        If companyCounty = "Italy" Then bxcountryCodes.SelectedItem = "Italy (IT)"
                        If companyCounty = "Jamaica" Then bxcountryCodes.SelectedItem = "Jamaica (JM)"
                        If companyCounty = "Japan" Then bxcountryCodes.SelectedItem = "Japan (JP)"
                        If companyCounty = "Jersey" Then bxcountryCodes.SelectedItem = "Jersey (JE)"
                        If companyCounty = "Jordan" Then bxcountryCodes.SelectedItem = "Jordan (JO)"
                        If companyCounty = "Kazakhstan" Then bxcountryCodes.SelectedItem = "Kazakhstan (KZ)"
                        If companyCounty = "Kenya" Then bxcountryCodes.SelectedItem = "Kenya (KE)"
                        If companyCounty = "Kiribati" Then bxcountryCodes.SelectedItem = "Kiribati (KI)"
                        ' "Korea, North" uses a comma, while "Korea South" on the next line does
                        ' not. A stored value has to follow each line's own spelling, not a common
                        ' pattern.
                        If companyCounty = "Korea, North" Then bxcountryCodes.SelectedItem = "Korea, North (KP)"
                        If companyCounty = "Korea South" Then bxcountryCodes.SelectedItem = "Korea South (KR)"
                        If companyCounty = "Kosovo" Then bxcountryCodes.SelectedItem = "Kosovo (XK)"
                        If companyCounty = "Kuwait" Then bxcountryCodes.SelectedItem = "Kuwait (KW)"
                        If companyCounty = "Kyrgyzstan" Then bxcountryCodes.SelectedItem = "Kyrgyzstan (KG)"
                        If companyCounty = "Laos" Then bxcountryCodes.SelectedItem = "Laos (LA)"
                        If companyCounty = "Latvia" Then bxcountryCodes.SelectedItem = "Latvia (LV)"
                        If companyCounty = "Lebanon" Then bxcountryCodes.SelectedItem = "Lebanon (LB)"
                        If companyCounty = "Lesotho" Then bxcountryCodes.SelectedItem = "Lesotho (LS)"
                        If companyCounty = "Liberia" Then bxcountryCodes.SelectedItem = "Liberia (LR)"
                        If companyCounty = "Libya" Then bxcountryCodes.SelectedItem = "Libya (LY)"
                        If companyCounty = "Liechtenstein" Then bxcountryCodes.SelectedItem = "Liechtenstein (LI)"
                        If companyCounty = "Lithuania" Then bxcountryCodes.SelectedItem = "Lithuania (LT)"
                        If companyCounty = "Luxembourg" Then bxcountryCodes.SelectedItem = "Luxembourg (LU)"
                        If companyCounty = "Macau" Then bxcountryCodes.SelectedItem = "Macau (MO)"
                        If companyCounty = "Macedonia" Then bxcountryCodes.SelectedItem = "Macedonia (MK)"
                        If companyCounty = "Madagascar" Then bxcountryCodes.SelectedItem = "Madagascar (MG)"
                        If companyCounty = "Malawi" Then bxcountryCodes.SelectedItem = "Malawi (MW)"
                        If companyCounty = "Malaysia" Then bxcountryCodes.SelectedItem = "Malaysia (MY)"
                        If companyCounty = "Maldives" Then bxcountryCodes.SelectedItem = "Maldives (MV)"
                        If companyCounty = "Mali" Then bxcountryCodes.SelectedItem = "Mali (ML)"
                        If companyCounty = "Malta" Then bxcountryCodes.SelectedItem = "Malta (MT)"
                        If companyCounty = "Marshall Islands" Then bxcountryCodes.SelectedItem = "Marshall Islands (MH)"
                        If companyCounty = "Mauritania" Then bxcountryCodes.SelectedItem = "Mauritania (MR)"
                        If companyCounty = "Mauritius" Then bxcountryCodes.SelectedItem = "Mauritius (MU)"
                        If companyCounty = "Mexico" Then bxcountryCodes.SelectedItem = "Mexico (MX)"
                        If companyCounty = "Micronesia" Then bxcountryCodes.SelectedItem = "Micronesia (FM)"
                        If companyCounty = "Moldova" Then bxcountryCodes.SelectedItem = "Moldova (MD)"
                        If companyCounty = "Monaco" Then bxcountryCodes.SelectedItem = "Monaco (MC)"
                        If companyCounty = "Mongolia" Then bxcountryCodes.SelectedItem = "Mongolia (MN)"
                        If companyCounty = "Montenegro" Then bxcountryCodes.SelectedItem = "Montenegro (ME)"
                        If companyCounty = "Montserrat" Then bxcountryCodes.SelectedItem = "Montserrat (MS)"
                        If companyCounty = "Morocco" Then bxcountryCodes.SelectedItem = "Morocco (MA)"
                        If companyCounty = "Mozambique" Then bxcountryCodes.SelectedItem = "Mozambique (MZ)"
                        If companyCounty = "Myanmar" Then bxcountryCodes.SelectedItem = "Myanmar (MM)"
                        If companyCounty = "Namibia" Then bxcountryCodes.SelectedItem = "Namibia (NA)"
                        If companyCounty = "Nauru" Then bxcountryCodes.SelectedItem = "Nauru (NR)"
                        If companyCounty = "Nepal" Then bxcountryCodes.SelectedItem = "Nepal (NP)"
                        If companyCounty = "Netherlands" Then bxcountryCodes.SelectedItem = "Netherlands (NL)"
                        If companyCounty = "New Caledonia" Then bxcountryCodes.SelectedItem = "New Caledonia (NC)"
                        If companyCounty = "New Zealand" Then bxcountryCodes.SelectedItem = "New Zealand (NZ)"
                        If companyCounty = "Nicaragua" Then bxcountryCodes.SelectedItem = "Nicaragua (NI)"
                        ' "Niger" and "Nigeria" are told apart only by full-string equality. A
                        ' change to prefix or Contains matching would make "Nigeria" hit both
                        ' lines, and the later one would win.
                        If companyCounty = "Niger" Then bxcountryCodes.SelectedItem = "Niger (NE)"
                        If companyCounty = "Nigeria" Then bxcountryCodes.SelectedItem = "Nigeria (NG)"
                        If companyCounty = "Niue" Then bxcountryCodes.SelectedItem = "Niue (NU)"
                        If companyCounty = "Norfolk Island" Then bxcountryCodes.SelectedItem = "Norfolk Island (NF)"
                        If companyCounty = "Northern Ireland" Then bxcountryCodes.SelectedItem = "Northern Ireland (GB)"
                        If companyCounty = "Northern Mariana Islands" Then bxcountryCodes.SelectedItem = "Northern Mariana Islands (MP)"
                        If companyCounty = "Norway" Then bxcountryCodes.SelectedItem = "Norway (NO)"
                        If companyCounty = "Oman" Then bxcountryCodes.SelectedItem = "Oman (OM)"
                        If companyCounty = "Pakistan" Then bxcountryCodes.SelectedItem = "Pakistan (PK)"
                        If companyCounty = "Palau" Then bxcountryCodes.SelectedItem = "Palau (PW)"
                        If companyCounty = "Panama" Then bxcountryCodes.SelectedItem = "Panama (PA)"
                        If companyCounty = "Papua New Guinea" Then bxcountryCodes.SelectedItem = "Papua New Guinea (PG)"
                        If companyCounty = "Paraguay" Then bxcountryCodes.SelectedItem = "Paraguay (PY)"
                        If companyCounty = "Peru" Then bxcountryCodes.SelectedItem = "Peru (PE)"
                        If companyCounty = "Peru" Then bxcountryCodes.SelectedItem = "Peru (PE)"
                        If companyCounty = "Philippines" Then bxcountryCodes.SelectedItem = "Philippines (PH)"
                        If companyCounty = "Poland" Then bxcountryCodes.SelectedItem = "Poland (PL)"
                        If companyCounty = "Portugal" Then bxcountryCodes.SelectedItem = "Portugal (PT)"
                        If companyCounty = "Puerto Rico" Then bxcountryCodes.SelectedItem = "Puerto Rico (PR)"
                        If companyCounty = "Qatar" Then bxcountryCodes.SelectedItem = "Qatar (QA)"
                        If companyCounty = "Reunion" Then bxcountryCodes.SelectedItem = "Reunion (RE)"
                        If companyCounty = "Romania" Then bxcountryCodes.SelectedItem = "Romania (RO)"
                        If companyCounty = "Russia" Then bxcountryCodes.SelectedItem = "Russia (RU)"
                        If companyCounty = "Rwanda" Then bxcountryCodes.SelectedItem = "Rwanda (RW)"
                        If companyCounty = "Saint Barthelemy" Then bxcountryCodes.SelectedItem = "Saint Barthelemy (BL)"
                        If companyCounty = "Saint Helena" Then bxcountryCodes.SelectedItem = "Saint Helena (SH)"
                        If companyCounty = "Saint Kitts And Nevis" Then bxcountryCodes.SelectedItem = "Saint Kitts And Nevis (KN)"
                        If companyCounty = "Saint Lucia" Then bxcountryCodes.SelectedItem = "Saint Lucia (LC)"
                        If companyCounty = "Saint Martin" Then bxcountryCodes.SelectedItem = "Saint Martin (MF)"
                        If companyCounty = "Saint Pierre And Miquelon" Then bxcountryCodes.SelectedItem = "Saint Pierre And Miquelon (PM)"
                        If companyCounty = "Saint Vincent And Grenadines" Then bxcountryCodes.SelectedItem = "Saint Vincent And Grenadines (VC)"
                        If companyCounty = "Samoa" Then bxcountryCodes.SelectedItem = "Samoa (WS)"
                        If companyCounty = "San Marino" Then bxcountryCodes.SelectedItem = "San Marino (SM)"
                        If companyCounty = "Sao Tome And Principe" Then bxcountryCodes.SelectedItem = "Sao Tome And Principe (ST)"
                        If companyCounty = "Saudi Arabia" Then bxcountryCodes.SelectedItem = "Saudi Arabia (SA)"
                        ' One of the five stored names that select a "(GB)" item. "Scotland"
                        ' selects "Scotland (GB)", not "United Kingdom (GB)".
                        If companyCounty = "Scotland" Then bxcountryCodes.SelectedItem = "Scotland (GB)"
                        If companyCounty = "Senegal" Then bxcountryCodes.SelectedItem = "Senegal (SN)"
                        If companyCounty = "Serbia" Then bxcountryCodes.SelectedItem = "Serbia (RS)"
                        If companyCounty = "Seychelles" Then bxcountryCodes.SelectedItem = "Seychelles (SC)"
                        If companyCounty = "Sierra Leone" Then bxcountryCodes.SelectedItem = "Sierra Leone (SL)"
                        If companyCounty = "Singapore" Then bxcountryCodes.SelectedItem = "Singapore (SG)"
                        If companyCounty = "Sint Maarten" Then bxcountryCodes.SelectedItem = "Sint Maarten (SX)"
                        If companyCounty = "Slovakia" Then bxcountryCodes.SelectedItem = "Slovakia (SK)"
                        If companyCounty = "Slovenia" Then bxcountryCodes.SelectedItem = "Slovenia (SI)"
                        If companyCounty = "Solomon Islands" Then bxcountryCodes.SelectedItem = "Solomon Islands (SB)"
                        If companyCounty = "Somalia" Then bxcountryCodes.SelectedItem = "Somalia (SO)"
                        If companyCounty = "South Africa" Then bxcountryCodes.SelectedItem = "South Africa (ZA)"
                        If companyCounty = "South Sudan" Then bxcountryCodes.SelectedItem = "South Sudan (SS)"
                        If companyCounty = "Spain" Then bxcountryCodes.SelectedItem = "Spain (ES)"
                        If companyCounty = "Sri Lanka" Then bxcountryCodes.SelectedItem = "Sri Lanka (LK)"
                        ' "Sudan" and "South Sudan" are separate lines with separate targets.
                        ' Exact equality keeps a stored "South Sudan" from matching this line.
                        If companyCounty = "Sudan" Then bxcountryCodes.SelectedItem = "Sudan (SD)"
                        If companyCounty = "Suriname" Then bxcountryCodes.SelectedItem = "Suriname (SR)"
                        If companyCounty = "Swaziland" Then bxcountryCodes.SelectedItem = "Swaziland (SZ)"
                        If companyCounty = "Sweden" Then bxcountryCodes.SelectedItem = "Sweden (SE)"
                        If companyCounty = "Switzerland" Then bxcountryCodes.SelectedItem = "Switzerland (CH)"
                        If companyCounty = "Syria" Then bxcountryCodes.SelectedItem = "Syria (SY)"
                        If companyCounty = "Taiwan" Then bxcountryCodes.SelectedItem = "Taiwan (TW)"
                        If companyCounty = "Tajikistan" Then bxcountryCodes.SelectedItem = "Tajikistan (TJ)"
                        If companyCounty = "Tanzania" Then bxcountryCodes.SelectedItem = "Tanzania (TZ)"
                        If companyCounty = "Thailand" Then bxcountryCodes.SelectedItem = "Thailand (TH)"
                        If companyCounty = "Togo" Then bxcountryCodes.SelectedItem = "Togo (TG)"
                        If companyCounty = "Tonga" Then bxcountryCodes.SelectedItem = "Tonga (TO)"
                        If companyCounty = "Trinidad And Tobago" Then bxcountryCodes.SelectedItem = "Trinidad And Tobago (TT)"
                        If companyCounty = "Tunisia" Then bxcountryCodes.SelectedItem = "Tunisia (TN)"
                        If companyCounty = "Turkey" Then bxcountryCodes.SelectedItem = "Turkey (TR)"
                        If companyCounty = "Turkmenistan" Then bxcountryCodes.SelectedItem = "Turkmenistan (TM)"
                        If companyCounty = "Turks And Caicos Islands" Then bxcountryCodes.SelectedItem = "Turks And Caicos Islands (TC)"
                        If companyCounty = "Tuvalu" Then bxcountryCodes.SelectedItem = "Tuvalu (TV)"
                        If companyCounty = "Uganda" Then bxcountryCodes.SelectedItem = "Uganda (UG)"
                        If companyCounty = "Ukraine" Then bxcountryCodes.SelectedItem = "Ukraine (UA)"
                        If companyCounty = "United Arab Emirates" Then bxcountryCodes.SelectedItem = "United Arab Emirates (AE)"
                        ' A stored "United Kingdom" selects "United Kingdom (GB)", which is a
                        ' different combo entry from the England, Scotland, Wales and Northern
                        ' Ireland items.
                        If companyCounty = "United Kingdom" Then bxcountryCodes.SelectedItem = "United Kingdom (GB)"
                        ' A stored "United States" selects "United States (US)", but in this
                        ' branch that does not touch lblPostal or lbl_stateProv. Those labels
                        ' depend only on Customer.Country, and only in the other two branches.
                        If companyCounty = "United States" Then bxcountryCodes.SelectedItem = "United States (US)"
                        If companyCounty = "Uruguay" Then bxcountryCodes.SelectedItem = "Uruguay (UY)"
                        If companyCounty = "Uzbekistan" Then bxcountryCodes.SelectedItem = "Uzbekistan (UZ)"
                        If companyCounty = "Vanuatu" Then bxcountryCodes.SelectedItem = "Vanuatu (VU)"
                        If companyCounty = "Vatican City" Then bxcountryCodes.SelectedItem = "Vatican City (VA)"
                        If companyCounty = "Venezuela" Then bxcountryCodes.SelectedItem = "Venezuela (VE)"
                        If companyCounty = "Vietnam" Then bxcountryCodes.SelectedItem = "Vietnam (VN)"
                        ' "Virgin Islands, British" has a comma, while the next line's "Virgin
                        ' Islands U.S" has no comma and no final period. A stored "Virgin Islands
                        ' U.S." with a trailing period therefore matches nothing.
                        If companyCounty = "Virgin Islands, British" Then bxcountryCodes.SelectedItem = "Virgin Islands, British (VG)"
                        If companyCounty = "Virgin Islands U.S" Then bxcountryCodes.SelectedItem = "Virgin Islands U.S (VI)"
                        If companyCounty = "Wales" Then bxcountryCodes.SelectedItem = "Wales (GB)"
                        If companyCounty = "Yemen" Then bxcountryCodes.SelectedItem = "Yemen (YE)"
                        If companyCounty = "Zambia" Then bxcountryCodes.SelectedItem = "Zambia (ZM)"
                        ' Last entry of the table. A non-blank value that matched no line, such as
                        ' "Holland" or "USA", leaves the combo on whatever it showed before. This
                        ' branch has no later check that falls back to Customer.Country when
                        ' nothing is selected.
                        If companyCounty = "Zimbabwe" Then bxcountryCodes.SelectedItem = "Zimbabwe (ZW)"
                        ' This is the only fallback for a non-null value: a CountryQV that is
                        ' empty or whitespace after Trim selects Customer.Country. The lookup above
                        ' compares untrimmed text. So " Canada" with a leading space matches no
                        ' line and is not blank either, and the selection stays as it was.
                        If companyCounty.Trim = String.Empty Then bxcountryCodes.SelectedItem = Customer.Country
                    End If

                End If
            Catch ex As Exception
                ' Any failure, from building the connection through reading the last column, lands
                ' here. The message is shown and the handler returns normally, so the form still
                ' opens. Boxes assigned before the failing step keep their new text, and later
                ' ones keep their old text.
                MessageBox.Show(ex.Message)
            Finally
                ' Runs after success and after failure alike. Close on a connection that never
                ' opened does nothing, so this line is reached without a second exception when the
                ' constructor or Open failed.
                con.Close()
            End Try
        ElseIf frmMain.ComboUPSAcct.Items.Count = 0 Then
            ' Reached only when the flag is False and ComboUPSAcct on frmMain holds zero items.
            ' One item in that list is enough to skip the database entirely and take the final
            ' branch instead.
            Dim strAppPath As String = Application.StartupPath
            ' As in the first branch, this placeholder keeps con non-Nothing for the Finally block
            ' if building the real connection throws.
            Dim con As New OleDb.OleDbConnection()
            Try
                ' Same connection string as the first branch. Both tables are therefore read from
                ' the same database, and only the table name in the query differs.
                con = New OleDb.OleDbConnection(metroCon & strAppPath & metroConEnd)
                con.Open()

                ' Reads UPSNewTable, not UPSTable, with the same Customer.Sender key and the same
                ' positional parameter binding.
                Dim sql As String = "SELECT * FROM UPSNewTable WHERE CompanyName =@Sender"

                ' The command is built on the open connection. As before, the one positional
                ' parameter below fills the single @Sender placeholder.
                Dim cmd As New OleDb.OleDbCommand(sql, con)
                ' Keyed by Customer.Sender exactly as held, the same value the first branch uses
                ' against UPSTable.
                cmd.Parameters.AddWithValue("@Sender", Customer.Sender)
                ' At most the first matching row is read, and without ORDER BY the database picks
                ' which one when CompanyName repeats.
                Dim rdr As OleDb.OleDbDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
                ' No matching row means no change at all in this branch. That includes the postal
                ' and state labels and the country fallback, which sit inside this block.
                If rdr.Read() Then
                    If IsDBNull(rdr("CustomerNumberQV")) Then
                        ' The credential columns follow the same DBNull-to-empty rule as the
                        ' UPSTable branch, so a null and an empty stored value look the same on
                        ' screen.
                        txt_shipperNumber.Text = String.Empty
                    Else
                        txt_shipperNumber.Text = rdr("CustomerNumberQV").ToString
                    End If

                    ' Same security-code copy as the first branch, read from UPSNewTable instead.
                    ' The two tables must share these column names for the same lines to work.
                    If IsDBNull(rdr("SecurityCodeQV")) Then
                        txt_accessKey.Text = String.Empty
                    Else
                        txt_accessKey.Text = rdr("SecurityCodeQV").ToString
                    End If

                    ' Column names are identical to those read from UPSTable. A column renamed in
                    ' only one table breaks just the branch that reads that table.
                    If IsDBNull(rdr("accesslicencenumberQV")) Then
                        txt_accessLicNum.Text = String.Empty
                    Else
                        txt_accessLicNum.Text = rdr("accesslicencenumberQV").ToString
                    End If

                    ' User ID copied as stored, with no trimming, so stored trailing spaces stay
                    ' in the box.
                    If IsDBNull(rdr("UserIDQV")) Then
                        txt_userID.Text = String.Empty
                    Else
                        txt_userID.Text = rdr("UserIDQV").ToString
                    End If

                    ' Password copied as stored. The next block fills the confirmation box from
                    ' its own column, not from this value.
                    If IsDBNull(rdr("PasswordQV")) Then
                        txt_password.Text = String.Empty
                    Else
                        txt_password.Text = rdr("PasswordQV").ToString
                    End If

                    ' Only this branch reads ConfirmPasswordQV, so both password boxes come from
                    ' stored columns. When the two columns hold the same text, the boxes agree
                    ' without the user retyping; when one is null, that box is blank.
                    If IsDBNull(rdr("ConfirmPasswordQV")) Then
                        txtConfirmPassword.Text = String.Empty
                    Else
                        txtConfirmPassword.Text = rdr("ConfirmPasswordQV").ToString
                    End If

                    ' Cleared even when a row is found. The first branch fills this box from
                    ' Customer.Sender instead.
                    txt_description.Text = String.Empty

                    ' From here the address columns are copied exactly as in the first branch. If
                    ' one throws, the earlier boxes are already updated.
                    If IsDBNull(rdr("Address1QV")) Then
                        txtAddress1.Text = String.Empty
                    Else
                        txtAddress1.Text = rdr("Address1QV").ToString
                    End If

                    ' The second address line may be null. It then shows empty rather than keeping
                    ' the previous text.
                    If IsDBNull(rdr("Address2QV")) Then
                        txtAddress2.Text = String.Empty
                    Else
                        txtAddress2.Text = rdr("Address2QV").ToString
                    End If

                    ' City copied as stored, independent of the country chosen below.
                    If IsDBNull(rdr("CityQV")) Then
                        txt_city.Text = String.Empty
                    Else
                        txt_city.Text = rdr("CityQV").ToString
                    End If

                    ' ProvinceQV fills txt_stateProv even when the labels below are not changed.
                    ' So a province can appear under the label's designer wording.
                    If IsDBNull(rdr("ProvinceQV")) Then
                        txt_stateProv.Text = String.Empty
                    Else
                        ' Free text with no validation against the chosen country.
                        txt_stateProv.Text = rdr("ProvinceQV").ToString
                    End If

                    ' A null CountryQV skips this whole block, including the label change and the
                    ' Customer.Country selection below, so both stay as they were.
                    If IsDBNull(rdr("CountryQV")) Then

                    Else
                        ' Untrimmed value for the exact comparisons. Only the blank test further
                        ' down trims it.
                        Dim companyCounty As String = rdr("CountryQV").ToString
                        ' The table below repeats the first branch entry for entry, including the
                        ' shortened Cote Divoire and East Timor items and the five "(GB)" targets.
                        ' Keeping the two lists identical is what makes both tables select the
                        ' same item for the same stored name.
                        If companyCounty = "Afghanistan" Then bxcountryCodes.SelectedItem = "Afghanistan (AF)"
                        If companyCounty = "Aland Islands" Then bxcountryCodes.SelectedItem = "Aland Islands (AX)"
                        If companyCounty = "Albania" Then bxcountryCodes.SelectedItem = "Albania (AL)"
                        If companyCounty = "Algeria" Then bxcountryCodes.SelectedItem = "Algeria (DZ)"
                        If companyCounty = "American Samoa" Then bxcountryCodes.SelectedItem = "American Samoa (AS)"
                        If companyCounty = "Andorra" Then bxcountryCodes.SelectedItem = "Andorra (AD)"
                        If companyCounty = "Angola" Then bxcountryCodes.SelectedItem = "Angola (AO)"
                        If companyCounty = "Anguilla" Then bxcountryCodes.SelectedItem = "Anguilla (AI)"
                        If companyCounty = "Antigua And Barbuda" Then bxcountryCodes.SelectedItem = "Antigua And Barbuda (AG)"
                        If companyCounty = "Argentina" Then bxcountryCodes.SelectedItem = "Argentina (AR)"
                        If companyCounty = "Armenia" Then bxcountryCodes.SelectedItem = "Armenia (AM)"
                        If companyCounty = "Aruba" Then bxcountryCodes.SelectedItem = "Aruba (AW)"
                        If companyCounty = "Australia" Then bxcountryCodes.SelectedItem = "Australia (AU)"
                        If companyCounty = "Austria" Then bxcountryCodes.SelectedItem = "Austria (AT)"
                        If companyCounty = "Azerbaijan" Then bxcountryCodes.SelectedItem = "Azerbaijan (AZ)"
                        If companyCounty = "Bahamas" Then bxcountryCodes.SelectedItem = "Bahamas (BS)"
                        If companyCounty = "Bahrain" Then bxcountryCodes.SelectedItem = "Bahrain (BH)"
                        If companyCounty = "Bangladesh" Then bxcountryCodes.SelectedItem = "Bangladesh (BD)"
                        If companyCounty = "Barbados" Then bxcountryCodes.SelectedItem = "Barbados (BB)"
                        If companyCounty = "Belarus" Then bxcountryCodes.SelectedItem = "Belarus (BY)"
                        If companyCounty = "Belgium" Then bxcountryCodes.SelectedItem = "Belgium (BE)"
                        If companyCounty = "Belize" Then bxcountryCodes.SelectedItem = "Belize (BZ)"
                        If companyCounty = "Benin" Then bxcountryCodes.SelectedItem = "Benin (BJ)"
                        If companyCounty = "Bermuda" Then bxcountryCodes.SelectedItem = "Bermuda (BM)"
                        If companyCounty = "Bhutan" Then bxcountryCodes.SelectedItem = "Bhutan (BT)"
                        If companyCounty = "Bolivia" Then bxcountryCodes.SelectedItem = "Bolivia (BO)"
                        If companyCounty = "Bosnia And Herzegovina" Then bxcountryCodes.SelectedItem = "Bosnia And Herzegovina (BA)"
                        If companyCounty = "Botswana" Then bxcountryCodes.SelectedItem = "Botswana (BW)"
                        If companyCounty = "Brazil" Then bxcountryCodes.SelectedItem = "Brazil (BR)"
                        If companyCounty = "Brunei" Then bxcountryCodes.SelectedItem = "Brunei (BN)"
                        If companyCounty = "Bulgaria" Then bxcountryCodes.SelectedItem = "Bulgaria (BG)"
                        If companyCounty = "Burkina Faso" Then bxcountryCodes.SelectedItem = "Burkina Faso (BF)"
                        ' As in the first list, "Burma" and "Myanmar" are separate stored names
                        ' with separate targets.
                        If companyCounty = "Burma" Then bxcountryCodes.SelectedItem = "Burma (BU)"
                        If companyCounty = "Burundi" Then bxcountryCodes.SelectedItem = "Burundi (BI)"
                        If companyCounty = "Cabo Verde" Then bxcountryCodes.SelectedItem = "Cabo Verde (CV)"
                        If companyCounty = "Cambodia" Then bxcountryCodes.SelectedItem = "Cambodia (KH)"
                        If companyCounty = "Cameroon" Then bxcountryCodes.SelectedItem = "Cameroon (CM)"
                        ' Worked example: a stored "Canada" selects "Canada (CA)". The label check
                        ' further down still tests Customer.Country, not this value, so a stored
                        ' "Canada" combined with a Customer.Country of "United States (US)" still
                        ' relabels the postal and state fields.
                        If companyCounty = "Canada" Then bxcountryCodes.SelectedItem = "Canada (CA)"
                        If companyCounty = "Cayman Islands" Then bxcountryCodes.SelectedItem = "Cayman Islands (KY)"
                        If companyCounty = "Central African Republic" Then bxcountryCodes.SelectedItem = "Central African Republic (CF)"
                        If companyCounty = "Chad" Then bxcountryCodes.SelectedItem = "Chad (TD)"
                        If companyCounty = "Chile" Then bxcountryCodes.SelectedItem = "Chile (CL)"
                        If companyCounty = "China" Then bxcountryCodes.SelectedItem = "China (CN)"
                        If companyCounty = "Colombia" Then bxcountryCodes.SelectedItem = "Colombia (CO)"
                        If companyCounty = "Comoros" Then bxcountryCodes.SelectedItem = "Comoros (KM)"
                        If companyCounty = "Congo, Democratic Republic Of The" Then bxcountryCodes.SelectedItem = "Congo, Democratic Republic Of The (CD)"
                        If companyCounty = "Congo, Republic Of The" Then bxcountryCodes.SelectedItem = "Congo, Republic Of The (CG)"
                        If companyCounty = "Cook Islands" Then bxcountryCodes.SelectedItem = "Cook Islands (CK)"
                        If companyCounty = "Costa Rica" Then bxcountryCodes.SelectedItem = "Costa Rica (CR)"
                        If companyCounty = "Cote Divoire Ivory Coast" Then bxcountryCodes.SelectedItem = "Cote Divoire (CI)"
                        If companyCounty = "Croatia" Then bxcountryCodes.SelectedItem = "Croatia (HR)"
                        If companyCounty = "Cuba" Then bxcountryCodes.SelectedItem = "Cuba (CU)"
                        If companyCounty = "Curacao" Then bxcountryCodes.SelectedItem = "Curacao (CW)"
                        If companyCounty = "Cyprus" Then bxcountryCodes.SelectedItem = "Cyprus (CY)"
                        If companyCounty = "Czech Republic" Then bxcountryCodes.SelectedItem = "Czech Republic (CZ)"
                        If companyCounty = "Denmark" Then bxcountryCodes.SelectedItem = "Denmark (DK)"
                        If companyCounty = "Djibouti" Then bxcountryCodes.SelectedItem = "Djibouti (DJ)"
                        If companyCounty = "Dominica" Then bxcountryCodes.SelectedItem = "Dominica (DM)"
                        If companyCounty = "Dominican Republic" Then bxcountryCodes.SelectedItem = "Dominican Republic (DO)"
                        If companyCounty = "East Timor Timor-Leste" Then bxcountryCodes.SelectedItem = "East Timor (TL)"
                        If companyCounty = "Ecuador" Then bxcountryCodes.SelectedItem = "Ecuador (EC)"
                        If companyCounty = "Egypt" Then bxcountryCodes.SelectedItem = "Egypt (EG)"
                        If companyCounty = "El Salvador" Then bxcountryCodes.SelectedItem = "El Salvador (SV)"
                        If companyCounty = "England" Then bxcountryCodes.SelectedItem = "England (GB)"
                        If companyCounty = "Equatorial Guinea" Then bxcountryCodes.SelectedItem = "Equatorial Guinea (GQ)"
                        If companyCounty = "Eritrea" Then bxcountryCodes.SelectedItem = "Eritrea (ER)"
                        If companyCounty = "Estonia" Then bxcountryCodes.SelectedItem = "Estonia (EE)"
                        If companyCounty = "Ethiopia" Then bxcountryCodes.SelectedItem = "Ethiopia (ET)"
                        If companyCounty = "Fiji" Then bxcountryCodes.SelectedItem = "Fiji (FJ)"
                        If companyCounty = "Finland" Then bxcountryCodes.SelectedItem = "Finland (FI)"
                        If companyCounty = "France" Then bxcountryCodes.SelectedItem = "France (FR)"
                        If companyCounty = "Gabon" Then bxcountryCodes.SelectedItem = "Gabon (GA)"
                        If companyCounty = "Gambia" Then bxcountryCodes.SelectedItem = "Gambia (GM)"
                        If companyCounty = "Georgia" Then bxcountryCodes.SelectedItem = "Georgia (GE)"
                        If companyCounty = "Germany" Then bxcountryCodes.SelectedItem = "Germany (DE)"
                        If companyCounty = "Ghana" Then bxcountryCodes.SelectedItem = "Ghana (GH)"
                        If companyCounty = "Gibraltar" Then bxcountryCodes.SelectedItem = "Gibraltar (GI)"
                        If companyCounty = "Greece" Then bxcountryCodes.SelectedItem = "Greece (GR)"
                        If companyCounty = "Greenland" Then bxcountryCodes.SelectedItem = "Greenland (GL)"
                        If companyCounty = "Grenada" Then bxcountryCodes.SelectedItem = "Grenada (GD)"
                        If companyCounty = "Guam" Then bxcountryCodes.SelectedItem = "Guam (GU)"
                        If companyCounty = "Guatemala" Then bxcountryCodes.SelectedItem = "Guatemala (GT)"
                        If companyCounty = "Guernsey" Then bxcountryCodes.SelectedItem = "Guernsey (GG)"
                        ' Exact equality keeps "Guinea" here from matching "Guinea Bissau" on the
                        ' next line, the same as in the first list.
                        If companyCounty = "Guinea" Then bxcountryCodes.SelectedItem = "Guinea (GN)"
                        If companyCounty = "Guinea Bissau" Then bxcountryCodes.SelectedItem = "Guinea Bissau (GW)"
                        If companyCounty = "Guyana" Then bxcountryCodes.SelectedItem = "Guyana (GY)"
                        If companyCounty = "Haiti" Then bxcountryCodes.SelectedItem = "Haiti (HT)"
                        If companyCounty = "Honduras" Then bxcountryCodes.SelectedItem = "Honduras (HN)"
                        If companyCounty = "Hong Kong" Then bxcountryCodes.SelectedItem = "Hong Kong (HK)"
                        If companyCounty = "Hungary" Then bxcountryCodes.SelectedItem = "Hungary (HU)"
                        If companyCounty = "India" Then bxcountryCodes.SelectedItem = "India (IN)"
                        If companyCounty = "Indonesia" Then bxcountryCodes.SelectedItem = "Indonesia (ID)"
                        If companyCounty = "Iran" Then bxcountryCodes.SelectedItem = "Iran (IR)"
                        If companyCounty = "Iraq" Then bxcountryCodes.SelectedItem = "Iraq (IQ)"
                        If companyCounty = "Ireland" Then bxcountryCodes.SelectedItem = "Ireland (IE)"
                        If companyCounty = "Isle Of Man" Then bxcountryCodes.SelectedItem = "Isle Of Man (IM)"
                        If companyCounty = "Israel" Then bxcountryCodes.SelectedItem = "Israel (IL)"
                        If companyCounty = "Italy" Then bxcountryCodes.SelectedItem = "Italy (IT)"
                        If companyCounty = "Jamaica" Then bxcountryCodes.SelectedItem = "Jamaica (JM)"
                        If companyCounty = "Japan" Then bxcountryCodes.SelectedItem = "Japan (JP)"
                        If companyCounty = "Jersey" Then bxcountryCodes.SelectedItem = "Jersey (JE)"
                        If companyCounty = "Jordan" Then bxcountryCodes.SelectedItem = "Jordan (JO)"
                        If companyCounty = "Kazakhstan" Then bxcountryCodes.SelectedItem = "Kazakhstan (KZ)"
                        If companyCounty = "Kenya" Then bxcountryCodes.SelectedItem = "Kenya (KE)"
                        If companyCounty = "Kiribati" Then bxcountryCodes.SelectedItem = "Kiribati (KI)"
                        If companyCounty = "Korea, North" Then bxcountryCodes.SelectedItem = "Korea, North (KP)"
                        If companyCounty = "Korea South" Then bxcountryCodes.SelectedItem = "Korea South (KR)"
                        If companyCounty = "Kosovo" Then bxcountryCodes.SelectedItem = "Kosovo (XK)"
                        If companyCounty = "Kuwait" Then bxcountryCodes.SelectedItem = "Kuwait (KW)"
                        If companyCounty = "Kyrgyzstan" Then bxcountryCodes.SelectedItem = "Kyrgyzstan (KG)"
                        If companyCounty = "Laos" Then bxcountryCodes.SelectedItem = "Laos (LA)"
                        If companyCounty = "Latvia" Then bxcountryCodes.SelectedItem = "Latvia (LV)"
                        If companyCounty = "Lebanon" Then bxcountryCodes.SelectedItem = "Lebanon (LB)"
                        If companyCounty = "Lesotho" Then bxcountryCodes.SelectedItem = "Lesotho (LS)"
                        If companyCounty = "Liberia" Then bxcountryCodes.SelectedItem = "Liberia (LR)"
                        If companyCounty = "Libya" Then bxcountryCodes.SelectedItem = "Libya (LY)"
                        If companyCounty = "Liechtenstein" Then bxcountryCodes.SelectedItem = "Liechtenstein (LI)"
                        If companyCounty = "Lithuania" Then bxcountryCodes.SelectedItem = "Lithuania (LT)"
                        If companyCounty = "Luxembourg" Then bxcountryCodes.SelectedItem = "Luxembourg (LU)"
                        If companyCounty = "Macau" Then bxcountryCodes.SelectedItem = "Macau (MO)"
                        If companyCounty = "Macedonia" Then bxcountryCodes.SelectedItem = "Macedonia (MK)"
                        If companyCounty = "Madagascar" Then bxcountryCodes.SelectedItem = "Madagascar (MG)"
                        If companyCounty = "Malawi" Then bxcountryCodes.SelectedItem = "Malawi (MW)"
                        If companyCounty = "Malaysia" Then bxcountryCodes.SelectedItem = "Malaysia (MY)"
                        If companyCounty = "Maldives" Then bxcountryCodes.SelectedItem = "Maldives (MV)"
                        If companyCounty = "Mali" Then bxcountryCodes.SelectedItem = "Mali (ML)"
                        If companyCounty = "Malta" Then bxcountryCodes.SelectedItem = "Malta (MT)"
                        If companyCounty = "Marshall Islands" Then bxcountryCodes.SelectedItem = "Marshall Islands (MH)"
                        If companyCounty = "Mauritania" Then bxcountryCodes.SelectedItem = "Mauritania (MR)"
                        If companyCounty = "Mauritius" Then bxcountryCodes.SelectedItem = "Mauritius (MU)"
                        If companyCounty = "Mexico" Then bxcountryCodes.SelectedItem = "Mexico (MX)"
                        If companyCounty = "Micronesia" Then bxcountryCodes.SelectedItem = "Micronesia (FM)"
                        If companyCounty = "Moldova" Then bxcountryCodes.SelectedItem = "Moldova (MD)"
                        If companyCounty = "Monaco" Then bxcountryCodes.SelectedItem = "Monaco (MC)"
                        If companyCounty = "Mongolia" Then bxcountryCodes.SelectedItem = "Mongolia (MN)"
                        If companyCounty = "Montenegro" Then bxcountryCodes.SelectedItem = "Montenegro (ME)"
                        If companyCounty = "Montserrat" Then bxcountryCodes.SelectedItem = "Montserrat (MS)"
                        If companyCounty = "Morocco" Then bxcountryCodes.SelectedItem = "Morocco (MA)"
                        If companyCounty = "Mozambique" Then bxcountryCodes.SelectedItem = "Mozambique (MZ)"
                        If companyCounty = "Myanmar" Then bxcountryCodes.SelectedItem = "Myanmar (MM)"
                        If companyCounty = "Namibia" Then bxcountryCodes.SelectedItem = "Namibia (NA)"
                        If companyCounty = "Nauru" Then bxcountryCodes.SelectedItem = "Nauru (NR)"
                        If companyCounty = "Nepal" Then bxcountryCodes.SelectedItem = "Nepal (NP)"
                        If companyCounty = "Netherlands" Then bxcountryCodes.SelectedItem = "Netherlands (NL)"
                        If companyCounty = "New Caledonia" Then bxcountryCodes.SelectedItem = "New Caledonia (NC)"
                        If companyCounty = "New Zealand" Then bxcountryCodes.SelectedItem = "New Zealand (NZ)"
                        If companyCounty = "Nicaragua" Then bxcountryCodes.SelectedItem = "Nicaragua (NI)"
                        ' "Niger" and "Nigeria" stay distinct only because each test compares the
                        ' whole string.
                        If companyCounty = "Niger" Then bxcountryCodes.SelectedItem = "Niger (NE)"
                        If companyCounty = "Nigeria" Then bxcountryCodes.SelectedItem = "Nigeria (NG)"
                        If companyCounty = "Niue" Then bxcountryCodes.SelectedItem = "Niue (NU)"
                        If companyCounty = "Norfolk Island" Then bxcountryCodes.SelectedItem = "Norfolk Island (NF)"
                        If companyCounty = "Northern Ireland" Then bxcountryCodes.SelectedItem = "Northern Ireland (GB)"
                        If companyCounty = "Northern Mariana Islands" Then bxcountryCodes.SelectedItem = "Northern Mariana Islands (MP)"
                        If companyCounty = "Norway" Then bxcountryCodes.SelectedItem = "Norway (NO)"
                        If companyCounty = "Oman" Then bxcountryCodes.SelectedItem = "Oman (OM)"
                        If companyCounty = "Pakistan" Then bxcountryCodes.SelectedItem = "Pakistan (PK)"
                        If companyCounty = "Palau" Then bxcountryCodes.SelectedItem = "Palau (PW)"
                        If companyCounty = "Panama" Then bxcountryCodes.SelectedItem = "Panama (PA)"
                        If companyCounty = "Papua New Guinea" Then bxcountryCodes.SelectedItem = "Papua New Guinea (PG)"
                        If companyCounty = "Paraguay" Then bxcountryCodes.SelectedItem = "Paraguay (PY)"
                        If companyCounty = "Peru" Then bxcountryCodes.SelectedItem = "Peru (PE)"
                        If companyCounty = "Peru" Then bxcountryCodes.SelectedItem = "Peru (PE)"
                        If companyCounty = "Philippines" Then bxcountryCodes.SelectedItem = "Philippines (PH)"
                        If companyCounty = "Poland" Then bxcountryCodes.SelectedItem = "Poland (PL)"
                        If companyCounty = "Portugal" Then bxcountryCodes.SelectedItem = "Portugal (PT)"
                        If companyCounty = "Puerto Rico" Then bxcountryCodes.SelectedItem = "Puerto Rico (PR)"
                        If companyCounty = "Qatar" Then bxcountryCodes.SelectedItem = "Qatar (QA)"
                        If companyCounty = "Reunion" Then bxcountryCodes.SelectedItem = "Reunion (RE)"
                        If companyCounty = "Romania" Then bxcountryCodes.SelectedItem = "Romania (RO)"
                        If companyCounty = "Russia" Then bxcountryCodes.SelectedItem = "Russia (RU)"
                        If companyCounty = "Rwanda" Then bxcountryCodes.SelectedItem = "Rwanda (RW)"
                        If companyCounty = "Saint Barthelemy" Then bxcountryCodes.SelectedItem = "Saint Barthelemy (BL)"
                        If companyCounty = "Saint Helena" Then bxcountryCodes.SelectedItem = "Saint Helena (SH)"
                        If companyCounty = "Saint Kitts And Nevis" Then bxcountryCodes.SelectedItem = "Saint Kitts And Nevis (KN)"
                        If companyCounty = "Saint Lucia" Then bxcountryCodes.SelectedItem = "Saint Lucia (LC)"
                        If companyCounty = "Saint Martin" Then bxcountryCodes.SelectedItem = "Saint Martin (MF)"
                        If companyCounty = "Saint Pierre And Miquelon" Then bxcountryCodes.SelectedItem = "Saint Pierre And Miquelon (PM)"
                        If companyCounty = "Saint Vincent And Grenadines" Then bxcountryCodes.SelectedItem = "Saint Vincent And Grenadines (VC)"
                        If companyCounty = "Samoa" Then bxcountryCodes.SelectedItem = "Samoa (WS)"
                        If companyCounty = "San Marino" Then bxcountryCodes.SelectedItem = "San Marino (SM)"
                        If companyCounty = "Sao Tome And Principe" Then bxcountryCodes.SelectedItem = "Sao Tome And Principe (ST)"
                        If companyCounty = "Saudi Arabia" Then bxcountryCodes.SelectedItem = "Saudi Arabia (SA)"
                        ' Scotland selects its own "(GB)" item, the same as in the UPSTable list.
                        If companyCounty = "Scotland" Then bxcountryCodes.SelectedItem = "Scotland (GB)"
                        If companyCounty = "Senegal" Then bxcountryCodes.SelectedItem = "Senegal (SN)"
                        If companyCounty = "Serbia" Then bxcountryCodes.SelectedItem = "Serbia (RS)"
                        If companyCounty = "Seychelles" Then bxcountryCodes.SelectedItem = "Seychelles (SC)"
                        If companyCounty = "Sierra Leone" Then bxcountryCodes.SelectedItem = "Sierra Leone (SL)"
                        If companyCounty = "Singapore" Then bxcountryCodes.SelectedItem = "Singapore (SG)"
                        If companyCounty = "Sint Maarten" Then bxcountryCodes.SelectedItem = "Sint Maarten (SX)"
                        If companyCounty = "Slovakia" Then bxcountryCodes.SelectedItem = "Slovakia (SK)"
                        If companyCounty = "Slovenia" Then bxcountryCodes.SelectedItem = "Slovenia (SI)"
                        If companyCounty = "Solomon Islands" Then bxcountryCodes.SelectedItem = "Solomon Islands (SB)"
                        If companyCounty = "Somalia" Then bxcountryCodes.SelectedItem = "Somalia (SO)"
                        If companyCounty = "South Africa" Then bxcountryCodes.SelectedItem = "South Africa (ZA)"
                        If companyCounty = "South Sudan" Then bxcountryCodes.SelectedItem = "South Sudan (SS)"
                        If companyCounty = "Spain" Then bxcountryCodes.SelectedItem = "Spain (ES)"
                        If companyCounty = "Sri Lanka" Then bxcountryCodes.SelectedItem = "Sri Lanka (LK)"
                        If companyCounty = "Sudan" Then bxcountryCodes.SelectedItem = "Sudan (SD)"
                        If companyCounty = "Suriname" Then bxcountryCodes.SelectedItem = "Suriname (SR)"
                        If companyCounty = "Swaziland" Then bxcountryCodes.SelectedItem = "Swaziland (SZ)"
                        If companyCounty = "Sweden" Then bxcountryCodes.SelectedItem = "Sweden (SE)"
                        If companyCounty = "Switzerland" Then bxcountryCodes.SelectedItem = "Switzerland (CH)"
                        If companyCounty = "Syria" Then bxcountryCodes.SelectedItem = "Syria (SY)"
                        If companyCounty = "Taiwan" Then bxcountryCodes.SelectedItem = "Taiwan (TW)"
                        If companyCounty = "Tajikistan" Then bxcountryCodes.SelectedItem = "Tajikistan (TJ)"
                        If companyCounty = "Tanzania" Then bxcountryCodes.SelectedItem = "Tanzania (TZ)"
                        If companyCounty = "Thailand" Then bxcountryCodes.SelectedItem = "Thailand (TH)"
                        If companyCounty = "Togo" Then bxcountryCodes.SelectedItem = "Togo (TG)"
                        If companyCounty = "Tonga" Then bxcountryCodes.SelectedItem = "Tonga (TO)"
                        If companyCounty = "Trinidad And Tobago" Then bxcountryCodes.SelectedItem = "Trinidad And Tobago (TT)"
                        If companyCounty = "Tunisia" Then bxcountryCodes.SelectedItem = "Tunisia (TN)"
                        If companyCounty = "Turkey" Then bxcountryCodes.SelectedItem = "Turkey (TR)"
                        If companyCounty = "Turkmenistan" Then bxcountryCodes.SelectedItem = "Turkmenistan (TM)"
                        If companyCounty = "Turks And Caicos Islands" Then bxcountryCodes.SelectedItem = "Turks And Caicos Islands (TC)"
                        If companyCounty = "Tuvalu" Then bxcountryCodes.SelectedItem = "Tuvalu (TV)"
                        If companyCounty = "Uganda" Then bxcountryCodes.SelectedItem = "Uganda (UG)"
                        If companyCounty = "Ukraine" Then bxcountryCodes.SelectedItem = "Ukraine (UA)"
                        If companyCounty = "United Arab Emirates" Then bxcountryCodes.SelectedItem = "United Arab Emirates (AE)"
                        If companyCounty = "United Kingdom" Then bxcountryCodes.SelectedItem = "United Kingdom (GB)"
                        ' A stored "United States" selects "United States (US)" here. The label
                        ' change below still tests Customer.Country, so if that holds another
                        ' country the labels are left alone even though the US item is selected.
                        If companyCounty = "United States" Then bxcountryCodes.SelectedItem = "United States (US)"
                        If companyCounty = "Uruguay" Then bxcountryCodes.SelectedItem = "Uruguay (UY)"
                        If companyCounty = "Uzbekistan" Then bxcountryCodes.SelectedItem = "Uzbekistan (UZ)"
                        If companyCounty = "Vanuatu" Then bxcountryCodes.SelectedItem = "Vanuatu (VU)"
                        If companyCounty = "Vatican City" Then bxcountryCodes.SelectedItem = "Vatican City (VA)"
                        If companyCounty = "Venezuela" Then bxcountryCodes.SelectedItem = "Venezuela (VE)"
                        If companyCounty = "Vietnam" Then bxcountryCodes.SelectedItem = "Vietnam (VN)"
                        ' Comma spelling as in the first list. "Virgin Islands U.S" on the next
                        ' line must also match exactly, with no trailing period.
                        If companyCounty = "Virgin Islands, British" Then bxcountryCodes.SelectedItem = "Virgin Islands, British (VG)"
                        If companyCounty = "Virgin Islands U.S" Then bxcountryCodes.SelectedItem = "Virgin Islands U.S (VI)"
                        If companyCounty = "Wales" Then bxcountryCodes.SelectedItem = "Wales (GB)"
                        If companyCounty = "Yemen" Then bxcountryCodes.SelectedItem = "Yemen (YE)"
                        If companyCounty = "Zambia" Then bxcountryCodes.SelectedItem = "Zambia (ZM)"
                        ' After the last entry, a non-blank value that matched nothing leaves the
                        ' selection as it was. The Nothing check below fills it from
                        ' Customer.Country only when the combo had no selection at all.
                        If companyCounty = "Zimbabwe" Then bxcountryCodes.SelectedItem = "Zimbabwe (ZW)"
                        ' Blank text, such as "" or "   ", selects Customer.Country here. The
                        ' later Nothing check fires whenever the combo has no selected item at
                        ' that point. That covers a combo that started empty with an unmatched
                        ' stored name, and a Customer.Country that is not among the items. In the
                        ' second case the retry sets the same value and the selection still stays
                        ' empty.
                        If companyCounty.Trim = String.Empty Then bxcountryCodes.SelectedItem = Customer.Country

                        ' The labels change only when Customer.Country is exactly "United States (US)".
                        ' Nothing here sets them for any other country, so they keep whatever text
                        ' they had.
                        If Customer.Country = "United States (US)" Then
                            ' Set only when Customer.Country equals "United States (US)" exactly,
                            ' using the same exact comparison as the country table. For example
                            ' "United States" without the bracketed code leaves both labels
                            ' unchanged.
                            lblPostal.Text = "Postal Code"
                            ' Changed together with the postal label. Nothing in this method ever
                            ' sets either label back, so they keep these texts until other code
                            ' changes them.
                            lbl_stateProv.Text = "State/Province/Region"
                        End If
                        ' This runs after the country lookup and the blank check, and only when
                        ' neither selected a country, so the stored country wins over Customer.Country.
                        If bxcountryCodes.SelectedItem Is Nothing Then bxcountryCodes.SelectedItem = Customer.Country
                    End If

                End If
            Catch ex As Exception
                ' As in the first branch, the message is shown and loading continues. A failure
                ' before the country block also skips the label change and the Customer.Country
                ' fallback, so both stay as they were.
                MessageBox.Show(ex.Message)
            Finally
                ' Closes the connection on both paths. Close on a connection that never opened
                ' does nothing, so this cannot raise a second error.
                con.Close()
            End Try
        Else
            ' With companies present and no flag, the database is not read. Only the labels and
            ' the country come from Customer.Country, and the credential and address boxes keep their
            ' current text.
            If Customer.Country = "United States (US)" Then
                ' In this branch Customer.Country alone decides the labels, since no row is read.
                ' For example "United States (US)" changes both labels, while "Canada (CA)" leaves
                ' their designer text in place.
                lblPostal.Text = "Postal Code"
                ' Paired with the postal label and set under the same condition. There is no Else
                ' that resets either label for other countries.
                lbl_stateProv.Text = "State/Province/Region"
            End If
            ' If Customer.Country is not one of cbo_stateProv' items, the selection does not move to it.
            bxcountryCodes.SelectedItem = Customer.Country
        End If
    End Sub
End Class
