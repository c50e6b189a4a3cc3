Public Class StartTests
    <Fact>
    Sub SplashShowsCopyCountAndVersion()
        Main.cCount = 7
        Using splash As New SplashScreen1
            splash.Show()
            Assert.Equal("Copies monitored: 7", splash.lblCopy.Text)
            Assert.Equal("Software Version: " & Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString(), splash.lblDevVersion.Text)
            Assert.NotNull(splash.BackgroundImage)
        End Using
    End Sub

    Private Shared Function OpenFileType() As NewFields
        Globals.ExportNames = New ArrayList From {"ShipTo", "Firm", "Addr1", "Addr2", "Town", "Region", "Post", "Nation", "Lbs", "L", "W", "H"}
        Dim screen As New NewFields
        screen.Show()
        Return screen
    End Function

    <Fact>
    Sub FileTypeWithABlankFieldIsRefusedAndStoresNothing()
        Globals.Company = String.Empty
        Using screen = OpenFileType()
            Dim boxes = {screen.cboName, screen.cboCompany, screen.cboStreet1, screen.cboStreet2, screen.cboCity, screen.cboState, screen.cboZip, screen.cboCountry, screen.cboWeight, screen.cboLen, screen.cboWid}
            For i = 0 To boxes.Length - 1
                boxes(i).SelectedIndex = i + 1
            Next
            screen.cboHeight.SelectedIndex = 0
            Dim captions = Answering(Sub() screen.Button3.PerformClick())
            Assert.Equal("Invalid Entry", Assert.Single(captions).Split("|"c)(0))
            Assert.Equal(String.Empty, Globals.Company)
            Assert.NotEqual(DialogResult.OK, screen.DialogResult)
        End Using
    End Sub

    <Fact>
    Sub FileTypeStoresAllTwelveChoices()
        Using screen = OpenFileType()
            Assert.Equal(13, screen.cboHeight.Items.Count)
            Dim boxes = {screen.cboName, screen.cboCompany, screen.cboStreet1, screen.cboStreet2, screen.cboCity, screen.cboState, screen.cboZip, screen.cboCountry, screen.cboWeight, screen.cboLen, screen.cboWid, screen.cboHeight}
            For i = 0 To boxes.Length - 1
                boxes(i).SelectedIndex = i + 1
            Next
            Dim captions = Answering(Sub() screen.Button3.PerformClick())
            Assert.Empty(captions)
            Assert.Equal(DialogResult.OK, screen.DialogResult)
            Assert.Equal({"ShipTo", "Firm", "Addr1", "Addr2", "Town", "Region", "Post", "Nation", "Lbs", "L", "W", "H"},
                         {Globals.Name, Globals.Company, Globals.Street1, Globals.Street2, Globals.City, Globals.State, Globals.Zip, Globals.Country, Globals.Weight, Globals.Len, Globals.Wid, Globals.Height})
        End Using
    End Sub
End Class
