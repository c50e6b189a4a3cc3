Imports System.Reflection

Public Class OrderTrackingTests
    <Fact>
    Sub BookingStopsAtALaterPickupDateOrAnAccountThatCannotBeRead()
        Using screen As New Order_Tracking
            screen.Show()
            screen.TB_reference.Text = "REF-1"
            For Each day In {Date.Today.AddDays(1), Date.Today}
                screen.DTP_pickupdate.Value = day
                Assert.Single(Answering(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(screen.Label218, {EventArgs.Empty})))
            Next
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Dialog1)
        End Using
    End Sub
End Class
