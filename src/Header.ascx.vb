''' <summary>
''' A user control with no members of its own beyond UserControl.
''' </summary>
Public Class Header
    Inherits System.Web.UI.UserControl
End Class
