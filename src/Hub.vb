' Backs a Windows Forms screen that keeps a transportation-charges checkbox mutually exclusive
' with COD and several label and sorting options, and that builds FedEx address validation
' requests. CreateAddressValidationRequest loads the stored account credentials into this form's
' fields and fills the request's authentication, client and transaction details. It then hands the
' request to SetOptions for the matching rules and to SetAddress for the single address being
' checked. The remaining handlers fill a print location from a folder browser and open a separate
' test tool form.
Imports ElnoLin.FedexAddress
Imports System.Management
Imports System.Math
Imports Microsoft.VisualBasic

Partial Public Class Hub
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Credential fields are overwritten on every CreateAddressValidationRequest call from positions
   ''' 0 to 3 of ServiceSetup.StoredFedex, in the order key, password, account number, meter number.
   ''' </summary>
   Private sFedexAPI As String
   Private sFedexAPIPassword As String
   Private sFedexAccountNumber As String
   Private sFedexMeterNumber As String




   ''' <summary>
   ''' Only checking COD clears transportation charges, and unchecking it changes nothing. The
   ''' cleared box's own handler then sees Checked as False and does nothing, so the two handlers
   ''' cannot bounce back and forth.
   ''' </summary>
   Private Sub chkCOD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCOD.CheckedChanged
      If chkCOD.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If
      Exit Sub
   End Sub

   ''' <summary>
   ''' Checking transportation charges clears COD and seven option boxes. Each cleared box raises
   ''' its own handler, but that handler acts only when its box is checked, so the cascade stops
   ''' after one step.
   ''' </summary>
   Private Sub chkC_dltransportationcharges_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkC_dltransportationcharges.CheckedChanged
      If chkC_dltransportationcharges.Checked = True Then
         chkCOD.Checked = False
         chk_LabelBypassW_Rightjustify.Checked = False
         chk_sortedBypassW_LeftcPostalMarkHanging.Checked = False
         chk_sortedBypassW_Bold.Checked = False
         chkCOL30.Checked = False
         chkOption1.Checked = False
         chkOption2.Checked = False
         chkOption3.Checked = False
      End If
   End Sub

#Region "Fedex Prep For Validate Address Request"

   Public Function CreateAddressValidationRequest(ByVal s1 As String, ByVal s2 As String _
      , ByVal city As String, ByVal state As String, ByVal zip As String, ByVal co As String) _
      As AddressValidationRequest

      Dim request As New AddressValidationRequest()
      ' StoredFedex must return at least four entries; indexes 0 through 3 are read without a
      ' length check.
      Dim stored = ServiceSetup.StoredFedex()
      sFedexAPI = stored(0)
      sFedexAPIPassword = stored(1)
      sFedexAccountNumber = stored(2)
      sFedexMeterNumber = stored(3)

      request.WebAuthenticationDetail = New WebAuthenticationDetail()
      request.WebAuthenticationDetail.UserCredential = New WebAuthenticationCredential()
      request.WebAuthenticationDetail.UserCredential.Key = sFedexAPI
      request.WebAuthenticationDetail.UserCredential.Password = sFedexAPIPassword
      request.ClientDetail = New ClientDetail()
      request.ClientDetail.AccountNumber = sFedexAccountNumber
      request.ClientDetail.MeterNumber = sFedexMeterNumber
      request.TransactionDetail = New TransactionDetail()
      ' The current Windows user name is used as the transaction id, so responses can be matched
      ' to the user who sent them.
      request.TransactionDetail.CustomerTransactionId = My.User.Name.ToString()
      request.Version = New VersionId()
      ' The timestamp is local time taken when the request is built, not when it is sent.
      request.RequestTimestamp = DateTime.Now

      '// This initializes the options object. The properties are initialized
      '// in SetOptions.
      SetOptions(request)


      '// This initializes the address object.  The properties are initialized
      '// in SetAddress.
      SetAddress(request, s1, s2, city, state, zip, co)

      Return request

   End Function


   '//*********************************************************************
   '//* Function SetOptions - Initializes the Options. Options are used to say
   '//* what you want the validation to return.
   '//*********************************************************************
   Public Sub SetOptions(ByRef request As AddressValidationRequest)
      ' A new options object replaces any options already on the request.
      request.Options = New AddressValidationOptions()
      ' The Specified flag must be True alongside the value, or a serializer following the .NET
      ' Specified pattern omits CheckResidentialStatus from the message.
      request.Options.CheckResidentialStatusSpecified = True
      request.Options.CheckResidentialStatus = True
      ' The match limit is passed as the string "5", which is the type this property takes here.
      request.Options.MaximumNumberOfMatches = "5"

      '// if true, this option specifies that if the street is not found,
      '// the search should be not strict.
      request.Options.StreetAccuracy = AddressValidationAccuracyType.LOOSE
      request.Options.DirectionalAccuracy = AddressValidationAccuracyType.LOOSE
      request.Options.CompanyNameAccuracy = AddressValidationAccuracyType.LOOSE
      request.Options.ConvertToUpperCase = True
      request.Options.RecognizeAlternateCityNames = True
      request.Options.ReturnParsedElements = True

   End Sub

   '//*********************************************************************
   '//* Subroutine SetAddress Initializes the Address object that will
   '//* be sent to the web service.
   '//*********************************************************************
   Public Sub SetAddress(ByRef request As AddressValidationRequest, ByVal S1 As String _
   , ByVal S2 As String, ByVal City As String, ByVal State As String, ByVal zip As String _
   , ByVal co As String)
      '// Only a single address is validated.

      request.AddressesToValidate = New AddressToValidate(0) {}
      ' The array bound of 0 gives exactly one element, so one address is validated per request.
      request.AddressesToValidate(0) = New AddressToValidate()
      request.AddressesToValidate(0).Address = New Address()


      ' multi line address 2
      ' A missing, blank or whitespace-only second line yields a one-element StreetLines array, so
      ' the first line is sent and no empty street line is.
      If S2 Is Nothing OrElse S2.Trim = String.Empty Then
         ' For example, S2 = "   " trims to empty, so StreetLines holds only S1. With S2 = "Suite
         ' 4", StreetLines holds two lines in the order S1, S2.
         request.AddressesToValidate(0).Address.StreetLines = New String(0) {}
         request.AddressesToValidate(0).Address.StreetLines(0) = S1
      Else
         request.AddressesToValidate(0).Address.StreetLines = New String(1) {}
         request.AddressesToValidate(0).Address.StreetLines(0) = S1
         request.AddressesToValidate(0).Address.StreetLines(1) = S2
      End If


      ' A blank or whitespace company name leaves CompanyName unset rather than sending an empty
      ' value.
      If co.Trim = String.Empty Then
      Else
         request.AddressesToValidate(0).CompanyName = co
      End If

      ' City, state and postal code are sent exactly as given, with no trimming. The options above
      ' ask for upper-case conversion and loose matching instead.
      request.AddressesToValidate(0).Address.City = City
      request.AddressesToValidate(0).Address.StateOrProvinceCode = State
      request.AddressesToValidate(0).Address.PostalCode = zip

   End Sub

