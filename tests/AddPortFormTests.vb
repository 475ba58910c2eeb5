' The port list screen (AddPort): a new port is saved, then found by a search.
Public Class AddPortFormTests

    <Fact>
    Public Sub AddPort_SavesANewPortAndListsIt()
        TestDatabase.Use()
        Dim code As String = "P" & DateTime.Now.Ticks Mod 100000
        Using f As New FreightUI.AddPort
            f.Show()
            Click(f, "btnAdd")
            Assert.Equal("&Save", Ctl(Of Button)(f, "btnAdd").Text)
            Ctl(Of Control)(f, "txtname").Text = "Takoradi Harbour"
            Ctl(Of Control)(f, "txtCode").Text = code
            Ctl(Of Control)(f, "txtCity").Text = "Takoradi"
            Ctl(Of ComboBox)(f, "cboCountry").Text = "Ghana"
            Click(f, "btnAdd")
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)

            Ctl(Of TextBox)(f, "txtSearcher").Text = code
            Click(f, "btnLoadAll")
            Dim list As ListView = Ctl(Of ListView)(f, "lvResults")
            Assert.Equal(1, list.Items.Count)
            Assert.Equal("TAKORADI HARBOUR", list.Items(0).Text)

            ' A trailing space makes no empty word that matches every port.
            Ctl(Of TextBox)(f, "txtSearcher").Text = code & " "
            Click(f, "btnLoadAll")
            Assert.Equal(1, list.Items.Count)
        End Using
    End Sub

End Class
