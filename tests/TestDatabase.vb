<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Points LansaVex at the test database that scripts/test.sh loads (freightTest), by writing the
' program's own settings file into a private AppDir.
Public Module TestDatabase
    Public ReadOnly Name As String = If(Environment.GetEnvironmentVariable("FREIGHT_TEST_DB"), "freightTest")

    Public Sub Use()
        ' Fonts of the forms earlier tests closed are finalized here, while no form is being made: libgdiplus was seen
        ' to free a font family twice when the finalizer deleted fonts beside the test's own drawing.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "freighttests_" & Name)
        Directory.CreateDirectory(Path.Combine(dir, "SFO"))
        File.WriteAllText(Path.Combine(dir, "SFO", "datasource.mgf"),
            "<Datasource><Host>localhost</Host><Database>" & Name & "</Database><Port>3306</Port>" &
            "<Username>freight</Username><Password>" & regAccess.Encrypt("freight") & "</Password>" &
            "<ConnectionSource>XMLFile</ConnectionSource></Datasource>")
        MainModule.AppDir = dir
    End Sub
End Module
