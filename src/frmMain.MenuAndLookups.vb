Imports System.IO
Imports System.Management

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The date the licence check compares against, from the time service or the local clock.
    ''' </summary>
    Private currentDate As Date

    ''' <summary>
    ''' The member row of chsort_member.accdb, as CheckFirstTime reads it.
    ''' </summary>
    Private memberNo As String = String.Empty
    Private chinhAccount As String = String.Empty
    Private chinhAccount1 As String = String.Empty
    Private jobNo As String = String.Empty
    Private jobNo1 As String = String.Empty
    Private jobNo4 As String = String.Empty
    Private jobNo7 As String = String.Empty
    Private jobPeriod As String = String.Empty
    Private jobPeriod4 As String = String.Empty
    Private jobPeriod7 As String = String.Empty
    Private jobPeriodWeek As String = String.Empty
    Private jobPeriodWeek4 As String = String.Empty
    Private jobPeriodWeek5 As String = String.Empty
    Private jobPeriodWeek7 As String = String.Empty
    Private checkJob As String = String.Empty
    Private checkJob3 As String = String.Empty
    Private checkJob4 As String = String.Empty
    Private jobHeaderNo1 As String = String.Empty
    Private jobHeaderNo2 As String = String.Empty
    Private jobHeaderNo3 As String = String.Empty
    Private jobHeader1 As String = String.Empty
    Private jobHeader2 As String = String.Empty
    Private jobHeader3 As String = String.Empty
    Private jobCode As String = String.Empty
    Private mailPassword As String = String.Empty
    Private memberAddress As String = String.Empty
    Private district As String = String.Empty
    Private cityState As String = String.Empty
    Private timeText As String = String.Empty
    Private dateText As String = String.Empty
    Private chosen As String = String.Empty
    Private date2 As String = String.Empty
    Private time2 As String = String.Empty
    Private totalDate As String = String.Empty
    Private extraField1 As String = String.Empty
    Private extraField2 As String = String.Empty
    Private extraField3 As String = String.Empty
    Private extraField4 As String = String.Empty
    Private extraField5 As String = String.Empty
    Private extraField6 As String = String.Empty

    ''' <summary>
    ''' The account (no suffix) and list (suffix 1) charges that GetRateListRate reads.
    ''' </summary>
    Private dblBaseCharge, dblEarnedDisc, dblBonusDisc, dblPreferredDisc, dblFuelAmount, dblOtherAmount As Decimal
    Private dblBaseCharge1, dblEarnedDisc1, dblBonusDisc1, dblPreferredDisc1, dblFuelAmount1, dblOtherAmount1 As Decimal

    ''' <summary>
    ''' UPS rating (GetUpsRate, ResetRateQuote): the access licence, user id and password, and the
    ''' lists it clears.
    ''' </summary>
    Private upsAccessLicenseNumber, upsUserId, upsPassword, bq As String
    Private ce, cl, cm, cn, cp, cq, cr, cs, ct, cu, cv, cw, cx, cy, originCountries As New ArrayList

    Private Function GetProcessorId() As String
        Return FirstWmiValue("Win32_Processor", "ProcessorId")
    End Function

    ''' <summary>
    ''' "hd" gives the first disk drive's serial number.
    ''' </summary>
    Private Function GetHardwareSerial(ByVal kind As String) As String
        If kind = "hd" Then Return FirstWmiValue("Win32_DiskDrive", "SerialNumber").Trim()
        Return String.Empty
    End Function

    Private Function GetBoardSerial() As String
        Return FirstWmiValue("Win32_BaseBoard", "SerialNumber").Trim()
    End Function

    ''' <summary>
    ''' The property of the first instance of that WMI class, or String.Empty when there is none.
    ''' </summary>
    Private Function FirstWmiValue(ByVal className As String, ByVal propertyName As String) As String
        Using searcher As New ManagementObjectSearcher("SELECT " & propertyName & " FROM " & className)
            For Each item As ManagementObject In searcher.Get()
                Return item(propertyName).ToString()
            Next
        End Using
        Return String.Empty
    End Function

    ''' <summary>
    ''' Shows the member's stored job sheet, its number and period, after the licence status.
    ''' </summary>
    Private Sub LoadJobSheet()
        If jobNo <> String.Empty Then
            StatusLabel.Text = (StatusLabel.Text & " Job Sheet " & jobNo & " " & jobPeriod).Trim()
        End If
    End Sub

    ''' <summary>
    ''' The export file's header line gives the columns NewFields offers (ExportNames).
    ''' </summary>
    Private Sub LoadExportNames()
        ExportNames.Clear()
        Using reader As New StreamReader(FILEPATH)
            Dim header As String = reader.ReadLine()
            If header IsNot Nothing Then
                For Each column As String In header.Split(","c)
                    ExportNames.Add(column.Trim().Trim(""""c))
                Next
            End If
        End Using
    End Sub

    Private Sub OptionsMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OptionsMenuItem.Click
        My.Forms.frmSetup2.Show()
    End Sub

    Private Sub HelpTopicsMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpTopicsMenuItem.Click
        My.Forms.frmHelpMap.Show()
    End Sub

    Private Sub GettingStartedMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GettingStartedMenuItem.Click
        My.Forms.frmSetup.Show()
    End Sub

    Private Sub AboutMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutMenuItem.Click
        My.Forms.formNew.Show()
    End Sub

    Private Sub DonateMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DonateMenuItem.Click
        My.Forms.frmExtension.Show()
    End Sub

    ''' <summary>
    ''' The origin (frmSetup's Addresses row in Data.mdb) and the FedEx credentials (ServiceSetup's
    ''' row in courierdb.accdb) that CreateRateRequest sends.
    ''' </summary>
    Private Sub LoadShipper()
        Using db As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Data.mdb;")
            db.Open()
            Dim dr = New OleDb.OleDbCommand("SELECT Street1, City, State, Zip, Country FROM Addresses", db).ExecuteReader(CommandBehavior.SingleRow)
            If dr.Read() Then
                localAddress = dr("Street1").ToString()
                localCity = dr("City").ToString()
                localState = dr("State").ToString()
                localZip = dr("Zip").ToString()
                localCountry = dr("Country").ToString()
            End If
        End Using
        Dim stored = ServiceSetup.StoredFedex()
        fedexKey = stored(0)
        fedexPassword = stored(1)
        localAccountNumber = stored(2)
        localMeterNumber = stored(3)
    End Sub

End Class
