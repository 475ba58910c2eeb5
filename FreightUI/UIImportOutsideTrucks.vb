''' <summary>
''' Adds many outside trucks of one owner at once: registration numbers typed (comma separated) or read from a text/CSV file, one a line.
''' </summary>
Public Class UIImportOutsideTrucks


    ''' <summary>
    ''' Reloads the list; each row keeps its object in Tag.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.outsidetruck = New LansaVex.outsidetruck

            ' A Nothing result is treated as an empty list, giving "0 Records Found".
            Dim rows As ArrayList = obj.selectoutsidetruck()
            If rows Is Nothing Then rows = New ArrayList
            For Each r As LansaVex.outsidetruck In rows
                Dim lvitem As New ListViewItem(CStr(r.registrationNo) & "")
                lvitem.SubItems.Add(CStr(r.myshippingagent.name) & "")
                ' Inuse is shown as its converted text, for example "False" for new imports.
                lvitem.SubItems.Add(CStr(r.Inuse) & "")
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

    Private Sub UIImportOutsideTrucks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' Owners come from the shipping agents. btnImport_Click casts the selected one to
            ' shippingagent.
            cb.loadagents(cboOwner)
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the registration numbers of a text/CSV file: the first field of every line.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Try
            Using dlg As New OpenFileDialog
                dlg.Filter = "Text/CSV files|*.txt;*.csv|All files|*.*"
                If dlg.ShowDialog() = DialogResult.OK Then
                    Dim regs As New List(Of String)
                    ' ReadAllLines reads the whole file. Only the text before the first comma of
                    ' each line is kept, so "ABC 123,Blue" gives "ABC 123". A header line is taken
                    ' like any other line, and lines with a blank first field are skipped.
                    For Each line As String In IO.File.ReadAllLines(dlg.FileName)
                        Dim reg As String = line.Split(","c)(0).Trim
                        If reg <> "" Then regs.Add(reg)
                    Next
                    ' Joining with ", " produces text that btnImport_Click splits back apart. Any
                    ' text already typed is replaced.
                    txtRegNos.Text = String.Join(", ", regs)
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds every registration number not yet listed as a truck of the owner picked.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Try
            If cboOwner.SelectedIndex < 0 Then
                MsgBox("Please select the owner of the trucks", MsgBoxStyle.Exclamation)
                cboOwner.Focus()
                Exit Sub
            End If
            If txtRegNos.Text.Trim = "" Then
                MsgBox("Please enter the registration numbers", MsgBoxStyle.Exclamation)
                txtRegNos.Focus()
                Exit Sub
            End If
            ' existing holds every registration number shown in the list, upper-cased, whatever
            ' its owner. A number already listed under another owner is therefore skipped too.
            Dim existing As New List(Of String)
            For Each lvitem As ListViewItem In lvResults.Items
                existing.Add(lvitem.Text.ToUpper)
            Next
            Dim added As Integer = 0
            ' Commas, semicolons, CR and LF all separate numbers, so typed, pasted or loaded text
            ' works. For example, "ab1, AB1;cd2" yields AB1 once and CD2.
            For Each part As String In txtRegNos.Text.Split(New Char() {","c, ";"c, ControlChars.Cr, ControlChars.Lf})
                Dim reg As String = part.Trim.ToUpper
                If reg = "" OrElse existing.Contains(reg) Then Continue For
                Dim truck As New LansaVex.outsidetruck
                truck.registrationNo = reg
                truck.myshippingagent = CType(cboOwner.SelectedItem, LansaVex.shippingagent)
                ' New trucks start as not in use.
                truck.Inuse = False
                ' Only a successful add is counted and added to existing. A failed number is not
                ' recorded, so a later repeat in the same input is tried again.
                If truck.addoutsidetruck() Then
                    added = added + 1
                    existing.Add(reg)
                End If
            Next
            ' The count covers only successful adds. Skipped and failed numbers are not reported,
            ' and the text box is cleared in every case.
            lblSaveResults.Text = added & " Truck(s) Imported"
            txtRegNos.Text = ""
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
