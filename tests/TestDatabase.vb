<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Points LansaVex at the test database that scripts/test.sh loads (freightTest), by writing the
' program's own settings file into a private AppDir.
Public Module TestDatabase
    Public ReadOnly Name As String = If(Environment.GetEnvironmentVariable("FREIGHT_TEST_DB"), "freightTest")

    Public Sub Use()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "freighttests")
        Directory.CreateDirectory(Path.Combine(dir, "SFO"))
        File.WriteAllText(Path.Combine(dir, "SFO", "datasource.mgf"),
            "<Datasource><Host>127.0.0.1</Host><Database>" & Name & "</Database><Port>3306</Port>" &
            "<Username>freight</Username><Password>" & regAccess.Encrypt("freight") & "</Password>" &
            "<ConnectionSource>XMLFile</ConnectionSource></Datasource>")
        MainModule.AppDir = dir
    End Sub
End Module
