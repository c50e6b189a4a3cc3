' Builds the one package line item of a FedEx rate request from the method's arguments and the
' form's controls, and handles a few form and menu events. The blocks in SetPackageLineItems run
' in a fixed order, and later blocks replace what earlier ones set: a direct signature replaces an
' adult one, and the form's dimension boxes replace the dimensions passed in as arguments. On
' load, the first-time check is skipped while the updater is closing the app to install.
Imports System.Windows.Forms.PrintPreviewDialog
Imports ExtendedRichText.WindowsFormsApplication1
Imports System.IO.Path


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub SetPackageLineItems(ByRef request As FedExWebReference.RateRequest, ByVal weight As Decimal, ByVal yourPackaging As Boolean, ByVal len As String, ByVal width As String, ByVal height As String)
        ' An array with upper bound 0 holds exactly one line item, and it replaces any line items
        ' the request already had.
        request.RequestedShipment.RequestedPackageLineItems = New FedExWebReference.RequestedPackageLineItem(0) {}
        request.RequestedShipment.RequestedPackageLineItems(0) = New FedExWebReference.RequestedPackageLineItem()
        request.RequestedShipment.RequestedPackageLineItems(0).SequenceNumber = "1"
        request.RequestedShipment.RequestedPackageLineItems(0).GroupPackageCount = "1"

        '---------------------------
        '---FedEx Weight
        '---------------------------
        request.RequestedShipment.RequestedPackageLineItems(0).Weight = New FedExWebReference.Weight()
        ' The weight is sent as pounds with no conversion, so a value of 2.5 is sent as 2.5 LB.
        request.RequestedShipment.RequestedPackageLineItems(0).Weight.Value = weight
        request.RequestedShipment.RequestedPackageLineItems(0).Weight.Units = FedExWebReference.WeightUnits.LB

        ' Insurance is added only when this box is checked. The text box's contents are assigned
        ' straight to Amount, which relies on implicit conversion.
        If Me.checkExceed100.Checked = True Then
            '---------------------------
            '---FedEx Insured Value
            '---------------------------
            request.RequestedShipment.RequestedPackageLineItems(0).InsuredValue = New FedExWebReference.Money()
            ' AmountSpecified is set so that the serialized request includes Amount and does not
            ' omit it.
            request.RequestedShipment.RequestedPackageLineItems(0).InsuredValue.AmountSpecified = True
            request.RequestedShipment.RequestedPackageLineItems(0).InsuredValue.Amount = Me.txtValue.Text
            request.RequestedShipment.RequestedPackageLineItems(0).InsuredValue.Currency = "USD"
        End If
        '---------------------------
        '---FedEx Special Services Requested
        '---------------------------
        '---Adult Signature---
        If Me.radioAdultSignature.Checked Then
            ' Each signature block creates a new SpecialServicesRequested object. If both radios
            ' were checked, the direct block runs second and its object replaces the adult one.
            request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested = New FedExWebReference.PackageSpecialServicesRequested()
            request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.SignatureOptionDetail = New FedExWebReference.SignatureOptionDetail()
            request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.SignatureOptionDetail.OptionType = FedExWebReference.SignatureOptionType.ADULT
        End If
        '---Direct Signature---
        If Me.radioSignature.Checked Then
            request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested = New FedExWebReference.PackageSpecialServicesRequested()
            request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.SignatureOptionDetail = New FedExWebReference.SignatureOptionDetail()
            request.RequestedShipment.RequestedPackageLineItems(0).SpecialServicesRequested.SignatureOptionDetail.OptionType = FedExWebReference.SignatureOptionType.DIRECT
        End If

        '---------------------------
        '---Your Packaging
        '---------------------------
        If yourPackaging = True Then
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions = New FedExWebReference.Dimensions()
            ' Each dimension string is parsed to Decimal using the current culture and then turned
            ' back into a string. This normalizes input such as " 007" to "7". Empty or
            ' non-numeric text throws InvalidCastException.
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Length = CType(len, Decimal).ToString()
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Width = CType(width, Decimal).ToString()
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Height = CType(height, Decimal).ToString()
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Units = FedExWebReference.LinearUnits.IN
        End If

        '---------------------------
        '---FedEx Dimensions
        '---------------------------
        If Me.checkDimensions.Checked Then
            ' This block runs after the yourPackaging block, so when both apply, the values typed
            ' on the form replace the dimensions passed in as arguments.
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions = New FedExWebReference.Dimensions()
            ' The text boxes are parsed the same way as the arguments above, and they throw on
            ' empty or non-numeric entries.
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Length = CStr(CType(Me.txtDimensionLength.Text, Decimal))
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Width = CStr(CType(Me.txtDimensionWidth.Text, Decimal))
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Height = CStr(CType(Me.txtDimensionHeight.Text, Decimal))
            request.RequestedShipment.RequestedPackageLineItems(0).Dimensions.Units = FedExWebReference.LinearUnits.IN
        End If

    End Sub

    ''' <summary>
    ''' No Handles clause connects this handler to a menu item here.
    ''' </summary>
    Private Sub RestartAppToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Restart()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ToolStripDropDownItem6_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub frmMain_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' While the updater is closing for an install, nothing runs. Otherwise CheckFirstTime is
        ' called.
        If AutomaticUpdater.ClosingForInstall Then
        Else
            CheckFirstTime()
        End If
    End Sub
End Class
