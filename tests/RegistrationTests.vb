Imports Microsoft.Win32
Imports ElnoLin.Services

<Collection("StandIn")>
Public Class RegistrationTests

    Private Shared Function Sent(path As String) As Integer
        SyncLock Program.Requests
            Return Program.Requests.Where(Function(r) r.StartsWith(path)).Count()
        End SyncLock
    End Function

    <Fact>
    Sub SerialRefusesAKey()
        Using screen As New serial
            screen.Show()
            screen.txtSerial.Text = ""
            Assert.Equal("|Please enter registration keyword.", Assert.Single(Answering(Sub() screen.Button2.PerformClick())))
            screen.txtSerial.Text = "<a-key<"
            Assert.Single(Answering(Sub() screen.Button2.PerformClick()))
            Assert.False(screen.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub ExtensionRefusesAMalformedEmailWithoutSending()
        Dim before = Sent("/c/extension.php")
        Using screen As New frmExtension
            screen.Show()
            Assert.True(screen.TextBox1.Focused OrElse screen.ActiveControl Is screen.TextBox1)
            For Each address In {"", "not-an-address"}
                screen.TextBox1.Text = address
                Assert.Equal("|Invalid email address. Try again", Assert.Single(Answering(Sub() screen.Button1.PerformClick())))
            Next
        End Using
        Assert.Equal(before, Sent("/c/extension.php"))
    End Sub

    Private Shared Function Filled() As comRes
        Dim screen As New comRes
        screen.Show()
        screen.txtName.Text = "Ann Lee"
        screen.txtCompany.Text = "Acme Freight"
        screen.txtEmail.Text = "ann@example.com"
        screen.txtconfirm.Text = "ANN@example.com"
        screen.txtPhone.Text = "5125550100"
        Return screen
    End Function

    <Fact>
    Sub RegistrationWithAMissingFieldIsRefusedWithoutSending()
        Dim before = Sent("/register1.php")
        Using screen = Filled()
            screen.txtPhone.Text = "555"
            Assert.Equal("|Enter proper Contact Number", Assert.Single(Answering(Sub() screen.Button1.PerformClick())))
            screen.txtPhone.Text = "5125550100"
            screen.txtconfirm.Text = "bob@example.com"
            Assert.Equal("|Confirm Email ID", Assert.Single(Answering(Sub() screen.Button1.PerformClick())))
        End Using
        Assert.Equal(before, Sent("/register1.php"))
    End Sub

    ''' <summary>
    ''' Three requests in one session (two refused extensions, then a registration) are each answered.
    ''' </summary>
    <Fact>
    Sub ExtensionsAreRefusedAndARegistrationIsThanked()
        Remove("db.dll")
        AppGlobals.MachineId = "ab12-cd34-ef56"
        Dim before = Sent("/c/extension.php?idc=ab12cd34ef56&emailid=ann%40example.com")
        For attempt = 1 To 2
            Dim screen As New frmExtension
            screen.Show()
            screen.TextBox1.Text = "ann@example.com"
            Assert.Equal("|Extension error!", Assert.Single(Answering(Sub() screen.Button1.PerformClick())))
            Assert.Equal(before + attempt, Sent("/c/extension.php?idc=ab12cd34ef56&emailid=ann%40example.com"))
            Assert.True(screen.IsDisposed)
        Next
        Assert.Null(Registry.GetValue("HKEY_CURRENT_USER\software\winpro", "wpextrevhistory", Nothing))
        Assert.False(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "db.dll")))

        Logic.Instance.Receiver.textbox5.Text = "5125550199"
        Logic.Instance.Receiver.textbox6.Text = "bo@example.com"
        Dim registration = Filled()
        Assert.Equal("Success|Form Has been succesfully Submitted", Assert.Single(Answering(Sub() registration.Button1.PerformClick())))
        Assert.True(registration.IsDisposed)
        SyncLock Program.Requests
            Assert.Contains("&RPhone=5125550199&REmail=bo%40example.com&sctext7=&sctext8=&sname=Ann+Lee&sphone=5125550100&semail=ann%40example.com&scompany=Acme+Freight", Program.Requests.Last())
        End SyncLock
    End Sub
End Class
