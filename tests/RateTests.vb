Imports ElnoLin.FedExWebReference

<Collection("StandIn")>
Public Class RateTests

    Private Shared Function Charges(window As frmMain, ParamArray names As String()) As Decimal()
        Return names.Select(Function(n) CDec(StandIn.Field(window, n))).ToArray()
    End Function

    <Fact>
    Sub AccountAndListChargesComeBackFromAQuote()
        Using window As New frmMain
            Assert.True(window.GetRateListRate("Memphis", "TN", "38118", "US", "FEDEX_GROUND", "YOUR_PACKAGING", Date.Today, 5D, "Residential", 0, "0", "0", "0"))
            Assert.Equal({12.3D, 1.23D, 1.05D, 4.05D, 12.3D, 0D, 4.05D}, Charges(window, "dblBaseCharge", "dblEarnedDisc", "dblFuelAmount", "dblOtherAmount", "dblBaseCharge1", "dblEarnedDisc1", "dblOtherAmount1"))

            Assert.True(window.GetRateListRate2("Austin", "TX", "78701", "US", "FEDEX_2_DAY", "FEDEX_BOX", Date.Today, 2D, "Residential", 0, "0", "0", "0"))
            Assert.Equal({27.6D, 4.14D, 2.35D, 4.05D, 27.6D, 0D, 4.05D}, Charges(window, "singleAccountBaseCharge", "singleAccountEarnedDisc", "singleAccountFuelAmount", "singleAccountOtherAmount", "singleListBaseCharge", "singleListEarnedDisc", "singleListOtherAmount"))
        End Using
    End Sub

    <Fact>
    Sub RefusedQuoteReturnsFalseAndRecordsTheNotification()
        Using window As New frmMain
            Assert.False(window.GetRateListRate("Memphis", "TN", "38118", "US", "FEDEX_GROUND", "YOUR_PACKAGING", Date.Today, 0D, "Commercial", 0, "0", "0", "0"))
            Assert.False(window.GetRateListRate2("Memphis", "TN", "38118", "US", "FEDEX_GROUND", "YOUR_PACKAGING", Date.Today, 0D, "Commercial", 6, "0", "0", "0"))
            Assert.Equal({"Weight is missing or not above zero."}, CType(StandIn.Field(window, "rrDescList"), ArrayList).Cast(Of String))
            Assert.Equal({"7"}, CType(StandIn.Field(window, "rrListRecordNo"), ArrayList).Cast(Of String))
            Assert.Equal({"FEDEX_GROUND"}, CType(StandIn.Field(window, "rrListServiceType"), ArrayList).Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub CodAndSaturdayOptionsReachTheRequest()
        Using window As New frmMain
            window.checkCOD.Checked = True
            window.txtCODCollect.Text = "25"
            window.CheckSaturday.Checked = True
            Dim ground = window.CreateRateRequest("Memphis", "TN", "38118", "US", "FEDEX_GROUND", "FEDEX_PAK", Date.Today, 3D, "Commercial", "0", "0", "0")
            Assert.Equal({ShipmentSpecialServiceType.SATURDAY_DELIVERY}, ground.RequestedShipment.SpecialServicesRequested.SpecialServiceTypes)
            Assert.Equal(25D, ground.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail.CodCollectionAmount.Amount)

            Dim express = window.CreateRateRequest("Memphis", "TN", "38118", "US", "PRIORITY_OVERNIGHT", "FEDEX_PAK", Date.Today, 3D, "Commercial", "0", "0", "0")
            Assert.Equal({ShipmentSpecialServiceType.SATURDAY_DELIVERY, ShipmentSpecialServiceType.COD}, express.RequestedShipment.SpecialServicesRequested.SpecialServiceTypes)
            Assert.Equal(25D, express.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount.Amount)
        End Using
    End Sub
End Class
