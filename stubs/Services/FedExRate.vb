' The FedEx rate service (getRates, Rate v13): a quote computed from the package's weight, the
' service and the packaging, with an earned discount, a fuel surcharge and a residential surcharge,
' each rate given for the package and, the same for a one-package shipment, for the shipment.
Imports System.Globalization

Public Module FedExRate

    Private ReadOnly v13 As XNamespace = "http://fedex.com/ws/rate/v13"

    ' Per service: the charge for the first pound and for each further pound, in USD.
    Private ReadOnly Services As New Dictionary(Of String, Decimal()) From {
        {"FEDEX_GROUND", {8.5D, 0.95D}}, {"GROUND_HOME_DELIVERY", {9D, 1D}},
        {"FEDEX_EXPRESS_SAVER", {18D, 2.1D}}, {"FEDEX_2_DAY", {22D, 2.6D}}, {"FEDEX_2_DAY_AM", {26D, 2.9D}},
        {"STANDARD_OVERNIGHT", {35D, 3.6D}}, {"PRIORITY_OVERNIGHT", {42D, 4.1D}}, {"FIRST_OVERNIGHT", {70D, 4.8D}},
        {"INTERNATIONAL_ECONOMY", {55D, 5.5D}}, {"INTERNATIONAL_PRIORITY", {65D, 6.2D}}, {"INTERNATIONAL_FIRST", {110D, 7.5D}}}

    ' Per packaging: a flat handling charge in USD.
    Private ReadOnly Packaging As New Dictionary(Of String, Decimal) From {
        {"YOUR_PACKAGING", 0D}, {"FEDEX_ENVELOPE", 0D}, {"FEDEX_PAK", 2D}, {"FEDEX_BOX", 3D}, {"FEDEX_TUBE", 4D}}

    Public Function Answer(body As String) As String
        Dim request = XDocument.Parse(body)
        Dim service = Value(request, "ServiceType")
        Dim packageType = Value(request, "PackagingType")
        Dim weight As Decimal
        Decimal.TryParse(Value(Find(request, "Weight"), "Value"), NumberStyles.Number, CultureInfo.InvariantCulture, weight)

        If weight <= 0 Then Return Refusal("Weight is missing or not above zero.")
        If Not Services.ContainsKey(service) Then Return Refusal("Service type '" & service & "' is not valid.")
        If Not Packaging.ContainsKey(packageType) Then Return Refusal("Packaging type '" & packageType & "' is not valid.")

        ' An envelope rates as one pound; boxes of the shipper's own packaging rate at their
        ' dimensional weight (L x W x H / 139) when that is more.
        Dim billed = Math.Ceiling(weight)
        If packageType = "FEDEX_ENVELOPE" Then billed = 1D
        Dim dimensions = Find(request, "Dimensions")
        If dimensions IsNot Nothing Then
            Dim size = {Value(dimensions, "Length"), Value(dimensions, "Width"), Value(dimensions, "Height")}.Select(Function(v) Decimal.Parse(v, CultureInfo.InvariantCulture)).ToArray()
            billed = Math.Max(billed, Math.Ceiling(size(0) * size(1) * size(2) / 139D))
        End If

        Dim rate = Services(service)
        Dim list = Math.Round(rate(0) + rate(1) * (billed - 1D) + Packaging(packageType), 2)
        Dim earned = Math.Round(list * If(service.Contains("GROUND"), 0.1D, 0.15D), 2)
        Dim fuel = Math.Round(list * 0.085D, 2)
        Dim residential = Value(Find(request, "Recipient"), "Residential") = "true"

        Return Envelope(New XElement(v13 + "RateReply",
            New XElement(v13 + "HighestSeverity", "SUCCESS"),
            New XElement(v13 + "Notifications", New XElement(v13 + "Message", "Request was successfully processed.")),
            New XElement(v13 + "RateReplyDetails",
                Detail("PAYOR_ACCOUNT_PACKAGE", list, earned, fuel, residential),
                Detail("PAYOR_ACCOUNT_SHIPMENT", list, earned, fuel, residential),
                Detail("PAYOR_LIST_PACKAGE", list, 0D, fuel, residential),
                Detail("PAYOR_LIST_SHIPMENT", list, 0D, fuel, residential))))
    End Function

    Private Function Detail(rateType As String, list As Decimal, earned As Decimal, fuel As Decimal, residential As Boolean) As XElement
        Dim shipment = New XElement(v13 + "ShipmentRateDetail",
            New XElement(v13 + "RateType", rateType),
            Money("TotalBaseCharge", list))
        If earned > 0 Then shipment.Add(New XElement(v13 + "FreightDiscounts", New XElement(v13 + "RateDiscountType", "EARNED"), Money("Amount", earned)))
        shipment.Add(New XElement(v13 + "Surcharges", New XElement(v13 + "SurchargeType", "FUEL"), Money("Amount", fuel)))
        If residential Then shipment.Add(New XElement(v13 + "Surcharges", New XElement(v13 + "SurchargeType", "RESIDENTIAL_DELIVERY"), Money("Amount", 4.05D)))
        Return New XElement(v13 + "RatedShipmentDetails", shipment)
    End Function

    Private Function Money(name As String, amount As Decimal) As XElement
        Return New XElement(v13 + name, New XElement(v13 + "Currency", "USD"), New XElement(v13 + "Amount", amount.ToString("0.00", CultureInfo.InvariantCulture)))
    End Function

    Private Function Refusal(message As String) As String
        Return Envelope(New XElement(v13 + "RateReply",
            New XElement(v13 + "HighestSeverity", "ERROR"),
            New XElement(v13 + "Notifications", New XElement(v13 + "Message", message))))
    End Function

End Module
