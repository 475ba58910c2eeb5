''' <summary>
''' A Windows Forms form whose constructor only calls InitializeComponent, with no other setup.
''' </summary>
Public Class UIVendorRefunds
    Inherits System.Windows.Forms.Form
    Sub New()
        InitializeComponent()
    End Sub
End Class
