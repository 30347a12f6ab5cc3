' Placeholder until its issue is done: the members its callers use.
Public Class atogui
    Inherits System.Windows.Forms.Form
End Class
