Imports System.Drawing.Printing

<Collection("StandIn")>
Public Class TermsTests
    <Fact>
    Sub LoadShowsTheTermsForTheRequestsCountryAndLanguage()
        Using terms As New upsAgreement
            Assert.Empty(Answering(Sub() terms.Show()))
            Assert.StartsWith("UPS Technology Agreement for shippers in United States, in English.", terms.ExtendedText1.Text)
            Assert.Equal(Globals.CurrentText, terms.ExtendedText1.Text)
        End Using
    End Sub

    <Fact>
    Sub AcceptingBeforeTheEndIsRefused()
        Using terms As New upsAgreement
            Answering(Sub() terms.Show())
            terms.CheckBox1.Checked = True
            Dim said = Assert.Single(Answering(Sub() terms.Button2.PerformClick()))
            Assert.Contains("Please scroll to the bottom before confirmation!", said)
            Assert.True(terms.Visible)
        End Using
    End Sub

    <Fact>
    Sub PrintingDrawsEveryPageOfTheTerms()
        Using terms As New upsAgreement
            Answering(Sub() terms.Show())
            Dim preview As New PreviewPrintController
            terms.PrintDocument1.PrintController = preview
            terms.PrintDocument1.Print()
            Assert.True(preview.GetPreviewPageInfo().Length > 1)
            Assert.Equal(terms.ExtendedText1.TextLength, CInt(StandIn.Field(terms, "myPrintPosition")))
        End Using
    End Sub
End Class
