' The search boxes of the list screens: each word of the text is looked for on its own, and a row
' that holds any of the words is listed.
Public Class SearchTests

    <Fact>
    Public Sub Search_ListsTheRowsHoldingAnyWordOfTheText()
        TestDatabase.Use()
        Dim n As String = ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString()
        Assert.True(New packagetype(0, "CRATE" & n).addpackagetype())
        Assert.True(New packagetype(0, "DRUM" & n).addpackagetype())
        Dim found = Function(text As String) New packagetype().searchpackagetype(text).Cast(Of packagetype)().
                        Select(Function(p) p.packagetypename).OrderBy(Function(s) s).ToArray()
        Assert.Equal({"CRATE" & n, "DRUM" & n}, found("crate" & n & " drum" & n))
        Assert.Equal({"DRUM" & n}, found("drum" & n))
    End Sub

    <Fact>
    Public Sub MasterSearch_OfAllDirectionsListsTheMasterHoldingTheWord()
        TestDatabase.Use()
        Dim bl As String = "MBL" & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString()
        TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, Direction) VALUES (@p0, CURDATE(), 'Export')", bl)
        Dim found As ArrayList = Nothing
        Assert.Empty(Answering(Sub() found = New OceanMaster().searchoceanmaster(bl.ToLower())))
        Assert.Equal({bl}, found.Cast(Of OceanMaster)().Select(Function(m) m.billoflading).ToArray())
    End Sub

End Class
