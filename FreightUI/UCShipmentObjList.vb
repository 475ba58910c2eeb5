''' <summary>
''' Row objects must expose the members named in each column's AspectName path.
''' </summary>
Public Class UCShipmentObjList

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
