' Constructs the employee form via InitializeComponent and frees its components container on
' disposal, while the termination, classification and pay grade IDs start at zero.
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports ComponentFactory.Krypton.Toolkit
Imports nativeSoftEncryption


Partial Public Class UIEmployee
	Inherits System.Windows.Forms.Form

	Private cb As New loadsticombos
	Private i As Integer = 0
	Private TerminationreasonID As Integer = 0
    Private PositionClassificationID As Integer = 0
    Private paygradeID As Integer = 0

	Public Sub New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose (ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose
			End If
		Finally
			' Sits in Finally so base disposal still runs even if freeing components throws.
			MyBase.Dispose(disposing)
		End Try
	End Sub

End Class
