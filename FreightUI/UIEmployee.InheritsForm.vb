Imports ComponentFactory.Krypton.Toolkit
Imports BrightIdeasSoftware

Partial Public Class UIEmployee
    Inherits System.Windows.Forms.Form
End Class
