''' <summary>
''' Lists the collection records of one package and lets the user delete one from a context menu.
''' The package ID comes from the constructor before Load fills the list; the parameterless
''' constructor leaves it 0. Each row keeps its record in Tag and the collection ID in its sixth
''' column. Deleting reads that column, asks the data layer to delete, then reloads the list.
''' </summary>
Public Class UIWarehouseItemTransferRecord
    Dim packageID As Integer
    Dim collectID As Integer
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal pkgID As Integer)
        InitializeComponent()
        packageID = pkgID
    End Sub

    Private Sub UIWarehouseItemTransferRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_ListviewItems()
    End Sub
    Private Sub fill_ListviewItems()

        Try
            Dim counter As Integer = 0

            ' A placeholder record carries only the package ID, nested inside an item and a
            ' package, so the by-package query can read it.
            Dim collect As New LansaVex.itemcollected(0, Nothing, 0, Date.MinValue, Nothing)
            collect.item = New LansaVex.item(0, "", 0, "",
                New LansaVex.package(packageID, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "",
                    Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing,
                    Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0),
                0D, "", 0, Date.MinValue, "", "", "", 0)

            lvItems.Items.Clear()

            Dim c As ArrayList = collect.SelectitemCollectedBypkgid

            ' With no records the list stays empty, because it was cleared above.
            If c.Count = 0 Then Exit Sub

            For Each itms As LansaVex.itemcollected In c
                Dim lvi As New ListViewItem(itms.item.itemcategory)

                With lvi.SubItems
                    .Add(itms.item.Description)
                    .Add(itms.Qtycollected)
                    .Add(itms.CollectionOrderedBy.Name)
                    .Add(itms.LastDateCollected)
                    ' Sub-item 5 holds the collection ID that lvItems_Click reads back when a row
                    ' is deleted.
                    .Add(itms.collectedID)
                End With

                lvi.Tag = itms

                lvItems.Items.Add(lvi)

                counter += 1
            Next
        Catch ex As Exception
            MsgBox("Unable to load records: " & ex.Message)
        End Try
    End Sub

    Private Sub cmuDelete_Click(sender As Object, e As EventArgs) Handles cmuDelete.Click
        If MsgBox("Are you sure you want to delete the selected record?", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then
            deleteInfo()
        End If
    End Sub

    Private Sub lvItems_Click(sender As Object, e As EventArgs)
        Try
            ' SelectedItems(0) throws when no row is selected, and the empty Catch then leaves
            ' collectID unchanged.
            Dim lvi As ListViewItem = lvItems.SelectedItems(0)
            ' The column text is turned into the Integer field by implicit conversion.
            collectID = lvi.SubItems(5).Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub deleteInfo()
        Dim collect As New LansaVex.itemcollected(0, Nothing, 0, Date.MinValue, Nothing)
        ' collectID is read again from the row now selected; it stays 0 when no row is selected.
        collectID = 0
        lvItems_Click(Nothing, EventArgs.Empty)
        collect.collectedID = collectID
        ' A return of 0 counts as failure; any other value is reported as success, and the list is
        ' reloaded.
        Dim ret As Integer = collect.deleteitemcollected

        If ret = 0 Then
            MsgBox("Delete Unsuccessful")
            Exit Sub
        End If

        MsgBox("Delete Successful")
        fill_ListviewItems()
    End Sub
End Class
