''' <summary>
''' Stand-in for the outside IP address control library: a plain text box into which an IP address
''' is typed. The tool sets only members of Control on it.
''' </summary>
Public Class IPTextBox
    Inherits System.Windows.Forms.TextBox
End Class
