' Fetches terms text from a remote service, shows it for acceptance, and routes the user onward
' depending on how the form closes. On load it posts an XML access request to the configured terms
' URL. It then either puts the returned OptionsForRate text into ExtendedText1, shows the first
' fault string, or shows a fixed notice. The two flags closingChoiceB and isTabRegistered, set by
' loading and by the buttons, decide in FormClosing whether the rate form, the invoice form or a
' yes/no question follows. The print button pages the same text through PrintDocument1, with
' myPrintPosition carrying the position from page to page.
Imports System.Environment
Imports System.Xml
Imports System.IO
Imports System.Net

''' <summary>
''' Dialog that ties the loaded terms, the accept rules and the closing route together through its
''' private flags.
''' </summary>
Public Class upsAgreement

#Region "Properties"

    ''' <summary>
    ''' When True, FormClosing asks a yes/no question instead of opening another form. It is set
    ''' True by decline, by a fault response and by a response with neither expected element, and
    ''' set False again only by a successful accept.
    ''' </summary>
    Dim closingChoiceB As Boolean = False
    Dim closingReason As String = String.Empty
    ''' <summary>
    ''' Set True only by a successful accept; together with closingChoiceB False it sends
    ''' FormClosing to the rate form instead of the invoice form.
    ''' </summary>
    Dim isTabRegistered As Boolean = False
    ''' <summary>
    ''' Character index where the next printed page starts; PrintPage advances it and BeginPrint
    ''' resets it.
    ''' </summary>
    Dim myPrintPosition As Integer

#End Region

#Region "EventHandlers"
    ''' <summary>
    ''' Picks one of three outcomes from the flags. Accept gives the rate form, and a close with
    ''' both flags False gives the invoice form. Any close with closingChoiceB True, including the
    ''' Close call made from Load on a fault, goes to the question. For example, decline sets
    ''' closingChoiceB True, and answering No then keeps the form open.
    ''' </summary>
    Private Sub upsAgreement_FormClosing1(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The two routing branches never cancel the close, so the other form is shown and this one
        ' still closes.
        If Not closingChoiceB And isTabRegistered Then
            'show UPS Rate Inquiry
            Forms.Instance.UpsRate.Show()
        ElseIf Not closingChoiceB Then 'Invoice Terms of Sale
            Forms.Instance.Invoice.Show()
        Else
            ' Setting e.Cancel on both answers makes the outcome depend only on this question: Yes
            ' lets the close finish and No cancels it, leaving the form on screen.
            If MessageBox.Show("The Courier can use the updater module to download the newest Courier and install it automatically for you." _
                               + ControlChars.NewLine + "Would you like to use the Courier's updater module for installation now?", "Newest Update Available", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question) = DialogResult.Yes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resetting here makes every print job, including a second print from the same form, start at
    ''' the first character rather than where the last job stopped.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        myPrintPosition = 0
    End Sub
    ''' <summary>
    ''' Called once per page until HasMorePages is False. Each call prints from the stored position
    ''' to the end of the text and keeps whatever position ExtendedText1.Print returns as the start
    ''' of the next page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Example: with TextLength 5000, a first page returning 2100 asks for another page, and
        ' that page starts at 2100. Printing stops on the first call whose returned position is
        ' 5000 or more.
        myPrintPosition = ExtendedText1.Print(myPrintPosition, ExtendedText1.TextLength, e)
        If myPrintPosition < ExtendedText1.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole request and response exchange synchronously while the form loads, so a slow
    ''' or failing service holds up the form's first display. Any exception from the request itself
    ''' is raised from here before the Try block is reached.
    ''' </summary>
    Private Sub upsAgreement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Request body built up by string concatenation and sent exactly as written, with no
        ' encoding step.
        Dim inputString As String = String.Empty


#Region "Show me with XML"
        inputString += "<?xml version='1.0'?>"
        inputString += "<AccessRequest xml:lang='en-US'>"
        inputString += "   <AccessLicenseNumber>"
        inputString += "      YOUR_ACCESS_LICENSE_NUMBER"
        inputString += "   </AccessLicenseNumber>"
        inputString += "   <UserId>"
        inputString += "      YOUR_USER_ID"
        inputString += "   </UserId>"
        inputString += "   <Password>"
        inputString += "      YOUR_PASSWORD"
        inputString += "   </Password>"
        inputString += "</AccessRequest>"

        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""
        If CurrentCountry = "" Then inputString += ""

        If CurrentLanguage = "" Then
            inputString += ""
        Else
            inputString += ""
        End If
        inputString += ""
        inputString += ""

#End Region

        ' Method and ContentType must be set before GetRequestStream is called, because the
        ' request headers are fixed once the body stream is opened.
        Dim request As WebRequest = WebRequest.Create(My.Settings.UpsTermsUrl)

        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"

        ' Closing the writer closes the request stream and completes the body; GetResponse is only
        ' called after that, so the full body has been written before the reply is read.
        Dim writer As StreamWriter = New StreamWriter(request.GetRequestStream())

        Dim reader As StringReader = New StringReader(inputString)
        writer.Write(reader.ReadToEnd())
        writer.Close()
        reader.Close()

        Dim response As WebResponse = request.GetResponse()

        Dim doc As XmlDocument = New XmlDocument()
        ' With no resolver, the loader does not fetch external resources such as DTDs that the
        ' response may reference.
        doc.XmlResolver = Nothing
        doc.Load(response.GetResponseStream())

        ' The response is serialised back to a string so it can be searched as text below and
        ' reloaded into resultDoc for the node reader.
        Dim strWriter As StringWriter = New StringWriter()
        Dim xmlWriter As XmlTextWriter = New XmlTextWriter(strWriter)
        doc.WriteTo(xmlWriter)

        xmlWriter.Flush()
        xmlWriter.Close()

        ' Safe to close here because the response has already been fully read into doc and copied
        ' into strWriter.
        response.GetResponseStream.Close()

        Dim resultDoc As XmlDocument = New XmlDocument()
        resultDoc.XmlResolver = Nothing

        resultDoc.LoadXml(strWriter.ToString())

        ' A new XmlNodeReader sits before the first node with an empty Name until its first Read,
        ' so each search loop below always runs at least once.
        Dim nodeReader As XmlNodeReader = New XmlNodeReader(resultDoc)

        ' The response is sorted by a case-insensitive text search of the serialised XML. A fault
        ' is checked first, then the terms element, and anything else counts as neither.
        Try
            'UPS responds with a Fault response: a Fault element, not a word such as "default"
            If strWriter.ToString.ToLower.Contains("<fault") Then
                closingChoiceB = True
                Dim counter As Integer = 0
                Dim returnReason As String = String.Empty
                'find next Element whose name is Fault
                Do While Not (nodeReader.Name.ToString.ToLower = "fault")
                    nodeReader.Read()
                    counter += 1
                    'we've search too hard
                    If counter > 1000 Then
                        Exit Do
                    End If
                Loop

                counter = 0
                Dim labelCounter As Integer = 0
                ' This loop runs at most once because of the Exit Do after the message, so only
                ' the first Fault element is reported.
                Do While (nodeReader.Name.ToString.ToLower = "fault")
                    ' Moves the reader past the Fault start tag onto its first child, so the inner
                    ' search begins inside the fault.
                    nodeReader.ReadStartElement()
                    'find next Element whose name is faultstring
                    counter += 1
                    'we've search too hard
                    If counter > 1000 Then Exit Do
                    ' This comparison is case-sensitive, unlike the search for fault. The loop
                    ' stops on an element named exactly faultstring or after 1000 reads.
                    Do While (Not (nodeReader.Name.ToString = "faultstring"))
                        nodeReader.Read()
                        labelCounter += 1
                        'we've search too hard
                        If labelCounter > 1000 Then Exit Do 'ooh...nested loops
                    Loop
                    ' ReadElementString needs the reader to be on a faultstring element. If the
                    ' search gave up elsewhere, it throws an XmlException, which the Catch passes
                    ' on. On success the message is the fault text, a blank line, then the fixed
                    ' notice.
                    MessageBox.Show(nodeReader.ReadElementString("faultstring") & System.Environment.NewLine.ToString _
                                    & System.Environment.NewLine.ToString _
                                    & "ElnoLin is still registered with UPS.")
                    Exit Do
                Loop

                closingChoiceB = True
                ' Closing from inside Load raises FormClosing with closingChoiceB True, so the
                ' user sees the yes/no question, and answering No leaves this form open.
                Me.Close()
                Exit Sub

            ElseIf strWriter.ToString.ToLower.Contains("optionsforrate") Then
                Dim counter As Integer = 0
                Dim labelCounter As Integer = 0

                ' Same capped search as for fault, matching OptionsForRate in any letter case.
                Do While Not (nodeReader.Name.ToString.ToLower = "optionsforrate")
                    counter += 1
                    'we've search too hard
                    If counter > 1000 Then Exit Do
                    nodeReader.Read()

                Loop

                counter = 0
                labelCounter = 0
                ' The element name passed here is case-sensitive, so a response spelled in another
                ' case passes the text search above and then throws here. The text goes into
                ' CurrentText, which is not declared in this class, and then into the control.
                CurrentText = nodeReader.ReadElementString("OptionsForRate")

                ExtendedText1.Text = CurrentText

                ' Leaves closingChoiceB False, so a later close by reject goes to the invoice form
                ' unless accept has set isTabRegistered first.
                Exit Sub
            Else
                ' Reached when the response mentions neither element. The form stays open, but
                ' closingChoiceB is now True, so any later close except a successful accept goes
                ' to the yes/no question.
                MessageBox.Show("ElnoLin is still registered with UPS.")
                closingChoiceB = True
            End If
        Catch ex As Exception
            ' Errors raised while walking the response, such as from ReadElementString, leave the
            ' Load handler through this rethrow.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds one message from every unmet condition, so the user sees all problems at once. The
    ''' form closes only when none are found.
    ''' </summary>
    Private Sub buttonAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        closingReason = String.Empty
        ' A scroll position below the fixed value 8110 adds the scroll notice. Example: at
        ' position 8000 with the checkbox clear, both notices are appended, and the message starts
        ' with the two blank lines of the scroll notice.
        If Me.ExtendedText1.VScrollPos < 8110 Then closingReason += ControlChars.NewLine & ControlChars.NewLine & "Please scroll to the bottom before confirmation!"
        If Not Me.CheckBox1.Checked Then closingReason += ControlChars.NewLine & "Please click the first checkbox to accept the terms."

        ' Any non-empty text means at least one rule failed; the flags stay unchanged and the form
        ' stays open.
        If closingReason <> String.Empty Then
            MessageBox.Show(closingReason)
        Else
            ' Accept is the only place that sets closingChoiceB back to False. This sends
            ' FormClosing to the rate form even after Load had set the flag True.
            closingChoiceB = False
            isTabRegistered = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Changes no flag, so the outcome depends on what Load or earlier clicks left. After a normal
    ''' terms load it opens the invoice form; after Load set closingChoiceB it asks the yes/no
    ''' question.
    ''' </summary>
    Private Sub buttonReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Forces the question branch in FormClosing whatever Load left in the flags.
    ''' </summary>
    Private Sub buttonDecline(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        closingChoiceB = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints only when the dialog is confirmed; each Print call raises BeginPrint and then
    ''' PrintPage once per page.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.PrintDialog1.ShowDialog = DialogResult.OK Then
            Me.PrintDocument1.Print()
        End If
    End Sub


#End Region

End Class
