Imports FreightUI.clsMainClass
Imports FreightUI.clsConnClass
Imports Elvin.UI
Imports Elvin.PowerShell
Imports nativeSoftEncryption
Partial Public Class UIEmployeeNew
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer adds none, and is only disposed on an
            ' explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private empID As Integer = 0
    Dim cb As New loadsticombos
    Dim i As Integer = 0
    Dim TerminationreasonID As Integer = 0
    Dim PositionClassificationID As Integer = 0
    Dim CurrentMarker As Integer = -1
    Dim paygradeID As Integer = 0
    Dim WorkHistoryId As Integer = 0

End Class
