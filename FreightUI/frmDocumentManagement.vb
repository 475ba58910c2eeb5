' Shows the documents filed against a house bill of lading and lets the user view, rotate, zoom,
' export and print them. Typing more than three characters of a bill number, or passing one to the
' constructor, fills lvPending with matching packages. Choosing a package copies its shipment
' identifiers into the form's fields, and NorrarixID from those fields then drives the house
' document list. Clicking a house document loads it: PDFs are written to disk and opened
' externally, and other files are decoded into PicDocument. The zoom, fit and rotate routines all
' work on PicDocument inside pnlimg and recenter it there.
Imports System.IO
Imports LansaVex

Public Class frmDocumentManagement

    ''' <summary>
    ''' Shipment state shared between handlers: the GetLvPendingShipment methods write these fields,
    ''' FillHouseListAsync reads NorrarixID, and the add-document menu passes NorrarixBL, which
    ''' stays Nothing until a package has been chosen.
    ''' </summary>
    Dim NorrarixID As Integer = 0
    Dim masterdocid As Integer = 0
    ''' <summary>
    ''' Holds the docid of the house document last clicked, read back from the list row's seventh
    ''' column.
    ''' </summary>
    Dim housedocid As Integer = 0
    Dim OceanMasterBL As String
    Dim _clientID As Integer
    Dim _Direction As String
    Dim OceanMasterID As Integer
    Dim NorrarixBL As String
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub
    ''' <summary>
    ''' Setting txtBL.Text after InitializeComponent raises TextChanged, so a bill number longer
    ''' than three characters loads the lists while the form is being built.
    ''' </summary>
    Sub New(ByVal blNo As String)

        Me.InitializeComponent()

        txtBL.Text = blNo
        ' The Form's controls have been initialized.

    End Sub
    ''' <summary>
    ''' Builds one root node per ocean master in the date range, with one child per master document.
    ''' Each child's text is "docid|doctype" and its Tag holds the document object. Node positions
    ''' are found with IndexOf, so tree order follows the order of the returned lists.
    ''' </summary>
    Private Sub fillMasterTreeview(ByVal fromdate As Date, ByVal todate As Date)
        Dim i As Integer = 0
        Try
            Dim OceanMasterHeader As New OceanMaster

            Cursor.Current = Cursors.WaitCursor

            tvMaster.BeginUpdate()
            tvMaster.Nodes.Clear()

            Dim arrMasterHeader As ArrayList = OceanMasterHeader.selectmasterManifest_interval(fromdate, todate)
            Dim masterdocument As New masterdocument
            Dim arrMasterDocs As ArrayList
            Dim arrmastertreeview As New ArrayList

            For Each masterHeader As OceanMaster In arrMasterHeader
                tvMaster.Nodes.Add(New TreeNode(masterHeader.containernumber))
                'add master documents
                arrMasterDocs = masterdocument.selectmasterdocument(masterHeader.oceanmasterid)
                For Each masterdoc As masterdocument In arrMasterDocs
                    tvMaster.Nodes(arrMasterHeader.IndexOf(masterHeader)).Nodes.Add(New TreeNode(masterdoc.docid & "|" & masterdoc.doctype))
                    tvMaster.Nodes(arrMasterHeader.IndexOf(masterHeader)).Nodes.Item(arrMasterDocs.IndexOf(masterdoc)).Tag = masterdoc
                Next
            Next


            Cursor.Current = Cursors.Default
            tvMaster.EndUpdate()
        Catch ex As Exception

        End Try

    End Sub


    Private Sub tvMaster_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvMaster.NodeMouseDoubleClick
        Try


            MsgBox(e.Node.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The image is copied into a new Bitmap, so the caller may dispose its source afterwards, as
    ''' lvHouseDocs_Click does with its Using block. The old image is disposed only after the new
    ''' one is assigned, and FitImage then sizes the box to the panel.
    ''' </summary>
    Private Sub DrawToScale(ByVal img As Image)

        ' Create a new Bitmap object
        Dim previousImage As Image = PicDocument.Image
        PicDocument.Image = New Bitmap(img)
        If previousImage IsNot Nothing Then previousImage.Dispose()
        FitImage()

    End Sub

    Sub CenterImage()
        ' Integer layout properties take the rounded Double result. For example, a panel 400 wide
        ' and a box 300 wide give Left = 200 - 150 = 50.
        PicDocument.Left = (pnlimg.Width / 2) - (PicDocument.Width / 2)
        PicDocument.Top = (pnlimg.Height / 2) - (PicDocument.Height / 2)
    End Sub
    Private Sub tsRotateLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRotateLeft.Click
        If PicDocument.Image Is Nothing Then Return
        ' RotateFlip changes the image in place, so Refresh is needed to repaint it. Rotate270
        ' turns it a quarter turn counterclockwise.
        PicDocument.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        PicDocument.Refresh()
    End Sub
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs)
        UIAdddocument.ShowDialog()
    End Sub
    Private Sub tsZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsZoomIn.Click
        Me.Cursor = Cursors.Default
        PicDocument.Refresh()

        ZoomInImage()
    End Sub

    ''' <summary>
    ''' Each call grows the box by 20 pixels in both directions, for example 500x300 to 520x320.
    ''' Zoom mode keeps the image's aspect ratio inside the larger box.
    ''' </summary>
    Sub ZoomInImage()

        PicDocument.Width += 20
        PicDocument.Height += 20

        If PicDocument.Location.Y > pnlimg.Location.Y Then
        Else

        End If

        PicDocument.SizeMode = PictureBoxSizeMode.Zoom
        CenterImage()
    End Sub
    ''' <summary>
    ''' FullImage first fits the box to the image's proportions, and then both sides shrink by a
    ''' factor of 1.2, for example 600 wide to 500. StretchImage fills that reduced box.
    ''' </summary>
    Sub ZoomOutImage()
        FullImage()
        PicDocument.Width = PicDocument.Width / 1.2
        PicDocument.Height = PicDocument.Height / 1.2

        PicDocument.SizeMode = PictureBoxSizeMode.StretchImage
        CenterImage()
    End Sub
    ''' <summary>
    ''' The box switches to CenterImage mode only when the image is smaller than it in both
    ''' directions. With no image loaded, reading Image.Width throws and the Catch ends the call
    ''' without any change.
    ''' </summary>
    Sub FullImage()

        Try
            If PicDocument.Image.Width < PicDocument.Width And PicDocument.Image.Height < PicDocument.Height Then
                PicDocument.SizeMode = PictureBoxSizeMode.CenterImage
            End If


            Dim AspectRatio As Double = CalculateAspectRatioAndSetDimensions()
            CenterImage()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The longer side of the image sets the ratio, and the box keeps its own size on one side. An
    ''' 800x400 image gives a ratio of 2, so a box 500 wide becomes 250 high. A 400x800 image also
    ''' gives 2, but here the width becomes half the height. A square image takes the Else branch
    ''' with a ratio of 1.
    ''' </summary>
    Private Function CalculateAspectRatioAndSetDimensions() As Double
        Dim aspectRatio As Double

        If PicDocument.Image.Width > PicDocument.Image.Height Then
            aspectRatio = PicDocument.Image.Width / PicDocument.Image.Height

            Me.PicDocument.Height = Me.PicDocument.Width / aspectRatio
        Else
            aspectRatio = PicDocument.Image.Height / PicDocument.Image.Width

            Me.PicDocument.Width = Me.PicDocument.Height / aspectRatio
        End If

        Return aspectRatio
    End Function
    Private Sub tsZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsZoomOut.Click
        Me.Cursor = Cursors.Default
        PicDocument.Refresh()
        ZoomOutImage()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If PicDocument.Image Is Nothing Then Return
        PicDocument.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PicDocument.Refresh()
    End Sub

    Private Sub tsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSave.Click
        PicDocument.Refresh()

        ExportImage()
    End Sub

    Sub ExportImage()


        Try
            Dim sfDialogExportImage As New SaveFileDialog

            With sfDialogExportImage
                .Title = "Save Document File"
                .Filter = "JPEG (*.jpg)|*.jpg|GIF (*.gif)|*.gif|BMP (*.bmp)|*.bmp|PNG (*.png)|*.png"
            End With

            If sfDialogExportImage.ShowDialog() = DialogResult.OK Then
                ' FilterIndex is 1-based and follows the order of the pairs in Filter, so 1 saves
                ' JPEG and 4 saves PNG. A cancelled dialog saves nothing, and errors from Save are
                ' swallowed by the Catch.
                Select Case sfDialogExportImage.FilterIndex
                    Case 1
                        PicDocument.Image.Save(sfDialogExportImage.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Case 2
                        PicDocument.Image.Save(sfDialogExportImage.FileName, System.Drawing.Imaging.ImageFormat.Gif)
                    Case 3
                        PicDocument.Image.Save(sfDialogExportImage.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                    Case 4
                        PicDocument.Image.Save(sfDialogExportImage.FileName, System.Drawing.Imaging.ImageFormat.Png)
                End Select
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub frmDocumentManagement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CenterImage()
    End Sub

    Private Sub btnNewDocument_Click(sender As Object, e As EventArgs) Handles btnNewDocument.Click, tsNewDoc.Click
        UIAdddocument.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click_1(sender As Object, e As EventArgs) Handles tsBestfit.Click
        PicDocument.Refresh()

        FitImage()
    End Sub

    Sub FitImage()

        PicDocument.Width = pnlimg.Width
        PicDocument.Height = pnlimg.Height

        CenterImage()
    End Sub

    Private Sub PrintGraphic(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The image is stretched to the page's visible bounds without keeping its aspect ratio,
        ' and the whole job is a single page.
        ev.Graphics.DrawImage(PicDocument.Image, ev.Graphics.VisibleClipBounds)
        ev.HasMorePages = False
    End Sub
    Private Sub tsPrint_Click(sender As Object, e As EventArgs) Handles tsPrint.Click
        Try

            PrintDocument1.DocumentName = "Shipment Document"

            PrintDialog1.Document = PrintDocument1

            Dim result As DialogResult = Me.PrintDialog1.ShowDialog
            If result = DialogResult.OK Then
                PrintDocument1.Print()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsShowDetails_Click(sender As Object, e As EventArgs) Handles tsShowDetails.Click
        ' The button's own caption records the current state, so the details panel and the caption
        ' always switch together.
        If tsShowDetails.Text = "Show Details" Then
            tsShowDetails.Text = "Hide Details"
            'change to hide
            pnlDetails.Visible = True
        Else

            tsShowDetails.Text = "Show Details"
            pnlDetails.Visible = False
        End If
    End Sub

    Private Sub lvHouseDocs_KeyUp(sender As Object, e As KeyEventArgs) Handles lvHouseDocs.KeyUp
        ' Arrow keys move the selection without raising Click, so the click handler is run again
        ' to load the newly selected document.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Left Then
            lvHouseDocs_Click(sender, e)
        End If
    End Sub

    Private Sub lvHouses_KeyUp(sender As Object, e As KeyEventArgs)


        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then

            lvHouses_Click(sender, e)
        End If

    End Sub

    Private Sub txtBL_TextChanged(sender As Object, e As EventArgs) Handles txtBL.TextChanged
        ' A load runs on every change once the text is longer than three characters. For example,
        ' "ABCD" triggers a load and each further keystroke reloads the list.
        If txtBL.TextLength > 3 Then
            Call LoadAllListsByHouseBL()
        End If
    End Sub

    Private Sub AddDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddDocumentToolStripMenuItem.Click
        Dim doc = New UIAdddocument(NorrarixBL)
        doc.ShowDialog()
    End Sub

    Private Sub lvPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPending.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then

            lvHouses_Click(sender, e)
        End If
    End Sub

    Private Sub lvHouseDocs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvHouseDocs.SelectedIndexChanged

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

    End Sub

    ''' <summary>
    ''' This handler is wired to lvPending clicks, and lvPending_KeyUp also calls it. Any error from
    ''' either step ends the handler quietly.
    ''' </summary>
    Private Async Sub lvHouses_Click(sender As Object, e As EventArgs) Handles lvPending.Click
        Try
            ' The shipment fields, NorrarixID above all, must be set before the house document
            ' list is filled from them.
            Await GetLvPendingShipmentObjects()
            Await FillHouseListAsync()
        Catch ex As Exception

        End Try
    End Sub

    Private Async Function FillHouseListAsync() As System.Threading.Tasks.Task
        Dim housedoc As New housedocument
        Try
            lvHouseDocs.Items.Clear()
            ' The house documents are looked up by the NorrarixID that the last package selection
            ' stored.
            Dim arrHouseDocs As ArrayList = Await housedoc.selecthousedocument(NorrarixID)

            For Each doc As housedocument In arrHouseDocs
                ' The item text puts name and type on one line and the number plus file extension
                ' on the next, using image index 1. The subitems that follow make docid column 6:
                ' text is 0, then name 1, number 2, type 3, description 4, date 5 and docid 6.
                Dim item As New ListViewItem(doc.docname & " " & doc.doctype & vbCrLf & doc.docnumber & doc.DocFileExtension, 1)
                With item.SubItems
                    .Add(doc.docname)
                    .Add(doc.docnumber)
                    .Add(doc.doctype)
                    .Add(doc.docdescription)
                    .Add(CStr(doc.docdate))
                    .Add(CStr(doc.docid))
                End With
                lvHouseDocs.Items.Add(item)
            Next
        Catch ex As Exception

        End Try
    End Function

    Private Async Sub lvHouseDocs_Click(sender As Object, e As EventArgs) Handles lvHouseDocs.Click
        Try
            ' With nothing selected, SelectedItems(0) throws and the Catch ends the handler.
            ' Column 6 is the docid added last by FillHouseListAsync.
            With lvHouseDocs.SelectedItems(0)
                housedocid = CInt(.SubItems(6).Text)
            End With

            Dim housedoc As New housedocument(housedocid)
            Dim arrHouseDocs As ArrayList = Await housedoc.selecthousedocument()
            Dim docBytes As Byte() = Nothing

            For Each doc As housedocument In arrHouseDocs
                If doc.DocFileExtension = ".pdf" Then
                    ' Each PDF is written to a file named after its docid, replacing what was there (append is
                    ' False), and then opened by the program associated with .pdf. The comparison
                    ' is exact, so ".PDF" takes the image branch.
                    Dim pdfPath As String = AppDir & "\2084\sendoc_" & CStr(doc.docid) & ".pdf"
                    My.Computer.FileSystem.WriteAllBytes(pdfPath, CType(doc.docimage, Byte()), False)
                    Process.Start(pdfPath)
                Else
                    docBytes = CType(doc.docimage, Byte())
                    ' An empty byte array leaves the current picture unchanged, while the labels
                    ' below are still updated.
                    If docBytes.Length > 0 Then
                        Dim ms As New MemoryStream(docBytes, True)
                        Using sourceImage As New Bitmap(ms)
                            DrawToScale(sourceImage)
                        End Using
                        ms.Close()
                    End If
                End If

                ' The labels are set inside the loop, so when several records come back they end
                ' up showing the last one.
                lblDocNumber.Text = doc.docnumber
                lblDescription.Text = doc.docdescription
                lblDocType.Text = doc.doctype
                lblVendor.Text = doc.docname
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub LoadAllListsByHouseBL()
        Dim pkg As New package
        Dim arrItems As ArrayList = pkg.selectHouseItemsByBLAndClient(txtBL.Text)
        lvPending.SetObjects(arrItems)

        ' Only a single match is loaded automatically, using every object in the list rather than
        ' a selection. With more matches the user has to pick a row.
        If lvPending.Items.Count = 1 Then
            Await GetLvPendingShipmentObject()
            Await FillHouseListAsync()
        End If
    End Sub

    Private Async Function GetLvPendingShipmentObjects() As Task(Of String)
        ' The short delay makes the method really asynchronous before it reads the list.
        Await System.Threading.Tasks.Task.Delay(10)

        ' When several rows are selected, the last one's values remain in the fields. With none
        ' selected, the fields keep their earlier values.
        For Each pkg As package In lvPending.SelectedObjects
            With pkg
                NorrarixID = .norrarix.norrarixid
                NorrarixBL = .norrarix.billoflading
                OceanMasterBL = .norrarix.oceanmaster.billoflading
                OceanMasterID = .norrarix.oceanmaster.oceanmasterid
                _clientID = .client.clientid
                _Direction = .norrarix.oceanmaster.direction
            End With
        Next

        ' The returned text is the same on every path, and the callers ignore it.
        Return "OK"
    End Function

    Private Async Function GetLvPendingShipmentObject() As Task(Of String)
        Await System.Threading.Tasks.Task.Delay(10)

        For Each pkg As package In lvPending.Objects
            With pkg
                NorrarixID = .norrarix.norrarixid
                NorrarixBL = .norrarix.billoflading
                OceanMasterBL = .norrarix.oceanmaster.billoflading
                OceanMasterID = .norrarix.oceanmaster.oceanmasterid
                _clientID = .client.clientid
                _Direction = .norrarix.oceanmaster.direction
            End With
        Next

        Return "OK"
    End Function

End Class
