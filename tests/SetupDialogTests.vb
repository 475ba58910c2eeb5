' Setup screens of the MAINTENANCE and PAYROLL tabs as the ribbon and their screens open them (as dialogs): Exit
' closes them and gives the main window back (they disposed themselves while closing, and the
' program hung).
Public Class SetupDialogTests

    <Theory>
    <InlineData("AddYard")>
    <InlineData("AddPort")>
    <InlineData("AddTrackEvent")>
    <InlineData("AddContainertype")>
    <InlineData("AddItemCategory")>
    <InlineData("UIDestination")>
    <InlineData("AddAllowances")>
    <InlineData("AddContributions")>
    <InlineData("UIDept")>
    <InlineData("UIEmpBank")>
    <InlineData("AddPayGrade")>
    <InlineData("AddPositionClassification")>
    <InlineData("AddTerminationReason")>
    <InlineData("UIAssetTypes")>
    <InlineData("UILogStickers")>
    <InlineData("UILocation")>
    Public Sub SetupDialog_ExitClosesIt(screen As String)
        TestDatabase.Use()
        Using f As Form = CType(Activator.CreateInstance(GetType(FreightUI.MainForm1).Assembly.GetType("FreightUI." & screen)), Form)
            Dim stillOpen As Boolean = False
            Dim ticks As Integer = 0
            Dim t As New Timer With {.Interval = 500}
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   If ticks = 2 Then Click(f, "btnExit")
                                   If ticks = 10 AndAlso f.Visible Then stillOpen = True : f.Hide()
                               End Sub
            t.Start()
            Answering(Sub() f.ShowDialog())
            t.Stop()
            Assert.False(stillOpen)
        End Using
    End Sub
End Class
