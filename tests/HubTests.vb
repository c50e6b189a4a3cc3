Public Class HubTests
    <Fact>
    Sub TransportationChargesExcludeTheOtherBoxesBothWays()
        Using hub As New Hub
            hub.Show()
            Dim others = {hub.chkCOD, hub.chk_LabelBypassW_Rightjustify, hub.chk_sortedBypassW_LeftcPostalMarkHanging, hub.chk_sortedBypassW_Bold, hub.chkCOL30, hub.chkOption1, hub.chkOption2, hub.chkOption3}
            For Each other In others
                other.Checked = True
            Next
            hub.chkC_dltransportationcharges.Checked = True
            Assert.All(others, Sub(box) Assert.False(box.Checked))
            For Each other In others
                hub.chkC_dltransportationcharges.Checked = True
                other.Checked = True
                Assert.False(hub.chkC_dltransportationcharges.Checked, other.Name)
            Next
        End Using
    End Sub

    <Fact>
    Sub AddressValidationRequestCarriesTheAddressAndStoredCredentials()
        Remove("courierdb.accdb")
        Dim setup As New ServiceSetup
        setup.Show()
        setup.txtFedexAuthorization.Text = "hub-key"
        setup.txtFedexPassword.Text = "hub-pass"
        setup.txtFedexAcct.Text = "222333"
        setup.txtFedexMeter.Text = "444"
        Assert.Empty(Answering(Sub() setup.Button3.PerformClick()))

        Using hub As New Hub
            Dim request = hub.CreateAddressValidationRequest("1 Main St", "Suite 4", "Memphis", "TN", "38118", "Acme")
            Assert.Equal({"hub-key", "hub-pass", "222333", "444"}, {request.WebAuthenticationDetail.UserCredential.Key, request.WebAuthenticationDetail.UserCredential.Password, request.ClientDetail.AccountNumber, request.ClientDetail.MeterNumber})
            Dim address = Assert.Single(request.AddressesToValidate)
            Assert.Equal({"1 Main St", "Suite 4"}, address.Address.StreetLines)
            Assert.Equal("Acme", address.CompanyName)
            Assert.Equal({"Memphis", "TN", "38118"}, {address.Address.City, address.Address.StateOrProvinceCode, address.Address.PostalCode})

            Dim plain = Assert.Single(hub.CreateAddressValidationRequest("1 Main St", "  ", "Memphis", "TN", "38118", " ").AddressesToValidate)
            Assert.Equal({"1 Main St"}, plain.Address.StreetLines)
            Assert.Null(plain.CompanyName)
            Assert.Equal({"1 Main St"}, hub.CreateAddressValidationRequest("1 Main St", Nothing, "Memphis", "TN", "38118", "Acme").AddressesToValidate(0).Address.StreetLines)
        End Using
    End Sub
End Class
