Imports Microsoft.Win32

Public Class SetupTests
    Private Shared Function AddressBoxes(screen As frmSetup) As TextBox()
        Return {screen.txtName, screen.txtCo, screen.txtStreet1, screen.txtStreet2, screen.txtCity, screen.txtState, screen.txtZip, screen.txtCountry,
                screen.txtWeight, screen.txtLength, screen.txtWidth, screen.txtHeight, screen.txtUPSName, screen.txtUPSCo, screen.txtUPSStreet1,
                screen.txtUPSStreet2, screen.txtUPSCity, screen.txtUPSState, screen.txtUPSZip, screen.txtUPSCountry, screen.txtUPSWeight,
                screen.txtUPSLength, screen.txtUPSWidth, screen.txtUPSHeight}
    End Function

    <Fact>
    Sub SetupSavesEachAddressBoxInItsOwnColumn()
        Remove("Data.mdb")
        Dim screen As New frmSetup
        screen.Show()
        Dim boxes = AddressBoxes(screen)
        For i = 0 To boxes.Length - 1
            boxes(i).Text = "value" & i
        Next
        screen.txtCity.Text = screen.txtStreet1.Text
        Assert.Equal("|Name, Company, Street1, State, Zip, and City must be different.", Assert.Single(Answering(Sub() screen.Close())))
        Assert.True(screen.Visible)
        screen.txtCity.Text = "value4"
        Assert.Empty(Answering(Sub() screen.Close()))

        Using again As New frmSetup
            again.Show()
            Assert.Equal(Enumerable.Range(0, 24).Select(Function(i) "value" & i), AddressBoxes(again).Select(Function(b) b.Text))
        End Using
    End Sub

    <Fact>
    Sub ExportSetupSavesCustomerInfoAndShowsItAgain()
        Remove("CourierData.mdb")
        AppGlobals.MachineId = "ab12-cd34-ef56"
        Try
            Dim screen As New frmSetup2
            screen.Show()
            screen.defaultCharge.Text = "12"
            screen.txtCompany.Text = "Acme Freight"
            screen.txtStreet1.Text = "1 Dock Rd"
            screen.txtCity.Text = "Austin"
            screen.txtState.Text = "tx"
            screen.txtZip.Text = "78701"
            screen.txtCountry.Text = "US"
            screen.radioOccasional.Checked = True
            screen.radioStartUPS.Checked = True
            screen.RadioUPSRetail.Checked = True
            Assert.Empty(Answering(Sub() screen.Close()))

            Using again As New frmSetup2
                again.Show()
                Assert.Equal("ab12-cd34-ef56", again.labelCurrentKey.Text)
                Assert.Equal({"Excel", "12", "Acme Freight", "1 Dock Rd", "Austin", "TX", "78701", "US"},
                             {CStr(again.fileType.SelectedItem), again.defaultCharge.Text, again.txtCompany.Text, again.txtStreet1.Text, again.txtCity.Text, again.txtState.Text, again.txtZip.Text, again.txtCountry.Text})
                Assert.Equal({True, True, True, True}, {again.radioBoth.Checked, again.radioOccasional.Checked, again.radioStartUPS.Checked, again.RadioUPSRetail.Checked})
                again.txtCountry.Text = "USA"
                Assert.Empty(Answering(Sub() again.Button3.PerformClick()))
            End Using
            Assert.Equal("USA", Read("CourierData.mdb", "SELECT cCountry FROM CustomerInfo", "cCountry"))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub RegisterRefusesAKeyThatIsNotValidAndWritesNothing()
        Remove("CourierData.mdb")
        AppGlobals.MachineId = "ab12-cd34-ef56"
        Using screen As New frmSetup2
            screen.Show()
            For Each key In {"not a key", "5not-a-key5"}
                screen.txtSerial.Text = key
                Assert.Equal("|This registration key is not valid", Assert.Single(Answering(Sub() screen.Button4.PerformClick())))
            Next
            Assert.Null(Registry.GetValue("HKEY_CURRENT_USER\Software\Courier", "Key", Nothing))
        End Using
        Assert.Equal("Excel", Read("CourierData.mdb", "SELECT cName1 FROM CustomerInfo", "cName1"))
    End Sub

    <Fact>
    Sub FileTypeListsTheColumnsOfTheChosenExportFile()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "elnolin-columns.csv")
        IO.File.WriteAllText(file, "Consignee,City,Kg" & vbCrLf)
        Try
            DropFile(My.Forms.frmMain, file)
            AppGlobals.MachineId = "ab12-cd34-ef56"
            My.Forms.frmSetup2.Show()
            My.Forms.frmSetup2.Button1.PerformClick()
            Dim fileType = Application.OpenForms.OfType(Of NewFields).Single()
            Assert.Equal({"", "Consignee", "City", "Kg"}, fileType.cboCity.Items.Cast(Of String))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub MenuOpensItsScreens()
        Using window As New frmMain
            Try
                window.OptionsMenuItem.PerformClick()
                window.HelpTopicsMenuItem.PerformClick()
                window.GettingStartedMenuItem.PerformClick()
                Assert.True(window.AboutMenuItem.Available)
                window.AboutMenuItem.PerformClick()
                Dim open = Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType()).ToList()
                Assert.Subset(open.ToHashSet(), {GetType(frmSetup2), GetType(frmHelpMap), GetType(frmSetup), GetType(formNew)}.ToHashSet())
                Assert.Equal("|Scoreboard is not available", Assert.Single(Answering(Sub() My.Forms.formNew.Button1.PerformClick())))
                Assert.True(My.Forms.frmSetup2.Button3.Visible)
                Answering(Sub() My.Forms.frmSetup2.Button3.PerformClick())
                Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is ServiceSetup)
            Finally
                CloseAll()
            End Try
        End Using
    End Sub

    <Fact>
    Sub ProgressDialogRunsItsWorkerAndCloses()
        Dim progress As New Dialog1
        Dim guard As New Timer With {.Interval = 10000}
        AddHandler guard.Tick, Sub() progress.Close()
        guard.Start()
        Assert.Equal(DialogResult.OK, progress.ShowDialog())
        guard.Dispose()
        Assert.True(My.Forms.frmMain.Enabled)
        Assert.False(progress.Button2.Visible)
    End Sub
End Class
