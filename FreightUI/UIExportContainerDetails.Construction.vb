' Holds the form's per-instance ID and status fields, builds its controls in the constructor, and
' on disposal releases the component container before disposing the base form.
Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private currID As Integer = 0
    Private oldStatus As String = ""
    Dim FlagSingleHouse As Boolean = False
    Dim housestatus As String = ""
    Dim Log As New LansaVex.Logger
    Dim ld As New loadsticombos
    Dim clID As Integer = 0
    Dim BookID As Integer = 0
    Dim shipLineID As Integer = 0
    Dim veselID As Integer = 0
    Dim contStatus As String = ""
    Dim destinationID As Integer = 0
    Dim cb As New loadsticombos
    Dim shipYardID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, where other managed objects such as
            ' components must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
