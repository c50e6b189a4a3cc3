' Builds a rate request for the shipping carrier's web service from a destination, service,
' packaging, date, weight and dimensions, plus shipper fields and form controls, then sends it and
' copies the charge breakdown from the reply into form fields. GetRateListRate2 is the entry
' point. It clears the single* charge fields and has CreateRateRequest assemble the request
' through the Set* helpers. It then calls RateService.getRates and either reads the account and
' list charges or records error notifications in three parallel lists. SetShipmentDetails must run
' first because it creates RequestedShipment, which the other helpers fill in, and SetCOD runs
' last so express COD can replace the shipment special services. The Saturday, pickup and COD
' choices come from checkboxes and radio buttons on the form, not from parameters.
Imports ElnoLin.FedExWebReference
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Web.Mail
Imports System.Web

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "  Retrieve the Rates Object  "

    ''' <summary>
    ''' rrListRecordNo, rrDescList and rrListServiceType have to be created before GetRateListRate2
    ''' meets an error reply, since it calls Add on them.
    ''' </summary>
    Private rrListRecordNo As New ArrayList
    ''' <summary>
    ''' Holds the text of each logged notification; GetRateListRate2 only ever adds to these three
    ''' lists and never clears them, so entries from earlier calls stay in place alongside new ones.
    ''' </summary>
    Private rrDescList As New ArrayList
    ''' <summary>
    ''' Holds the serviceType string that was passed in, one entry per logged notification.
    ''' </summary>
    Private rrListServiceType As New ArrayList
    ''' <summary>
    ''' The six singleAccount fields hold the account-rate breakdown of the latest GetRateListRate2
    ''' call: base charge, earned, bonus and other (preferred) discounts, the fuel surcharge and the
    ''' sum of other surcharges. GetRateListRate2 sets them all to zero before each request.
    ''' </summary>
    Private singleAccountBaseCharge As Decimal
    Private singleAccountEarnedDisc As Decimal
    Private singleAccountBonusDisc As Decimal
    Private singleAccountPreferredDisc As Decimal
    Private singleAccountFuelAmount As Decimal
    Private singleAccountOtherAmount As Decimal
    ''' <summary>
    ''' The singleList fields mirror the singleAccount ones for list rates and follow the same reset
    ''' and fill rules.
    ''' </summary>
    Private singleListBaseCharge As Decimal
    Private singleListEarnedDisc As Decimal
    Private singleListBonusDisc As Decimal
    Private singleListPreferredDisc As Decimal
    Private singleListFuelAmount As Decimal
    Private singleListOtherAmount As Decimal
    ''' <summary>
    ''' Shipper address parts copied into every request by SetOrigin; ToString is called on each, so
    ''' all five must hold a value, not Nothing, before a request is built.
    ''' </summary>
    Private localAddress As String
    Private localCity As String
    Private localState As String
    Private localZip As String
    Private localCountry As String

    Private fedexKey As String
    Private fedexPassword As String

    ''' <summary>
    ''' Copied into ClientDetail by CreateRateRequest for every request.
    ''' </summary>
    Private localAccountNumber As String
    Private localMeterNumber As String

#End Region

#Region " Check Single Rates "

    'Check Single Rate
    Public Function GetRateListRate2(ByVal city As String, ByVal state As String, ByVal zip As String, ByVal country As String, ByVal serviceType As String, ByVal packaging As String, ByVal shipDate As Date, ByVal weight As Decimal, ByVal ComRes As String, ByVal recNo As Integer, ByVal len As String, ByVal width As String, ByVal height As String) As Boolean

        ' recNo is passed ByVal, so this increment is local and only changes the record number
        ' logged with error notifications; a caller passing 4 logs "5".
        recNo = recNo + 1

        ' Clearing all twelve breakdown fields first means an error reply, or a reply that lacks
        ' one rate type, cannot leave charges from an earlier call behind.
        singleAccountBaseCharge = 0
        singleAccountEarnedDisc = 0
        singleAccountBonusDisc = 0
        singleAccountPreferredDisc = 0
        singleAccountFuelAmount = 0
        singleAccountOtherAmount = 0
        singleListBaseCharge = 0
        singleListEarnedDisc = 0
        singleListBonusDisc = 0
        singleListPreferredDisc = 0
        singleListFuelAmount = 0
        singleListOtherAmount = 0

        ' CreateRateRequest also reads the COD, Saturday and pickup controls on the form, and it
        ' runs outside the Try below, so a failure while building the request reaches the caller
        ' directly.
        Dim request As RateRequest = CreateRateRequest(city, state, zip, country, serviceType, packaging, shipDate, weight, ComRes, len, width, height)
        Dim service As New RateService()

        Try
            ' getRates is a synchronous web-service call; network or SOAP failures raise
            ' exceptions that the Catch below passes on.
            Dim reply As RateReply = service.getRates(request)

            ' Any severity other than ERROR or FAILURE, such as WARNING or NOTE, is treated as
            ' usable and its rate details are read.
            If Not reply.HighestSeverity = NotificationSeverityType.ERROR And Not reply.HighestSeverity = NotificationSeverityType.FAILURE Then

                ' A reply can carry several rate details, each with several rated shipment
                ' details; every one is walked, and a later entry of the same rate kind overwrites
                ' fields set by an earlier one.
                If Not reply.RateReplyDetails Is Nothing Then

                    Dim replyDetail As RateReplyDetail
                    For Each replyDetail In reply.RateReplyDetails

                        Dim shipmentDetail As RatedShipmentDetail
                        If Not replyDetail.RatedShipmentDetails Is Nothing Then
                            For Each shipmentDetail In replyDetail.RatedShipmentDetails

                                ' Details whose rate type was not sent are skipped, since RateType
                                ' would then hold its enum default and could be taken for a real
                                ' type.
                                If shipmentDetail.ShipmentRateDetail.RateTypeSpecified Then

                                    Dim Surcharge As Surcharge
                                    Dim Discount As RateDiscount
                                    Dim nullCheck As Integer

                                    '// add manual Server Rates Here for Package rates
                                    If shipmentDetail.ShipmentRateDetail.RateType = ReturnedRateType.PAYOR_ACCOUNT_PACKAGE Or shipmentDetail.ShipmentRateDetail.RateType = ReturnedRateType.PAYOR_ACCOUNT_SHIPMENT Then

                                        ' Account rates fill the singleAccount fields and list
                                        ' rates the singleList fields. Package and
                                        ' shipment rate types share the same fields, so when both
                                        ' come back the last one read is kept: the += totals start
                                        ' again from zero for each.
                                        Me.singleAccountPreferredDisc = 0
                                        ' Earned, bonus and fuel are not cleared here, unlike
                                        ' preferred and other, so if a later account entry lacks
                                        ' them the values read from the earlier entry remain.
                                        Me.singleAccountOtherAmount = 0
                                        ' If the amount is not flagged as specified, the base
                                        ' charge keeps the zero set at the start of the call or
                                        ' the value from an earlier account entry in this reply.
                                        If (shipmentDetail.ShipmentRateDetail.TotalBaseCharge.AmountSpecified) Then
                                            Me.singleAccountBaseCharge = shipmentDetail.ShipmentRateDetail.TotalBaseCharge.Amount
                                        End If

                                        '//Retrieve the ratings
                                        If Not shipmentDetail.ShipmentRateDetail.FreightDiscounts Is Nothing Then

                                            For nullCheck = 0 To shipmentDetail.ShipmentRateDetail.FreightDiscounts.Length - 1

                                                Discount = shipmentDetail.ShipmentRateDetail.FreightDiscounts(nullCheck)

                                                ' Discounts with no type flag are ignored
                                                ' altogether, so their amounts reach none of the
                                                ' fields.
                                                If (Discount.RateDiscountTypeSpecified) Then
                                                    If (Discount.RateDiscountType = RateDiscountType.EARNED) Then
                                                        ' A plain assignment, so if several EARNED discounts
                                                        ' arrive only the last is kept; discounts of any
                                                        ' other type are summed into singleAccountPreferredDisc.
                                                        Me.singleAccountEarnedDisc = Discount.Amount.Amount
                                                    ElseIf (Discount.RateDiscountType = RateDiscountType.BONUS) Then
                                                        ' As with EARNED, a later BONUS discount overwrites
                                                        ' an earlier one.
                                                        Me.singleAccountBonusDisc = Discount.Amount.Amount
                                                    Else
                                                        'Something would need to be added we need to come up with a price
                                                        Me.singleAccountPreferredDisc += Discount.Amount.Amount
                                                    End If
                                                End If
                                            Next
                                        End If

                                        If Not shipmentDetail.ShipmentRateDetail.Surcharges Is Nothing Then

                                            For nullCheck = 0 To shipmentDetail.ShipmentRateDetail.Surcharges.Length - 1

                                                Surcharge = shipmentDetail.ShipmentRateDetail.Surcharges(nullCheck)
                                                ' Untyped surcharges are ignored in the same way as
                                                ' untyped discounts.
                                                If (Surcharge.SurchargeTypeSpecified) Then
                                                    If (Surcharge.SurchargeType = SurchargeType.FUEL) Then
                                                        ' Only the last FUEL surcharge is kept; every other
                                                        ' typed surcharge is added into singleAccountOtherAmount, so two
                                                        ' of them at 3.10 and 1.25 give 4.35.
                                                        Me.singleAccountFuelAmount = Surcharge.Amount.Amount
                                                    Else
                                                        Me.singleAccountOtherAmount += Surcharge.Amount.Amount
                                                    End If
                                                End If
                                            Next
                                        End If
                                    End If

                                    '//Add Manual List Rates here 
                                    If shipmentDetail.ShipmentRateDetail.RateType = ReturnedRateType.PAYOR_LIST_PACKAGE Or shipmentDetail.ShipmentRateDetail.RateType = ReturnedRateType.PAYOR_LIST_SHIPMENT Then
                                        ' Only the preferred and other list totals are cleared for
                                        ' each entry; earned, bonus, fuel and base charge carry
                                        ' over from an earlier list entry in the same reply when
                                        ' this one lacks them.
                                        Me.singleListPreferredDisc = 0
                                        Me.singleListOtherAmount = 0

                                        If shipmentDetail.ShipmentRateDetail.TotalBaseCharge.AmountSpecified Then
                                            Me.singleListBaseCharge = shipmentDetail.ShipmentRateDetail.TotalBaseCharge.Amount
                                        End If

                                        '//Retrieve the ratings
                                        If Not shipmentDetail.ShipmentRateDetail.FreightDiscounts Is Nothing Then

                                            Dim count As Integer
                                            For count = 0 To shipmentDetail.ShipmentRateDetail.FreightDiscounts.Length - 1

                                                ' Same mapping as the account block: EARNED to
                                                ' singleListEarnedDisc, BONUS to singleListBonusDisc, all other
                                                ' types summed into singleListPreferredDisc.
                                                Discount = shipmentDetail.ShipmentRateDetail.FreightDiscounts(count)

                                                If (Discount.RateDiscountTypeSpecified) Then
                                                    If (Discount.RateDiscountType = RateDiscountType.EARNED) Then
                                                        Me.singleListEarnedDisc = Discount.Amount.Amount
                                                    ElseIf (Discount.RateDiscountType = RateDiscountType.BONUS) Then
                                                        Me.singleListBonusDisc = Discount.Amount.Amount
                                                    Else
                                                        'Something would need to be added we need to come up with a price
                                                        Me.singleListPreferredDisc += Discount.Amount.Amount
                                                    End If
                                                End If
                                            Next count
                                        End If

                                        If Not shipmentDetail.ShipmentRateDetail.Surcharges Is Nothing Then

                                            For count As Integer = 0 To shipmentDetail.ShipmentRateDetail.Surcharges.Length - 1

                                                Surcharge = shipmentDetail.ShipmentRateDetail.Surcharges(count)
                                                If (Surcharge.SurchargeTypeSpecified) Then
                                                    If (Surcharge.SurchargeType = SurchargeType.FUEL) Then
                                                        ' FUEL goes to singleListFuelAmount and all other
                                                        ' surcharges are summed into singleListOtherAmount,
                                                        ' mirroring the account block.
                                                        Me.singleListFuelAmount = Surcharge.Amount.Amount
                                                    Else
                                                        ' Example: two surcharges of types other than FUEL,
                                                        ' at 2.00 and 0.75, leave singleListOtherAmount at
                                                        ' 2.75.
                                                        Me.singleListOtherAmount += Surcharge.Amount.Amount
                                                    End If
                                                End If
                                            Next count
                                        End If
                                    End If
                                End If

                            Next shipmentDetail
                        End If

                    Next replyDetail
                End If

            Else

                ' Reached only for ERROR or FAILURE replies; no charges are read, so both base
                ' charges stay zero and the function returns False.
                For Each Notification As Notification In reply.Notifications
                    ' The "no valid services" notice is not logged. Every other message adds one
                    ' entry to each of the three lists, so index i in rrDescList, rrListRecordNo and
                    ' rrListServiceType describes the same notification.
                    If Not Notification.Message.ToString.ToLower.Contains("there are no valid services available.") Then
                        ' The message is compared after lower-casing, so "There are No Valid
                        ' Services Available." is also left out, while a message that differs in
                        ' any other character is logged.
                        Me.rrDescList.Add(Notification.Message.ToString())
                        ' Stored as a string, so the record-number list holds text such as "5"
                        ' rather than integers.
                        Me.rrListRecordNo.Add(recNo.ToString)
                        Me.rrListServiceType.Add(serviceType.ToString)
                    End If
                Next Notification

            End If

        Catch ex As Exception

            ' Exceptions from the call or from reading the reply go to the caller, and the
            ' single* charge fields then hold whatever was read before the failure.
            Throw ex

        End Try

        ' Returns False unless both the account base charge (singleAccountBaseCharge) and the list
        ' base charge (singleListBaseCharge) came back non-zero; a reply with only one rate type, an
        ' error reply, or a zero base charge all give False.
        If Me.singleAccountBaseCharge.ToString() = 0 Or Me.singleListBaseCharge.ToString() = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

#End Region

#Region "Create Rate Request"

    ' The real work will be done here in the Rate Request Details

    Public Function CreateRateRequest(ByVal city As String, ByVal state As String, ByVal zip As String, ByVal country As String, ByVal serviceType As String, ByVal packaging As String, ByVal shipdate As Date, ByVal weight As Decimal, ByVal ComRes As String, ByVal len As String, ByVal width As String, ByVal height As String) As RateRequest
        ' The request is built in a fixed order: credentials and client details first, then the
        ' shipment, origin and destination, then package line items, with COD last.
        Dim request As New RateRequest()
        ' LoadShipper is called before fedexKey, fedexPassword, the account and meter numbers and
        ' the local address fields are read below and in SetOrigin.
        LoadShipper()
        request.WebAuthenticationDetail = New WebAuthenticationDetail()
        request.WebAuthenticationDetail.UserCredential = New WebAuthenticationCredential()
        ' Key and Password come from fedexKey and fedexPassword, so those fields have
        ' to be set before any request is built.
        request.WebAuthenticationDetail.UserCredential.Key = fedexKey
        request.WebAuthenticationDetail.UserCredential.Password = fedexPassword

        'We'll need to get these values from a db or wherever relevant.
        request.ClientDetail = New ClientDetail()
        request.ClientDetail.AccountNumber = Me.localAccountNumber
        request.ClientDetail.MeterNumber = Me.localMeterNumber

        request.TransactionDetail = New TransactionDetail()
        ' The current user's name is sent as the customer transaction id.
        request.TransactionDetail.CustomerTransactionId = My.User.Name.ToString()

        request.Version = New VersionId()
        ' The generated proxy leaves a value-type field out of the message unless its matching
        ' Specified property is True, so each such field here and below is paired with its flag.
        request.ReturnTransitAndCommit = True
        request.ReturnTransitAndCommitSpecified = True

        ' SetShipmentDetails must run first because it creates RequestedShipment; SetOrigin,
        ' SetDestination and the COD helpers write into that object and would throw
        ' NullReferenceException without it.
        SetShipmentDetails(request, serviceType, packaging, shipdate)
        SetOrigin(request)
        SetDestination(request, city, state, zip, country, ComRes)
        SetPayment(request)

        Dim PackagingYourPack As Boolean
        PackagingYourPack = False

        ' The match is exact and case-sensitive, so "your_packaging" leaves PackagingYourPack
        ' False.
        If packaging = "YOUR_PACKAGING" Then
            PackagingYourPack = True
        End If
        ' SetCOD follows SetPackageLineItems because ground COD writes into
        ' RequestedPackageLineItems(0). It follows SetShipmentDetails because express COD replaces
        ' the Saturday special services set there.
        SetPackageLineItems(request, weight, PackagingYourPack, len, width, height)
        SetCOD(request, serviceType)
        Return request

    End Function

#End Region

#Region " Set Rate Details "

    ' The real work will be done here in the Rate Request Details
    Public Sub SetShipmentDetails(ByRef request As RateRequest, ByVal rateService As String, ByVal ratePackage As String, ByVal rateDate As Date)

        ' A new RequestedShipment replaces anything already on the request, so this call must come
        ' before every other step that fills it.
        request.RequestedShipment = New RequestedShipment()
        request.RequestedShipment.DropoffType = DropoffType.REGULAR_PICKUP
        request.RequestedShipment.DropoffTypeSpecified = True

        ' An unlisted service string matches no case, so ServiceType keeps its enum default while
        ' ServiceTypeSpecified below is still set True.
        Select Case rateService
            Case "EUROPE_FIRST_INTERNATIONAL_PRIORITY"
                request.RequestedShipment.ServiceType = ServiceType.EUROPE_FIRST_INTERNATIONAL_PRIORITY
            Case "FEDEX_1_DAY_FREIGHT"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_1_DAY_FREIGHT
            Case "FEDEX_2_DAY"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_2_DAY
            Case "FEDEX_2_DAY_FREIGHT"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_2_DAY_FREIGHT
            Case "FEDEX_3_DAY_FREIGHT"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_3_DAY_FREIGHT
            Case "FEDEX_EXPRESS_SAVER"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_EXPRESS_SAVER
            Case "FEDEX_GROUND"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_GROUND
            Case "GROUND_HOME_DELIVERY"
                request.RequestedShipment.ServiceType = ServiceType.GROUND_HOME_DELIVERY
            Case "FIRST_OVERNIGHT"
                request.RequestedShipment.ServiceType = ServiceType.FIRST_OVERNIGHT
            Case "INTERNATIONAL_ECONOMY"
                request.RequestedShipment.ServiceType = ServiceType.INTERNATIONAL_ECONOMY
            Case "INTERNATIONAL_ECONOMY_FREIGHT"
                request.RequestedShipment.ServiceType = ServiceType.INTERNATIONAL_ECONOMY_FREIGHT
            Case "INTERNATIONAL_PRIORITY"
                request.RequestedShipment.ServiceType = ServiceType.INTERNATIONAL_PRIORITY
            Case "INTERNATIONAL_PRIORITY_FREIGHT"
                request.RequestedShipment.ServiceType = ServiceType.INTERNATIONAL_PRIORITY_FREIGHT
            Case "PRIORITY_OVERNIGHT"
                request.RequestedShipment.ServiceType = ServiceType.PRIORITY_OVERNIGHT
            Case "SMART_POST"
                request.RequestedShipment.ServiceType = ServiceType.SMART_POST
            Case "STANDARD_OVERNIGHT"
                request.RequestedShipment.ServiceType = ServiceType.STANDARD_OVERNIGHT
            Case "FEDEX_2_DAY_AM"
                request.RequestedShipment.ServiceType = ServiceType.FEDEX_2_DAY_AM
            Case "INTERNATIONAL_FIRST"
                request.RequestedShipment.ServiceType = ServiceType.INTERNATIONAL_FIRST
        End Select

        request.RequestedShipment.ServiceTypeSpecified = True

        ' Packaging works the same way: an unlisted value leaves PackagingType at its default but
        ' still flagged as specified.
        Select Case ratePackage
            Case "YOUR_PACKAGING"
                request.RequestedShipment.PackagingType = PackagingType.YOUR_PACKAGING
            Case "FEDEX_ENVELOPE"
                request.RequestedShipment.PackagingType = PackagingType.FEDEX_ENVELOPE
            Case "FEDEX_TUBE"
                request.RequestedShipment.PackagingType = PackagingType.FEDEX_TUBE
            Case "FEDEX_BOX"
                request.RequestedShipment.PackagingType = PackagingType.FEDEX_BOX
            Case "FEDEX_PAK"
                request.RequestedShipment.PackagingType = PackagingType.FEDEX_PAK
        End Select

        request.RequestedShipment.PackagingTypeSpecified = True

        request.RequestedShipment.ShipTimestamp = rateDate
        request.RequestedShipment.ShipTimestampSpecified = True

        ' Only LIST is named among the requested rate types.
        request.RequestedShipment.RateRequestTypes = New RateRequestType() {RateRequestType.LIST}
        request.RequestedShipment.RateRequestTypes(0) = RateRequestType.LIST

        request.RequestedShipment.PackageCount = "1" ' Any number other than zero may be used for RatingOnly transactions

        If Me.radioResidential.Checked Then
            request.RequestedShipment.DropoffType = DropoffType.REGULAR_PICKUP
        End If

        ' This check runs after the residential one, so REQUEST_COURIER wins whenever this radio
        ' button reports Checked.
        If Me.RadioOccasionialPickup.Checked Then
            request.RequestedShipment.DropoffType = DropoffType.REQUEST_COURIER
        End If

        ' Saturday delivery set here is replaced if CODExpress runs later, which is why CODExpress
        ' names it again itself.
        If Me.CheckSaturday.Checked Then
            request.RequestedShipment.SpecialServicesRequested = New ShipmentSpecialServicesRequested()
            request.RequestedShipment.SpecialServicesRequested.SpecialServiceTypes = New ShipmentSpecialServiceType() {ShipmentSpecialServiceType.SATURDAY_DELIVERY}
        End If

    End Sub

#End Region

#Region " Set Origin Details "

    Public Sub SetOrigin(ByRef request As RateRequest)

        ' The shipper is rebuilt from the local* fields on every request; only the single street
        ' line held in localAddress is sent.
        request.RequestedShipment.Shipper = New Party()
        request.RequestedShipment.Shipper.Address = New Address()
        request.RequestedShipment.Shipper.Address.StreetLines = New String() {Me.localAddress.ToString()} ' Origin information
        request.RequestedShipment.Shipper.Address.City = Me.localCity.ToString()
        request.RequestedShipment.Shipper.Address.StateOrProvinceCode = Me.localState.ToString()
        request.RequestedShipment.Shipper.Address.PostalCode = Me.localZip.ToString()
        request.RequestedShipment.Shipper.Address.CountryCode = Me.localCountry.ToString()

    End Sub

    ''' <summary>
    ''' Ground COD is attached to the first package line item rather than to the shipment. CDec
    ''' throws InvalidCastException when txtCODCollect is empty or not a number, and the amount is
    ''' always sent in USD.
    ''' </summary>
    Public Sub CODGround(ByRef request As RateRequest)
        ' Package item 0 gets a new special-services object, so anything already set on it is
        ' replaced; the line items must already exist, or indexing item 0 fails.
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested = New PackageSpecialServicesRequested()
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.SpecialServiceTypes = New PackageSpecialServiceType() {PackageSpecialServiceType.COD}

        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail = New CodDetail()
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail.CollectionType = CodCollectionType.GUARANTEED_FUNDS
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail.CodCollectionAmount = New Money()
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail.CodCollectionAmount.Amount = CDec(Me.txtCODCollect.Text)
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail.CodCollectionAmount.AmountSpecified = True
        request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.CodDetail.CodCollectionAmount.Currency = "USD"

    End Sub

    Public Sub CODExpress(ByRef request As RateRequest)
        ' This replaces any shipment special services set earlier, so Saturday delivery, when
        ' chosen, is named again beside express COD.
        request.RequestedShipment.SpecialServicesRequested = New ShipmentSpecialServicesRequested()
        request.RequestedShipment.SpecialServicesRequested.SpecialServiceTypes = New ShipmentSpecialServiceType() {ShipmentSpecialServiceType.COD}
        ' With Saturday checked the array holds SATURDAY_DELIVERY then COD; otherwise it holds COD
        ' alone.
        If Me.CheckSaturday.Checked Then request.RequestedShipment.SpecialServicesRequested.SpecialServiceTypes = New ShipmentSpecialServiceType() {ShipmentSpecialServiceType.SATURDAY_DELIVERY, ShipmentSpecialServiceType.COD}

        request.RequestedShipment.SpecialServicesRequested.CodDetail = New CodDetail()
        request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount = New Money()
        ' Same CDec conversion as CODGround: an empty or non-numeric txtCODCollect throws here,
        ' while the request is being built and before any service call is made.
        request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount.Amount = CDec(Me.txtCODCollect.Text)
        request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount.AmountSpecified = True
        request.RequestedShipment.SpecialServicesRequested.CodDetail.CodCollectionAmount.Currency = "USD"
        request.RequestedShipment.SpecialServicesRequested.CodDetail.CollectionType = CodCollectionType.GUARANTEED_FUNDS
    End Sub

