''' <summary>
''' Picks packages of a house (BL) still in the warehouse and releases them: each ticked package is saved as an outgoing package.
''' </summary>
Public Class UISelectWarehseOutgoingPackages


    ''' <summary>
    ''' Reloads the list; each row keeps its object in Tag.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            ' The list is cleared before the house check, so with no house selected it stays empty
            ' and lblResults keeps its previous text.
            lvResults.Items.Clear()
            Dim obj As LansaVex.package = New LansaVex.package
            If cboHouse.SelectedIndex < 0 Then Exit Sub
            ' The selected combo item must be a LansaVex.norrarix, or CType throws and the Catch
            ' shows the message.
            obj.norrarix = CType(cboHouse.SelectedItem, LansaVex.norrarix)
            Dim rows As ArrayList = obj.selectpackagebyNorrarixExWH()
            ' A Nothing result counts as no rows, so the label then reads "0 Records Found".
            If rows Is Nothing Then rows = New ArrayList
            For Each r As LansaVex.package In rows
                ' Appending "" turns a Nothing value into an empty cell rather than leaving the
                ' cell text as Nothing.
                Dim lvitem As New ListViewItem(CStr(r.norrarix.billoflading) & "")
                lvitem.SubItems.Add(CStr(r.description) & "")
                lvitem.SubItems.Add(CStr(r.packagetype) & "")
                lvitem.SubItems.Add(CStr(r.SerialNumber) & "")
                lvitem.SubItems.Add(CStr(r.NoOfPkgs) & "")
                lvitem.SubItems.Add(CStr(r.NoOfPackagesLeft) & "")
                ' A row whose MyWarehouse or Shelf is Nothing throws here. Rows added before it
                ' stay listed, and the count label is not updated.
                lvitem.SubItems.Add(CStr(r.MyWarehouse.name) & "")
                lvitem.SubItems.Add(CStr(r.Shelf.ShelfCode) & "")
                ' btnRelease_Click reads the package back from the Tag of each checked row.
                lvitem.Tag = r

                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UISelectWarehseOutgoingPackages_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The house combo must be filled before loadList reads its selection. If no item is
            ' selected then, the first load shows nothing.
            cb.loadclients4PkgReceived(cboHouse)
            cb.loademployees(cboAuthorizedBy)
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        loadList()
    End Sub

    ''' <summary>
    ''' Saves every ticked package as outgoing, with the release number, the person who authorised it
    ''' and the quantity still left in the warehouse.
    ''' </summary>
    Private Sub btnRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelease.Click
        Try
            ' Each check exits at the first missing input, so nothing is saved until all three are
            ' present.
            If lvResults.CheckedItems.Count = 0 Then
                MsgBox("Please tick the packages to release", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If txtReleaseNo.Text.Trim = "" Then
                MsgBox("Please enter the cargo release number", MsgBoxStyle.Exclamation)
                txtReleaseNo.Focus()
                Exit Sub
            End If
            If cboAuthorizedBy.SelectedIndex < 0 Then
                MsgBox("Please select who authorised the release", MsgBoxStyle.Exclamation)
                cboAuthorizedBy.Focus()
                Exit Sub
            End If
            Dim saved As Integer = 0
            For Each lvitem As ListViewItem In lvResults.CheckedItems
                Dim pkg As LansaVex.package = CType(lvitem.Tag, LansaVex.package)
                Dim outpkg As New LansaVex.outgoingpackage
                ' Every ticked package gets the same release number, authoriser, user and
                ' comments.
                outpkg.CargoReleaseNo = txtReleaseNo.Text.Trim
                outpkg.myPackage = pkg
                ' For example, 10 packages with 4 left gives 4, and 10 with 0 left falls back to
                ' 10.
                outpkg.OutgoingQty = If(pkg.NoOfPackagesLeft > 0, pkg.NoOfPackagesLeft, pkg.NoOfPkgs)
                outpkg.AuthorizedBy = CType(cboAuthorizedBy.SelectedItem, LansaVex.employee)
                outpkg.MyUser = New LansaVex.User(myuserid)
                outpkg.Comments = txtComments.Text
                ' Only a non-Nothing result is counted. An exception ends the loop, leaving
                ' earlier packages saved and the inputs uncleared.
                If outpkg.addoutgoingpackage() IsNot Nothing Then saved = saved + 1
            Next
            lblSaveResults.Text = saved & " Package(s) Released"
            txtReleaseNo.Text = ""
            txtComments.Text = ""
            ' The reload rebuilds every row from selectpackagebyNorrarixExWH, so all ticks are
            ' cleared.
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
