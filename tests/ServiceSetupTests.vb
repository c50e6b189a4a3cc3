Public Class ServiceSetupTests
    <Fact>
    Sub SavedCredentialsShowAgainEachInItsColumn()
        Remove("courierdb.accdb")
        Dim screen As New ServiceSetup
        screen.Show()
        screen.txtFedexAuthorization.Text = "key1"
        screen.txtFedexPassword.Text = "pass1"
        screen.txtFedexAcct.Text = "510087"
        screen.txtFedexMeter.Text = "118"
        screen.txtUPSLicNo.Text = "LIC9"
        screen.txtUPSUser.Text = "shipper"
        screen.txtUPSPassword.Text = "secret"
        screen.txtUPSAcct.Text = "A1B2C3"
        Assert.Empty(Answering(Sub() screen.Button3.PerformClick()))
        Assert.True(screen.IsDisposed)

        Using again As New ServiceSetup
            again.Show()
            Assert.Equal({"key1", "pass1", "510087", "118", "LIC9", "shipper", "secret", "A1B2C3"},
                         {again.txtFedexAuthorization.Text, again.txtFedexPassword.Text, again.txtFedexAcct.Text, again.txtFedexMeter.Text,
                          again.txtUPSLicNo.Text, again.txtUPSUser.Text, again.txtUPSPassword.Text, again.txtUPSAcct.Text})
        End Using
    End Sub
End Class
