Public Class UpsAccountTests
    <Fact>
    Sub AccountScreenShowsTheStoredAccount()
        Remove("CourierData.mdb")
        Remove("codb030.mdb")
        Execute("CourierData.mdb", "UPDATE CustomerInfo SET cCompany = ?", "Acme Freight")
        Execute("codb030.mdb", "INSERT INTO UPSNewTable (CompanyName, CustomerNumberQV, SecurityCodeQV, accesslicencenumberQV, UserIDQV, PasswordQV, ConfirmPasswordQV, Address1QV, Address2QV, CityQV, ProvinceQV) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                "Acme Freight", "A1B2C3", "sec-9", "LIC-7", "acme", "pw1", "pw1", "1 Dock Rd", "Unit 2", "Austin", "TX")
        AppGlobals.MachineId = "ab12-cd34-ef56"
        Try
            My.Forms.frmSetup2.Show()
            My.Forms.frmSetup2.btnIntializeUPS.PerformClick()
            Dim account = Application.OpenForms.OfType(Of upsAccessLic).Single()
            Assert.Equal({"A1B2C3", "sec-9", "LIC-7", "acme", "pw1", "pw1", "1 Dock Rd", "Unit 2", "Austin", "TX"},
                         {account.txt_shipperNumber.Text, account.txt_accessKey.Text, account.txt_accessLicNum.Text, account.txt_userID.Text, account.txt_password.Text,
                          account.txtConfirmPassword.Text, account.txtAddress1.Text, account.txtAddress2.Text, account.txt_city.Text, account.txt_stateProv.Text})
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub AddAccountAcceptsOnlyAStoredSixCharacterNumber()
        Remove("codb030.mdb")
        Execute("codb030.mdb", "INSERT INTO ship_ups (domestic_acct) VALUES (?)", "X12Y34")
        Try
            Dim screen As New upsAddNegotiated
            screen.Show()
            screen.txtAcct.Text = "X12Y3"
            Assert.Equal("Error|The account number should be 6 digits", Assert.Single(Answering(Sub() screen.Button1.PerformClick())))
            screen.txtAcct.Text = "Q99Q99"
            Assert.Equal("|Account not found in the Shipper database.", Assert.Single(Answering(Sub() screen.Button1.PerformClick())))
            Assert.False(shipper.upsAccount)
            screen.txtAcct.Text = " X12Y34 "
            Assert.Empty(Answering(Sub() screen.Button1.PerformClick()))
            Assert.True(screen.IsDisposed)
            Assert.True(shipper.upsAccount)
            Assert.Equal("X12Y34", shipper.upsAccountNumber)
            Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is upsValidation)
        Finally
            CloseAll()
        End Try
    End Sub
End Class
