Imports ElnoLin.Services

<Collection("StandIn")>
Public Class UpsRegistrationTests
    Private Shared Function Sent() As Integer
        SyncLock Program.Requests
            Return Program.Requests.Where(Function(r) r.StartsWith("/ups/registration")).Count()
        End SyncLock
    End Function

    Private Shared Function Register(account As String, Optional invoice As String = "", Optional amount As String = "125.50", Optional country As String = "Canada", Optional postcode As String = "78701") As List(Of String)
        Dim screen As New upsValidation
        screen.Show()
        screen.txtAcct.Text = account
        screen.txtZip.Text = postcode
        screen.cboCountry.SelectedItem = country
        If invoice <> "" Then
            screen.txtInvoiceNum.Text = invoice
            screen.dtInvoiceDate.Value = Date.Today.AddDays(-10)
            screen.txtInvoiceAmount.Text = amount
            screen.cboCurrency.SelectedItem = "Australian Dollar"
        End If
        Try
            Return Answering(Sub() screen.Button1.PerformClick())
        Finally
            screen.Dispose()
        End Try
    End Function

    <Fact>
    Sub WrongInvoiceAcceptedRegistrationAndTakenNameEachTakeTheirPath()
        Remove("elnolin.mdb")
        Remove("Data/database.mdb")
        Execute("Data/database.mdb", "INSERT INTO Customers ([Account No]) VALUES (?)", "A1B2C3")
        Execute("Data/database.mdb", "INSERT INTO Customers ([Account No]) VALUES (?)", "D4E5F6")

        Assert.Equal("UPS Registration Service Response|Invalid customer information.", Assert.Single(Register("A1B2C3", "INV1000", "0")))
        Assert.True(IsDBNull(Read("Data/database.mdb", "SELECT * FROM Customers WHERE [Account No] = ?", "Is Registered with UPS", "A1B2C3")))
        Assert.Null(Read("Data/database.mdb", "SELECT * FROM upsUsernameValidation WHERE [Account Number] = ?", "Entity Type", "A1B2C3"))

        Assert.Equal("UPS Registration Service Response|Account already exists.", Assert.Single(Register("A1B2C3", "INV1001")))
        Assert.Equal("Yes", Read("Data/database.mdb", "SELECT * FROM Customers WHERE [Account No] = ?", "Is Registered with UPS", "A1B2C3"))

        Dim said = Register("D4E5F6")
        Assert.Equal("UPS Registration Service Response|Account already exists", Assert.Single(said))
        Assert.Equal("Customer", Read("Data/database.mdb", "SELECT * FROM upsUsernameValidation WHERE [Account Number] = ?", "Entity Type", "D4E5F6"))
        Assert.True(IsDBNull(Read("Data/database.mdb", "SELECT * FROM Customers WHERE [Account No] = ?", "Is Registered with UPS", "D4E5F6")))
    End Sub

    <Fact>
    Sub EntryTheChecksRefuseSendsNothing()
        Dim before = Sent()
        Dim said = Register("12")
        Assert.StartsWith("UPS Registration Service Response|Please review the following errors:", Assert.Single(said))
        Assert.DoesNotContain("Postcode Must be MIN", Assert.Single(Register("12", country:="Australia", postcode:="2000")))
        Assert.Equal(before, Sent())
    End Sub

    <Fact>
    Sub LoadSelectsTheStoredRegionAndClosingKeepsWhatWasTyped()
        Remove("elnolin.mdb")
        For Each region In {"95", "96", "163"}
            Execute("elnolin.mdb", "UPDATE tbl_customer SET state = ?, c_type = ?", "State " & region, "Partnership")
            Using screen As New upsValidation
                screen.Show()
                Assert.Equal("S" & region, screen.stateComboBox.SelectedItem)
                Assert.Equal("Partnership", StandIn.Field(screen, "companyType"))
            End Using
        Next
        Dim typed As New upsValidation
        typed.Show()
        typed.companyTextBox.Text = "Typed Co"
        Assert.Empty(Answering(Sub() typed.Close()))
        Assert.Equal("Typed Co", typed.companyTextBox.Text)
    End Sub
End Class
