''' <summary>
''' One row of option buttons. TopMenu highlights the row, then its buttons in TabIndex order.
''' </summary>
Public Class SubMenu
    Inherits Panel
End Class
