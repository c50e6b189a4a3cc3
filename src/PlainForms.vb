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
