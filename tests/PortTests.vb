' The port list job (AddPort): save, find, edit and delete through LansaVex.port and its procedures.
Public Class PortTests

    <Fact>
    Public Sub Port_SavedPortIsFoundEditedAndDeleted()
        TestDatabase.Use()
        Dim code As String = "T" & DateTime.Now.Ticks Mod 100000
        Assert.True(New port(0, "port of tema", code, "tema", "Ghana").addport())

        Dim found As ArrayList = New port().searchport(code)
        Assert.Equal(1, found.Count)
        Dim saved As port = found(0)
        Assert.Equal("Port Of Tema", saved.name)

        saved.city = "Accra"
        Assert.True(saved.editport())
        Assert.Equal("Accra", CType(New port().searchport(code)(0), port).city)

        Assert.Equal(1, saved.deleteport())
        Assert.Equal(0, New port().searchport(code).Count)
    End Sub

End Class
