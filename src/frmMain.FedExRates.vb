' Holds part of the main form's logic: a browse handler that picks a CSV file and records its full
' path, folder and name before loading export names, and a rate lookup that asks the FedEx rate
' web service about one shipment. GetRateListRate passes its amounts back through form-level
' fields rather than its return value. It clears twelve amount fields, sends a request built by
' CreateRateRequest, and fills one set from account rates and a second set, suffixed with 1, from
' list rates. The fields keep those amounts after the call returns, and the Boolean result only
' says whether both base charges came back nonzero.
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Threading
Imports AER.NBrowser
Imports System.Drawing.Printing
Imports System.Web.HttpUtility
Imports System.Management
Imports System.Runtime.InteropServices

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer controls are declared WithEvents so handler methods in this partial class can
    ''' attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox

    Private Sub AddWTToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shared_WTs.Show()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseSpreadsheetButton.Click
        OpenSpreadsheetDialog.Filter = "CSV Files|*.csv"
        ' FileName is cleared first because the dialog's result is not checked, so cancelling
        ' leaves an empty name and sends the code down the exception path below.
        OpenSpreadsheetDialog.FileName = String.Empty
        OpenSpreadsheetDialog.Title = "Select a file to Export"
        OpenSpreadsheetDialog.ShowDialog()
        SpreadsheetTextBox.Text = OpenSpreadsheetDialog.FileName
        Try
            ' FILEPATH is assigned before the Path calls, so after a cancel it becomes empty while
            ' FOLDER and FILENAME keep their earlier values.
            Me.FILEPATH = SpreadsheetTextBox.Text
            Me.FOLDER = Path.GetDirectoryName(Me.FILEPATH)
            Me.FILENAME = Path.GetFileName(Me.FILEPATH)
            ' Runs only when both Path calls succeed; any exception it raises is caught below and
            ' shown unless its message matches the filtered text.
            LoadExportNames()
        Catch ex As Exception
            ' An empty path, as left by a cancelled dialog, makes the Path calls fail with this
            ' message, so cancelling shows no error box; every other failure is reported.
            If (ex.Message.Contains("The path is not of a legal form.")) Then

            Else
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
        ' After a cancel this shows the folder from the previous selection, because
        ' FOLDER was not reassigned.
        OutputFolderTextBox.Text = FOLDER
    End Sub

    Private Sub btnSaveExcelLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Fills the account-rate fields (dblBaseCharge, dblEarnedDisc, dblBonusDisc, dblPreferredDisc,
    ''' dblFuelAmount, dblOtherAmount) and the matching list-rate fields ending in 1 from one rate
    ''' reply; the caller's arguments go unchanged into CreateRateRequest.
    ''' </summary>
    Public Function GetRateListRate(ByVal city As String, ByVal state As String, ByVal zip As String, ByVal country As String, ByVal serviceType As String, ByVal packaging As String, ByVal shipDate As Date, ByVal weight As Decimal, ByVal ComRes As String, ByVal recNo As Integer, ByVal len As String, ByVal width As String, ByVal height As String) As Boolean
        recNo += 1
        ' Every amount is reset at the start so that an error reply, an empty reply or a missing
        ' rate type leaves zeros instead of the previous shipment's figures.
        dblBaseCharge = 0.0
        dblEarnedDisc = 0.0
        dblBonusDisc = 0.0
        dblPreferredDisc = 0.0
        dblFuelAmount = 0.0
        dblOtherAmount = 0.0
        dblBaseCharge1 = 0.0
        dblEarnedDisc1 = 0.0
        dblBonusDisc1 = 0.0
        dblPreferredDisc1 = 0.0
        dblFuelAmount1 = 0.0
        dblOtherAmount1 = 0.0

        ' Get discount and other charges for each shipment.

        ' Build the RateRequest
        Dim request As FedExWebReference.RateRequest = CreateRateRequest(city, state, zip, country, serviceType, packaging, shipDate, weight, ComRes, len, width, height)

        ' A new service proxy is created for each call, so nothing is carried between lookups
        ' except the form fields.
        Dim Rservice As FedExWebReference.RateService = New FedExWebReference.RateService

        Try
            ' Any exception from the call or from reading the reply is caught and rethrown below,
            ' so the caller sees it and the fields keep whatever values were set before the
            ' failure.
            Dim reply As FedExWebReference.RateReply = Rservice.getRates(request)
            ' FedEx returned a reply and the transaction is completed/declined
            If (reply.HighestSeverity <> FedExWebReference.NotificationSeverityType.ERROR) And (reply.HighestSeverity <> FedExWebReference.NotificationSeverityType.FAILURE) Then

                ' With no rate details, every field stays zero and the method returns False.
                If reply.RateReplyDetails IsNot Nothing Then

                    For i As Integer = 0 To reply.RateReplyDetails.Length - 1
                        Dim replyDetail As FedExWebReference.RateReplyDetail = reply.RateReplyDetails(i)

                        If replyDetail.RatedShipmentDetails IsNot Nothing Then
                            For j As Integer = 0 To replyDetail.RatedShipmentDetails.Length - 1
                                Dim ratedShipmentDetail As FedExWebReference.RatedShipmentDetail = replyDetail.RatedShipmentDetails(j)

                                ' Entries without a rate type cannot be sorted into the account or
                                ' list group and are skipped.
                                If (ratedShipmentDetail.ShipmentRateDetail.RateTypeSpecified) Then
                                    ' Package-level and shipment-level account rates write the
                                    ' same fields. If both come back, the later entry's base
                                    ' charge, earned, bonus and fuel amounts replace the earlier
                                    ' ones, and its summed totals start again from zero.
                                    If (ratedShipmentDetail.ShipmentRateDetail.RateType = FedExWebReference.ReturnedRateType.PAYOR_ACCOUNT_PACKAGE) Or (ratedShipmentDetail.ShipmentRateDetail.RateType = FedExWebReference.ReturnedRateType.PAYOR_ACCOUNT_SHIPMENT) Then
                                        dblPreferredDisc = 0.0
                                        dblOtherAmount = 0.0

                                        ' If no amount is specified, the base charge keeps its
                                        ' earlier value: zero from the reset, or an earlier
                                        ' entry's amount.
                                        If (ratedShipmentDetail.ShipmentRateDetail.TotalBaseCharge.AmountSpecified) Then
                                            dblBaseCharge = ratedShipmentDetail.ShipmentRateDetail.TotalBaseCharge.Amount
                                        End If

                                        ' Discounts are sorted by type: EARNED and BONUS
                                        ' overwrite, and every other type adds into the preferred
                                        ' total. For example, EARNED 3.00, BONUS 1.00 and two
                                        ' other discounts of 2.00 and 0.50 give earned 3.00, bonus
                                        ' 1.00 and preferred 2.50. Discounts without a type are
                                        ' ignored.
                                        If (ratedShipmentDetail.ShipmentRateDetail.FreightDiscounts IsNot Nothing) Then
                                            For index As Integer = 0 To ratedShipmentDetail.ShipmentRateDetail.FreightDiscounts.Length - 1
                                                Dim freightDiscount As FedExWebReference.RateDiscount = ratedShipmentDetail.ShipmentRateDetail.FreightDiscounts(index)
                                                If (freightDiscount.RateDiscountTypeSpecified) Then
                                                    If (freightDiscount.RateDiscountType = FedExWebReference.RateDiscountType.EARNED) Then
                                                        dblEarnedDisc = freightDiscount.Amount.Amount
                                                    ElseIf (freightDiscount.RateDiscountType = FedExWebReference.RateDiscountType.BONUS) Then
                                                        dblBonusDisc = freightDiscount.Amount.Amount
                                                    Else
                                                        dblPreferredDisc += freightDiscount.Amount.Amount
                                                    End If
                                                End If
                                            Next
                                        End If

                                        ' FUEL overwrites the fuel amount, and every other
                                        ' surcharge type adds into the other amount. For example,
                                        ' FUEL 4.10 plus two other surcharges of 3.00 and 1.20
                                        ' give fuel 4.10 and other 4.20.
                                        If (ratedShipmentDetail.ShipmentRateDetail.Surcharges IsNot Nothing) Then
                                            For index As Integer = 0 To ratedShipmentDetail.ShipmentRateDetail.Surcharges.Length - 1
                                                Dim surCharge As FedExWebReference.Surcharge = ratedShipmentDetail.ShipmentRateDetail.Surcharges(index)
                                                If (surCharge.SurchargeTypeSpecified) Then
                                                    If (surCharge.SurchargeType = FedExWebReference.SurchargeType.FUEL) Then
                                                        dblFuelAmount = surCharge.Amount.Amount
                                                    Else
                                                        dblOtherAmount += surCharge.Amount.Amount
                                                    End If
                                                End If
                                            Next
                                        End If
                                    End If

                                    ' List rates follow the same rules as the account block above
                                    ' but write only the fields ending in 1, so one reply can fill
                                    ' both sets independently.
                                    If (ratedShipmentDetail.ShipmentRateDetail.RateType = FedExWebReference.ReturnedRateType.PAYOR_LIST_PACKAGE) Or (ratedShipmentDetail.ShipmentRateDetail.RateType = FedExWebReference.ReturnedRateType.PAYOR_LIST_SHIPMENT) Then
                                        dblPreferredDisc1 = 0.0
                                        dblOtherAmount1 = 0.0

                                        ' As in the account block, a missing amount leaves
                                        ' dblBaseCharge1 at zero or at an earlier list entry's
                                        ' value.
                                        If (ratedShipmentDetail.ShipmentRateDetail.TotalBaseCharge.AmountSpecified) Then
                                            dblBaseCharge1 = ratedShipmentDetail.ShipmentRateDetail.TotalBaseCharge.Amount
                                        End If

                                        ' Same discount sorting as the account block: EARNED and
                                        ' BONUS overwrite, and other typed discounts add into
                                        ' dblPreferredDisc1.
                                        If (ratedShipmentDetail.ShipmentRateDetail.FreightDiscounts IsNot Nothing) Then
                                            For index As Integer = 0 To ratedShipmentDetail.ShipmentRateDetail.FreightDiscounts.Length - 1
                                                Dim freightDiscount As FedExWebReference.RateDiscount = ratedShipmentDetail.ShipmentRateDetail.FreightDiscounts(index)
                                                If (freightDiscount.RateDiscountTypeSpecified) Then
                                                    If (freightDiscount.RateDiscountType = FedExWebReference.RateDiscountType.EARNED) Then
                                                        dblEarnedDisc1 = freightDiscount.Amount.Amount
                                                    ElseIf (freightDiscount.RateDiscountType = FedExWebReference.RateDiscountType.BONUS) Then
                                                        dblBonusDisc1 = freightDiscount.Amount.Amount
                                                    Else
                                                        dblPreferredDisc1 += freightDiscount.Amount.Amount
                                                    End If
                                                End If
                                            Next
                                        End If

                                        ' Same surcharge sorting as the account block: FUEL
                                        ' overwrites dblFuelAmount1, and other typed surcharges
                                        ' add into dblOtherAmount1.
                                        If (ratedShipmentDetail.ShipmentRateDetail.Surcharges IsNot Nothing) Then
                                            For index As Integer = 0 To ratedShipmentDetail.ShipmentRateDetail.Surcharges.Length - 1
                                                Dim surCharge As FedExWebReference.Surcharge = ratedShipmentDetail.ShipmentRateDetail.Surcharges(index)
                                                If (surCharge.SurchargeTypeSpecified) Then
                                                    If (surCharge.SurchargeType = FedExWebReference.SurchargeType.FUEL) Then
                                                        dblFuelAmount1 = surCharge.Amount.Amount
                                                    Else
                                                        dblOtherAmount1 += surCharge.Amount.Amount
                                                    End If
                                                End If
                                            Next

                                        End If

                                    End If

                                End If
                            Next
                        End If
                    Next

                End If


            Else
                For Each notification As FedExWebReference.Notification In reply.Notifications
                Next
            End If
        Catch e1 As System.Exception
            ' The exception goes back to the caller, so a failed service call never returns False
            ' and callers must handle it themselves.
            Throw e1

        End Try

        ' Each base charge is turned into a string, and that string is compared with the number 0,
        ' so the check is numeric. The result is True only when both base charges are nonzero. For
        ' example, an account base of 12.50 with no list-rate entry leaves dblBaseCharge1 at 0,
        ' and the method returns False.
        If dblBaseCharge.ToString = 0 Or dblBaseCharge1.ToString = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

End Class
