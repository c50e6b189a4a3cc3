' Screens that the code opens and that are not part of this code: each is a plain form of that name
' and nothing more.

Public Class frmPayment
    Inherits Form
End Class

Public Class Shared_WTs
    Inherits Form
End Class

Public Class aqo
    Inherits Form
End Class

Public Class aqe
    Inherits Form
End Class

Public Class apy
    Inherits Form
End Class

Public Class StartOverlayAlt
    Inherits Form
End Class

Public Class frmEditResponse
    Inherits Form
End Class

Public Class frmFedexTestTool
    Inherits Form
End Class

Public Class FrmCustomerLisenceInfo
    Inherits Form
End Class

Public Class FrmSetupLisenceInfo
    Inherits Form
End Class

Public Class FrmExeLisenceInfo
    Inherits Form
End Class

''' <summary>
''' Hands out the three licence-info screens that the UPS account screen opens as it closes.
''' </summary>
Public Class Core
    Public Shared ReadOnly Property Instance As New Core

    Public Function FrmCustomerLisenceInfo() As Form
        Return New FrmCustomerLisenceInfo()
    End Function

    Public Function FrmSetupLisenceInfo() As Form
        Return New FrmSetupLisenceInfo()
    End Function

    Public Function FrmExeLisenceInfo() As Form
        Return New FrmExeLisenceInfo()
    End Function
End Class

Public Class SAOut
    Inherits Form
End Class

Public Class SADesktop
    Inherits Form
End Class

Public Class AlwaysOnTop
    Inherits Form
End Class

Public Class Invoice
    Inherits Form
End Class

''' <summary>
''' The screens the UPS terms screen (upsAgreement) opens as it closes: the main window (UpsRate)
''' after the terms are accepted, the invoice otherwise.
''' </summary>
Public Class Forms
    Public Shared ReadOnly Property Instance As New Forms

    Public ReadOnly Property UpsRate As frmMain
        Get
            Return My.Forms.frmMain
        End Get
    End Property

    Public ReadOnly Property Invoice As New Invoice
End Class