#End Region

#Region " Set Destination Details "

    Public Sub SetDestination(ByRef request As RateRequest, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal country As String, ByVal ComRes As String)

        request.RequestedShipment.Recipient = New Party()
        request.RequestedShipment.Recipient.Address = New Address()
        ' A single empty street line is sent, so the destination is given only by city, state,
        ' postal code and country.
        request.RequestedShipment.Recipient.Address.StreetLines = New String() {""} ' Destination information
        request.RequestedShipment.Recipient.Address.City = city
        request.RequestedShipment.Recipient.Address.StateOrProvinceCode = state
        request.RequestedShipment.Recipient.Address.PostalCode = zip
        request.RequestedShipment.Recipient.Address.CountryCode = country
        ' Only the exact string "Commercial" marks the address as non-residential; "commercial",
        ' an empty string or any other value is sent as residential.
        If ComRes = "Commercial" Then
            request.RequestedShipment.Recipient.Address.ResidentialSpecified = True
            request.RequestedShipment.Recipient.Address.Residential = False
        Else
            request.RequestedShipment.Recipient.Address.ResidentialSpecified = True
            request.RequestedShipment.Recipient.Address.Residential = True
        End If

    End Sub

#End Region

#Region " Set Payment Information "

    ''' <summary>
    ''' Leaves the request unchanged; no payment detail is added.
    ''' </summary>
    Public Sub SetPayment(ByRef request As RateRequest)

        'Optional, defaults to Sender.

    End Sub

    ''' <summary>
    ''' Nothing is added unless checkCOD is checked. Only FEDEX_GROUND and GROUND_HOME_DELIVERY
    ''' take the package-level path; every other string, unlisted ones included, goes to CODExpress.
    ''' </summary>
    Public Sub SetCOD(ByRef request As RateRequest, ByVal rateservice As String)

        If Me.checkCOD.Checked Then
            If rateservice = "FEDEX_GROUND" Or rateservice = "GROUND_HOME_DELIVERY" Then
                CODGround(request)
            Else
                CODExpress(request)
            End If
        End If

    End Sub

#End Region

End Class
