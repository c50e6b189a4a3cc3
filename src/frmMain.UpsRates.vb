' Resets the quote state and gets a shipping rate by posting an XML request to the carrier's
' rating service, then reading two charges from the reply. ResetRateQuote zeroes or clears the
' form's quote fields and restores the working services file from its spare copy. GetUpsRate
' zeroes wr and ws, builds the request text from its parameters, the shipper fields and the form's
' check boxes and text boxes, posts it, and walks the reply with an XmlNodeReader. It leaves the
' charges in wr and ws, and its Boolean result says whether they were read.
Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Xml
Imports System.Xml.XPath
Imports System.Math

Partial Public Class frmMain
    Inherits Form

    ' for rate quote
    Dim vv, vx As Boolean
    ''' <summary>
    ''' ResetRateQuote sets vy and wa to empty strings, and sets appFolder to the startup path with
    ''' a trailing backslash so file names can be appended directly.
    ''' </summary>
    Dim vy, appFolder, wa As String

    ''' <summary>
    ''' Each name in a Dim with As New gets its own new DataTable, so wb and wc are separate tables.
    ''' </summary>
    Dim wb, wc As New DataTable

    ''' <summary>
    ''' As with the tables, every name on these ArrayList lines holds its own instance, so clearing
    ''' one list leaves the others untouched.
    ''' </summary>
    Dim wd, we, wf, wg, wh, wi, wj, wk As New ArrayList
    Dim wl As New ArrayList
    Dim wm, wn, wo, wp, wq As New ArrayList

    ''' <summary>
    ''' GetUpsRate writes the two charges it parses into wr and ws. Both are set to zero at the
    ''' start of each call and again at the end of ResetRateQuote.
    ''' </summary>
    Dim wr, ws As Decimal
    Dim wt, wu, wv, ww, wx, wy, wz, xa, xb, xc, xd, xe, xf, xg, xh, xi, xj, xk, xl, xm, xn, xo, xp, xq As New ArrayList
    Dim xr, xs, xt, xu, xv, xw, xx, xy, xz, ya, yb, yc, yd, ye, yf, yg, yh, yi As New ArrayList
    Dim yj, yk, yl, ym, yn, yo, yp, yq, yr, ys As New ArrayList

    ''' <summary>
    ''' ResetRateQuote sets each of these decimals back to zero.
    ''' </summary>
    Dim yt, yu, yv, yw, yx, yy, yz, za, zb, zd, ze, zf, zg, zh, zi, zj, zk, zl, zm, zn, zo, zp, zq, zr, zs, zt, zu, zv, zw, zx, zy, aaa, aab, aac, aad, aae, aaf, aag, aah, aai, aaj, aak, aal, aam, aar, aas, aat, aau, aav, aaw, aax, aay, aaz, aba, abb, abc As Decimal

    ''' <summary>
    ''' GetUpsRate reads abr, abs, abu, shipperPostalCode and shipperCity into the request, but
    ''' neither routine here assigns them. They must be set before a rate call, or their elements go
    ''' out empty, because joining Nothing to a string in Visual Basic adds nothing.
    ''' </summary>
    Dim abr, abs, shipperPostalCode, abu, abv, abw, shipperCity As String

    ''' <summary>
    ''' Restores the quote state: it empties strings, tables and lists, zeroes the decimals and
    ''' swaps in the spare services file. The last step zeroes ws and wr, so after a reset no
    ''' earlier charge can be read.
    ''' </summary>
    Private Sub ResetRateQuote()
        bq = String.Empty
        vx = False

        vy = String.Empty
        ' appFolder is the folder prefix below: the program's own folder, where its data files are,
        ' so these file names do not depend on the process's current directory.
        appFolder = Application.StartupPath & "\"
        wa = String.Empty

        wb.Clear()

        wc.Clear()

        ce.Clear()

        Try
            ' CopyFile without an overwrite flag throws if the target exists, so the working file
            ' is deleted first. If the delete throws, for example because the file is already
            ' missing, the copy is skipped. The empty Catch then lets the reset continue either
            ' way.
            My.Computer.FileSystem.DeleteFile(appFolder & "UPS_Services.xml")
            My.Computer.FileSystem.CopyFile(appFolder & "UPS_Services_new.xml", appFolder & "UPS_Services.xml")
        Catch ex As Exception

        End Try

        wc.Clear()

        ce.Clear()

        wb.Clear()

        cl.Clear()

        cm.Clear()

        cn.Clear()

        cp.Clear()

        cq.Clear()

        cr.Clear()

        cs.Clear()

        ct.Clear()

        cu.Clear()

        cl.Clear()

        cm.Clear()

        cn.Clear()

        cp.Clear()

        cq.Clear()

        cr.Clear()

        cs.Clear()

        ct.Clear()

        cu.Clear()

        cv.Clear()

        cw.Clear()

        cx.Clear()

        wd.Clear()

        we.Clear()

        wf.Clear()

        wg.Clear()

        wh.Clear()

        wi.Clear()

        wj.Clear()

        wk.Clear()

        wl.Clear()

        originCountries.Clear()

        wm.Clear()

        wn.Clear()

        wo.Clear()

        wp.Clear()

        wq.Clear()

        cy.Clear()

        wd.Clear()

        we.Clear()

        wf.Clear()

        wg.Clear()

        wh.Clear()

        wi.Clear()

        wj.Clear()

        wk.Clear()

        wl.Clear()

        originCountries.Clear()

        wm.Clear()

        wn.Clear()

        wo.Clear()

        wp.Clear()

        wq.Clear()

        cy.Clear()

        xk.Clear()

        xj.Clear()

        yv = 0

        zs = 0

        ' From here each list is cleared next to a decimal that is set to zero.
        wt.Clear()

        zq = 0

        wu.Clear()

        yt = 0

        wv.Clear()

        zr = 0

        ww.Clear()

        yu = 0

        wx.Clear()

        zt = 0

        wy.Clear()

        yw = 0

        wz.Clear()

        zu = 0

        xa.Clear()

        yx = 0

        xb.Clear()

        zv = 0

        xc.Clear()

        yy = 0

        xd.Clear()

        zy = 0

        xe.Clear()

        zb = 0

        xf.Clear()

        zv = 0

        xg.Clear()

        yy = 0

        xh.Clear()

        aaa = 0

        xi.Clear()

        zd = 0

        xl.Clear()

        xm.Clear()

        xn.Clear()

        xo.Clear()

        xp.Clear()

        xq.Clear()

        xr.Clear()

        aab = 0

        xs.Clear()

        ze = 0

        xt.Clear()

        aag = 0

        xu.Clear()

        zj = 0

        xv.Clear()

        aaf = 0

        xw.Clear()

        zi = 0

        xx.Clear()

        aac = 0

        xy.Clear()

        zf = 0

        xz.Clear()

        aad = 0

        ya.Clear()

        zg = 0

        yb.Clear()

        aai = 0

        yc.Clear()

        zl = 0

        yd.Clear()

        aaj = 0

        ye.Clear()

        zm = 0

        yf.Clear()

        aak = 0

        yg.Clear()

        zn = 0

        yh.Clear()

        aal = 0

        yi.Clear()

        zo = 0

        yj.Clear()

        aah = 0

        yk.Clear()

        zk = 0

        yl.Clear()

        aae = 0

        ym.Clear()

        zh = 0

        yp.Clear()

        zw = 0

        yq.Clear()

        yz = 0

        yr.Clear()

        zx = 0

        ys.Clear()

        za = 0

        yo.Clear()

        yn.Clear()

        zp = 0

        aam = 0

        aar = 0

        aas = 0

        aat = 0

        aau = 0

        aav = 0

        aaw = 0

        aax = 0

        aay = 0

        aaz = 0

        aba = 0

        abb = 0

        abc = 0

        ' The two charge fields are cleared at the very end, after all other quote state.
        ws = 0

        wr = 0

    End Sub

    ''' <summary>
    ''' Returns False when the reply matches one of the rejection checks or cannot be parsed, and
    ''' True once the charge loops have run. The charges themselves come back through wr and ws.
    ''' Network and XML load errors happen before the Try, so they reach the caller as exceptions
    ''' rather than as False. shipToValue1, shipToValue2, shipToValue3 and shipToCountry must not be
    ''' Nothing, since Trim and ToLower are called on them.
    ''' </summary>
    Private Function GetUpsRate(ByVal shipToValue1 As String, ByVal shipToValue2 As String, ByVal shipToValue3 As String, ByVal shipToCountry As String, ByVal packageValue As String, ByVal packageCode As String, ByVal originIndex As Integer, ByVal dimension1 As String, ByVal dimension2 As String, ByVal dimension3 As String) As Boolean


        ' Zeroing first means a False return leaves no charge from an earlier quote in wr or ws.
        wr = 0
        ws = 0

        Dim requestReader As StringReader
        Dim webReq As WebRequest
        Dim webResp As WebResponse
        Dim responseDoc As XmlDocument
        Dim requestWriter As StreamWriter
        Dim xmlWriter As XmlTextWriter
        Dim resultDoc As XmlDocument
        Dim nodeReader As XmlNodeReader
        Dim responseText As StringWriter

        Dim xmlRequest As String
        xmlRequest = String.Empty

        'xml rate request

        xmlRequest = xmlRequest & "<?xml version=" & Chr(34) & "1.0" & Chr(34) & "?>"
        ' The body holds two XML documents back to back, each with its own declaration: first the
        ' access block with the account credentials, then the rate request. They are sent as a
        ' single stream.
        xmlRequest = xmlRequest & "<AccessRequest xml:lang=" & Chr(34) & "en-US" & Chr(34) & ">"
        xmlRequest = xmlRequest & "<AccessLicenseNumber>" & upsAccessLicenseNumber & "</AccessLicenseNumber>"
        xmlRequest = xmlRequest & "<UserId>" & upsUserId & "</UserId>"
        xmlRequest = xmlRequest & "<Password>" & upsPassword & "</Password>"
        xmlRequest = xmlRequest & "</AccessRequest>"

        xmlRequest = xmlRequest & "<?xml version=" & Chr(34) & "1.0" & Chr(34) & "?>"
        xmlRequest = xmlRequest & "<RatingServiceSelectionRequest xml:lang=" & Chr(34) & "en-US" & Chr(34) & ">"
        xmlRequest = xmlRequest & "   <Request>"
        xmlRequest = xmlRequest & "     <TransactionReference>"
        xmlRequest = xmlRequest & "        <CustomerContext>CustomerContext</CustomerContext>"
        xmlRequest = xmlRequest & "        <XpciVersion>1.0</XpciVersion>"

        xmlRequest = xmlRequest & "     </TransactionReference>"

        xmlRequest = xmlRequest & "     <RequestAction>Rate</RequestAction>"
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        ' Each checked option box appends its own fixed fragments inside the Request element.
        If __nb56f51d34faa9224876d9cd6.Checked Then
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
        End If
        If __n0c1c9834399b35eb419513bd.Checked Then
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
        End If
        If __n55a1ccfcd6970912a506db07.Checked Then
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
        End If
        xmlRequest = xmlRequest & "   </Request>" & vbCrLf

        xmlRequest = xmlRequest & "   <Shipment>" & vbCrLf
        xmlRequest = xmlRequest & "     <Description>Rate Shopping</Description>" & vbCrLf

        xmlRequest = xmlRequest & "     <Shipper>" & vbCrLf
        xmlRequest = xmlRequest & "        <Address>" & vbCrLf
        ' The Shipper address takes its city from shipperCity, its country code from abr, its
        ' postal code from shipperPostalCode and a second country code from abu.
        xmlRequest = xmlRequest & "        <City>" & shipperCity & "</City>" & vbCrLf
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & "        <CountryCode>" & abr & "</CountryCode>" & vbCrLf
        xmlRequest = xmlRequest & "         <PostalCode>" & shipperPostalCode & "</PostalCode>" & vbCrLf
        xmlRequest = xmlRequest & "         <CountryCode>" & abu & "</CountryCode>" & vbCrLf
        xmlRequest = xmlRequest & "" & abv & ""
        xmlRequest = xmlRequest & "" & abw & ""
        xmlRequest = xmlRequest & "     </Address>" & vbCrLf
        xmlRequest = xmlRequest & "     </Shipper>" & vbCrLf

        xmlRequest = xmlRequest & "     <ShipTo>" & vbCrLf
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & "        <Address>" & vbCrLf
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        ' The destination postal code and country code come from the first two parameters after
        ' trimming, so stray spaces typed in the form do not reach the service.
        xmlRequest = xmlRequest & "         <PostalCode>" & shipToValue1.Trim() & "</PostalCode>" & vbCrLf
        xmlRequest = xmlRequest & "         <CountryCode>" & shipToValue2.Trim() & "</CountryCode>" & vbCrLf
        xmlRequest = xmlRequest & "" & shipToValue3.Trim() & ""
        xmlRequest = xmlRequest & "" & shipToCountry.Trim() & ""


        ' And evaluates both sides, so originIndex must be a valid index into originCountries even
        ' when the destination is not US. The origin must equal "US" exactly, while the destination
        ' match ignores case.
        If Not (originCountries(originIndex).ToString = "US") And shipToCountry.ToLower = "us" Then
            xmlRequest = xmlRequest & "     <ShipFrom>" & vbCrLf
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & "      </ShipFrom>" & vbCrLf
        ElseIf __n34076af207f959f0a3b08650.Checked Then
            xmlRequest = xmlRequest & "     <ShipFrom>" & vbCrLf
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & "      </ShipFrom>" & vbCrLf
        End If
        xmlRequest = xmlRequest & "     </Address>" & vbCrLf
        xmlRequest = xmlRequest & "     </ShipTo>" & vbCrLf

        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & "" & abr & ""
        xmlRequest = xmlRequest & "        <Address>" & vbCrLf
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        ' This address block repeats the shipper's postal code and abu, but takes its first
        ' country code from abs instead of abr.
        xmlRequest = xmlRequest & "        <CountryCode>" & abs & "</CountryCode>" & vbCrLf
        xmlRequest = xmlRequest & "         <PostalCode>" & shipperPostalCode & "</PostalCode>" & vbCrLf
        xmlRequest = xmlRequest & "         <CountryCode>" & abu & "</CountryCode>" & vbCrLf
        xmlRequest = xmlRequest & "" & abv & ""
        xmlRequest = xmlRequest & "" & abw & ""
        xmlRequest = xmlRequest & "     </Address>" & vbCrLf
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""

        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""
        If packageCode = "" Then xmlRequest = xmlRequest & ""

        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & "" & shipperCity & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""

        If __n5304e0d40fe0fc9cc62b1019.Checked Then xmlRequest = xmlRequest & ""

        ' The dimensions check box takes priority: the three text boxes are used as typed. The
        ' dimension parameters are used only when that box is clear and one of the other three
        ' boxes is checked. With none of them checked, no dimensions are sent.
        If upsCheckDimensions.Checked Then
            xmlRequest = xmlRequest & "" & txtUpsDimension1.Text & "" & txtUpsDimension2.Text & "" & txtUpsDimension3.Text & ""
        ElseIf __n2044ceb4efae82bd5e0361af.Checked Or __nf650a220e2a5ead5ddeaba39.Checked Or __n3609e86e30c5a5b25f6a7659.Checked Then
            xmlRequest = xmlRequest & "" & dimension1 & "" & dimension2 & "" & dimension3 & ""
        End If

        xmlRequest = xmlRequest & ""

        If __nf650a220e2a5ead5ddeaba39.Checked Then xmlRequest = xmlRequest & ""
        If __n6dfa3ab5f8ebc7a6db76777b.Checked Then xmlRequest = xmlRequest & ""
        If __n2044ceb4efae82bd5e0361af.Checked Then xmlRequest = xmlRequest & ""
        If __nc09b516b37a93ebab6dd484a.Checked Then xmlRequest = xmlRequest & ""
        If __nfe941df1147175d532b6ffc3.Checked Then xmlRequest = xmlRequest & ""
        If __n3609e86e30c5a5b25f6a7659.Checked Then xmlRequest = xmlRequest & ""
        If __n0e4a37d2f830abe9b9494c58.Checked Then xmlRequest = xmlRequest & ""
        If __needeccbea64470c785a00225.Checked Then xmlRequest = xmlRequest & ""
        If __n347ef2977e2b0b98fee647e8.Checked Then xmlRequest = xmlRequest & ""
        If __n84dafba38439e915a16674c8.Checked Then xmlRequest = xmlRequest & ""
        If __n0c355341c4bf3ad2447cfb8b.Checked Then xmlRequest = xmlRequest & ""
        If __n4d9a63d93622350e0243b95e.Checked Then xmlRequest = xmlRequest & ""

        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""
        ' packageValue is already a String, so ToString returns the same text unchanged.
        xmlRequest = xmlRequest & "" & packageValue.ToString() & ""
        xmlRequest = xmlRequest & ""

        ' The same four-box test opens this wrapper here and closes it further down, so its
        ' opening and closing parts are always added together or not at all.
        If __n9fd4c7267411c4ac680a26ed.Checked Or __n8eb594f0f2a086eadb98ce66.Checked Or __n2073afd4511719f52ebd23b7.Checked Or __n729af4c0a07af7c33b29955f.Checked Then
            xmlRequest = xmlRequest & ""
        End If

        If __n9fd4c7267411c4ac680a26ed.Checked Then xmlRequest = xmlRequest & ""

        ' The text box content is inserted exactly as typed, with no trimming or number check.
        If __n8eb594f0f2a086eadb98ce66.Checked Then xmlRequest = xmlRequest & "" & __n3cb211d338ddd9bfe56347c3.Text & ""

        If __n2073afd4511719f52ebd23b7.Checked Then xmlRequest = xmlRequest & ""

        If __n729af4c0a07af7c33b29955f.Checked Then xmlRequest = xmlRequest & "" & __n12cbadaf17b2525bd5fa8728.Text & ""

        If __n9fd4c7267411c4ac680a26ed.Checked Or __n8eb594f0f2a086eadb98ce66.Checked Or __n2073afd4511719f52ebd23b7.Checked Or __n729af4c0a07af7c33b29955f.Checked Then
            xmlRequest = xmlRequest & ""
        End If

        xmlRequest = xmlRequest & ""
        xmlRequest = xmlRequest & ""

        If __n55e2e1158d2dfb275623ca27.Checked Then xmlRequest = xmlRequest & ""

        xmlRequest = xmlRequest & ""

        ' vv adds three more fragments. It is set to False when one of the rejection checks
        ' matches the reply, so later calls leave these fragments out until vv is set to True
        ' again.
        If vv Then
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
            xmlRequest = xmlRequest & ""
        End If

        xmlRequest = xmlRequest & "    </Shipment>" & vbCrLf
        xmlRequest = xmlRequest & "</RatingServiceSelectionRequest>" & vbCrLf

        ' The request stream is written and closed before GetResponse is called, so the full body
        ' has been sent before the reply is read.
        webReq = WebRequest.Create("")
        webReq.Method = ""
        webReq.ContentType = ""
        requestWriter = New StreamWriter(webReq.GetRequestStream())
        requestReader = New StringReader(xmlRequest)
        requestWriter.Write(requestReader.ReadToEnd())
        requestWriter.Close()
        requestReader.Close()
        webResp = webReq.GetResponse()
        responseDoc = New XmlDocument()
        ' With no resolver, loading the reply cannot fetch external DTDs or entities it refers to.
        responseDoc.XmlResolver = Nothing
        responseDoc.Load(webResp.GetResponseStream())
        ' The reply is written out to text and parsed again into resultDoc. The text feeds the
        ' substring checks below, and resultDoc feeds the node reader.
        responseText = New StringWriter()
        xmlWriter = New XmlTextWriter(responseText)
        responseDoc.WriteTo(xmlWriter)
        xmlWriter.Flush()
        xmlWriter.Close()
        webResp.GetResponseStream().Close()
        webResp.Close()
        resultDoc = New XmlDocument()
        resultDoc.XmlResolver = Nothing
        resultDoc.LoadXml(responseText.ToString())
        nodeReader = New XmlNodeReader(resultDoc)

        ' The counters cap each scanning loop at 1000 steps, so a reply without the expected
        ' elements cannot loop forever. innerCount is not reset inside its outer loop, so the
        ' inner cap counts steps across all repetitions of that loop.
        Dim outerCount, innerCount As Integer

        ' Each check returns False before any charge is parsed. The fourth check compares against
        ' the reply as received, while the others compare against a lowercased copy.
        Try
            If responseText.ToString().ToLower().Contains("") Then
                Return False
            End If
            If responseText.ToString().ToLower().Contains("") Then
                ' Clearing vv here changes the next request built, not this one.
                vv = False
                Return False
            End If
            If responseText.ToString().ToLower().Contains("") Then
                Return False
            End If
            If responseText.ToString().Contains("") Then
                Return False
            End If
            If responseText.ToString().ToLower().Contains("") Then
                Return False
            End If
            If responseText.ToString().ToLower().Contains("") Then
                Return False
            End If

            outerCount = 0
            innerCount = 0

            If responseText.ToString().ToLower().Contains("") Then
                outerCount = 0
                ' Reads forward until the reader reaches the first element of interest, or until
                ' the cap is hit.
                While nodeReader.Name.ToString().ToLower() <> ""
                    nodeReader.Read()
                    outerCount += 1
                    If outerCount > 1000 Then Exit While
                End While

                outerCount = 0
                ' For each repeated element, the loop enters it, reads forward to the child that
                ' holds the amount, parses that amount and then leaves the element.
                While nodeReader.Name.ToString().ToLower() = ""
                    outerCount += 1
                    If outerCount > 1000 Then Exit While
                    nodeReader.ReadStartElement("")
                    While nodeReader.Name.ToString() <> ""
                        nodeReader.Read()
                        innerCount += 1
                        If innerCount > 1000 Then Exit While
                    End While
                    ' Each repeated element overwrites wr, so the last one wins. The charge is
                    ' parsed with the invariant culture, e.g. "12.50" becomes 12.5 whatever the
                    ' machine's decimal separator.
                    wr = Decimal.Parse(nodeReader.ReadElementString(""), System.Globalization.CultureInfo.InvariantCulture)
                    ' ReadEndElement throws an XmlException unless the reader is at the matching
                    ' end tag. The Catch turns that into a False result.
                    nodeReader.ReadEndElement()
                End While

                outerCount = 0
                innerCount = 0
                ' Reads forward to the second section, whose amount goes into ws.
                While nodeReader.Name.ToString() <> ""
                    nodeReader.Read()
                    outerCount += 1
                    If outerCount > 1000 Then Exit While
                End While

                outerCount = 0
                innerCount = 0
                While nodeReader.Name.ToString() = ""
                    nodeReader.ReadStartElement("")
                    outerCount += 1
                    If outerCount > 1000 Then Exit While
                    While nodeReader.Name.ToString() <> ""
                        innerCount += 1
                        If innerCount > 1000 Then Exit While
                        nodeReader.Read()
                    End While
                    ' As with wr, each repeated element overwrites ws, so the last one wins, and
                    ' the invariant culture fixes the decimal point.
                    ws = Decimal.Parse(nodeReader.ReadElementString(""), System.Globalization.CultureInfo.InvariantCulture)
                    nodeReader.ReadEndElement()
                End While
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        ' When no second charge was read, or it parsed as zero, ws takes wr's value. For example,
        ' wr = 12.5 and ws = 0 leaves both at 12.5.
        If ws = 0 Then ws = wr

        ' True means the reply passed every rejection check and both charge loops finished without
        ' an exception.
        Return True

    End Function

End Class
