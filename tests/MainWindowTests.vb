Imports Microsoft.Win32

Public Class MainWindowTests
    Private Const TrialKey As String = "Software\Microsoft\Windows\RunOnce"

    Private Shared Function Encrypted(text As String) As String
        Return Crypto.Cipher.Encrypt(text, "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128)
    End Function

    Private Shared Function StoredTrial() As Object
        Return Registry.GetValue("HKEY_CURRENT_USER\" & TrialKey, "Open", Nothing)
    End Function

    <Fact>
    Sub FirstRunStartsATrialWithTheWindowEnabled()
        Remove("chsort_member.accdb")
        Registry.CurrentUser.CreateSubKey(TrialKey).DeleteValue("Open", False)
        Dim window As New frmMain
        Try
            window.Show()
            Assert.True(window.Enabled)
            Assert.Equal("ElnoLin", window.Text)
            Dim expiry = CDate(Crypto.Cipher.Decrypt(CStr(StoredTrial()), "PLACEHOLDER_PASSPHRASE", "PLACEHOLDER_SALT", "PLACEHOLDER_HASH_ALGORITHM", 7, "PLACEHOLDER_INIT_VECTOR", 128))
            Assert.Equal(Date.Today.AddDays(21), expiry)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Form3)
            CloseAll()
            ' The second start, on the same data files, reads the licence that the first one wrote.
            window = New frmMain
            window.Show()
            Assert.True(window.Enabled)
            Assert.Equal(expiry, AppGlobals.ExpiryDate)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Form3)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub ExpiredTrialDisablesTheWindowAndOpensActivation()
        Remove("chsort_member.accdb")
        Registry.SetValue("HKEY_CURRENT_USER\" & TrialKey, "Open", Encrypted(Date.Today.AddDays(-1).ToShortDateString()))
        Dim window As New frmMain
        Try
            window.Show()
            Assert.False(window.Enabled)
            Dim activation = Application.OpenForms.OfType(Of Form3).Single()
            Assert.Equal(AppGlobals.MachineId, activation.Label6.Text)
            Assert.Matches("^\w{4}-\w{4}-\w{4}$", activation.Label6.Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Theory>
    <InlineData(3, True)>
    <InlineData(-1, False)>
    Sub StoredLicenceHoldsUntilItsDate(daysLeft As Integer, enabled As Boolean)
        FirstRunStartsATrialWithTheWindowEnabled() ' the licence below replaces the one that the first run wrote
        Dim expiry = Date.Today.AddDays(daysLeft).ToShortDateString()
        Execute("chsort_member.accdb", "UPDATE chsort_member SET memberno=?", Encrypted(AppGlobals.MachineId.Replace("-", "") & expiry & "PLACEHOLDER_LICENSE_SUFFIX"))
        Dim window As New frmMain
        Try
            window.Show()
            Assert.Equal(enabled, window.Enabled)
            Assert.Equal(Not enabled, Application.OpenForms.OfType(Of Form3).Any())
            If enabled Then Assert.Contains("expiry date: " & expiry, window.StatusLabel.Text)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Sub DroppedExportFileFillsTheBoxesAndColumns()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "elnolin-export")
        IO.Directory.CreateDirectory(folder)
        Dim file = IO.Path.Combine(folder, "orders.csv")
        IO.File.WriteAllText(file, """Ship To"",Company,Street,Weight" & vbCrLf & "Ann,Acme,1 Main St,4" & vbCrLf)
        Using window As New frmMain
            DropFile(window, file)
            Assert.Equal(file, window.SpreadsheetTextBox.Text)
            Assert.Equal(folder, window.OutputFolderTextBox.Text)
            Assert.Equal({"Ship To", "Company", "Street", "Weight"}, Globals.ExportNames.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub ActivationRefusesAKeyThatIsNotValid()
        Using activation As New Form3
            activation.Show()
            activation.txtSerial.Text = "<not-a-key<"
            Dim said = Answering(Sub() activation.Button2.PerformClick())
            Assert.StartsWith("|Error Occured Validating Serial", Assert.Single(said))
            activation.txtSerial.Text = "not-a-key"
            Assert.Equal("|Serial number entered is invalid.", Assert.Single(Answering(Sub() activation.Button2.PerformClick())))
            Assert.Null(Registry.GetValue("HKEY_CURRENT_USER\Software\CourierTracker", "SN", Nothing))
        End Using
    End Sub
End Class