#End Region


#Region "Event Handlers"


   Private Sub btn_BrowsePaperWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BrowsePaperWeb.Click
      ' The print location changes only when the dialog returns OK; cancelling keeps the existing
      ' text.
      Dim dresult As New DialogResult
      dresult = FolderBrowserPrintPaperWeb.ShowDialog()
      If dresult = Windows.Forms.DialogResult.OK Then
         txt_PaperWebPrintLocation.Text = FolderBrowserPrintPaperWeb.SelectedPath
      End If
   End Sub



   Private Sub btn_AutoW_lrbCent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AutoW_lrbCent.Click
   End Sub


   ''' <summary>
   ''' This handler and the six below follow one pattern: checking the box clears transportation
   ''' charges, and unchecking changes nothing. Together they mirror the handler for that box above.
   ''' </summary>
   Private Sub chk_LabelBypassW_Rightjustify_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_LabelBypassW_Rightjustify.CheckedChanged
      If chk_LabelBypassW_Rightjustify.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If
   End Sub


   Private Sub chk_sortedBypassW_leftcMarkInline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_sortedBypassW_LeftcPostalMarkHanging.CheckedChanged
      If chk_sortedBypassW_LeftcPostalMarkHanging.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If

   End Sub


   Private Sub chk_sortedBypassW_Bold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_sortedBypassW_Bold.CheckedChanged
      If chk_sortedBypassW_Bold.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If
   End Sub


   Private Sub chkCOL30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCOL30.CheckedChanged
      If chkCOL30.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If

   End Sub


   Private Sub chkOption1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOption1.CheckedChanged
      If chkOption1.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If
   End Sub


   Private Sub chkOption2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOption2.CheckedChanged
      If chkOption2.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If
   End Sub


   Private Sub chkOption3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOption3.CheckedChanged
      If chkOption3.Checked = True Then
         chkC_dltransportationcharges.Checked = False
      End If
   End Sub


   Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
   End Sub

#End Region

#Region "Properties"
   Private Sub btnFedexTesting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFedexTesting.Click
      ' Show opens the test tool's default form instance without blocking, so this form stays
      ' usable while it is open.
      frmFedexTestTool.Show()
   End Sub
#End Region

End Class
