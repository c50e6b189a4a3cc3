''' <summary>
''' The shipper (Preset) and receiver (Receiver) details that the trailer rental registration
''' (comRes) sends along with its own fields.
''' </summary>
Public Class Logic
    Public Shared ReadOnly Property Instance As New Logic
    Public ReadOnly Property Preset As New LogicDetails
    Public ReadOnly Property Receiver As New LogicDetails
End Class

Public Class LogicDetails
    Public ReadOnly textbox1, textbox2, textbox3, textbox4, textbox5, textbox6, textbox7, textbox8 As New TextBox
End Class
