''' <summary>
''' Plain user control placed in Form10's red panel.
''' </summary>
Public Class UC_Form12
    Inherits UserControl
End Class
