<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIViewPurchaseOrders
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIViewPurchaseOrders))
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lvBillDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvPurchaseOrders = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnPrint = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.lvBillDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvPurchaseOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(244, 9)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(77, 13)
        Me.lnkRefresh.TabIndex = 151
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "RFRESH LIST"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "Search:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(50, 4)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(155, 20)
        Me.txtSearch.TabIndex = 148
        '
        'lvBillDetails
        '
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn6)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn7)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn17)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn14)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn16)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn11)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn18)
        Me.lvBillDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)), System.Windows.Forms.AnchorStyles)
        Me.lvBillDetails.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvBillDetails.CellEditUseWholeCell = False
        Me.lvBillDetails.CheckBoxes = True
        Me.lvBillDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn17, Me.OlvColumn14, Me.OlvColumn16, Me.OlvColumn11, Me.OlvColumn18})
        Me.lvBillDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillDetails.FullRowSelect = True
        Me.lvBillDetails.GridLines = True
        Me.lvBillDetails.HideSelection = False
        Me.lvBillDetails.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvBillDetails.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvBillDetails.Location = New System.Drawing.Point(4, 284)
        Me.lvBillDetails.Name = "lvBillDetails"
        Me.lvBillDetails.ShowGroups = False
        Me.lvBillDetails.Size = New System.Drawing.Size(828, 203)
        Me.lvBillDetails.TabIndex = 146
        Me.lvBillDetails.UseCompatibleStateImageBehavior = False
        Me.lvBillDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "mycharge.chargename"
        Me.OlvColumn6.AspectToStringFormat = ""
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "Item Description"
        Me.OlvColumn6.Width = 250
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Qty"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = " Order Qty"
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "QtyReceived"
        Me.OlvColumn17.IsEditable = False
        Me.OlvColumn17.Text = "Received"
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "NeededByDate"
        Me.OlvColumn14.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn14.IsEditable = False
        Me.OlvColumn14.Text = "Needed By Date"
        Me.OlvColumn14.Width = 120
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "BillDetailStatus"
        Me.OlvColumn16.IsEditable = False
        Me.OlvColumn16.Text = "Item Status"
        Me.OlvColumn16.Width = 120
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "QtyLeft"
        Me.OlvColumn11.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn11.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn11.HeaderTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OlvColumn11.Text = "Qty Receiving"
        Me.OlvColumn11.Width = 100
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "War"
        Me.OlvColumn18.Text = "Warranty"
        Me.OlvColumn18.Width = 150
        '
        'lvPurchaseOrders
        '
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn8)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn9)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn4)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn13)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn5)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn10)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn12)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn1)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn2)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn15)
        Me.lvPurchaseOrders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPurchaseOrders.CellEditUseWholeCell = False
        Me.lvPurchaseOrders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn4, Me.OlvColumn13, Me.OlvColumn5, Me.OlvColumn10, Me.OlvColumn12, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn15})
        Me.lvPurchaseOrders.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPurchaseOrders.FullRowSelect = True
        Me.lvPurchaseOrders.GridLines = True
        Me.lvPurchaseOrders.HideSelection = False
        Me.lvPurchaseOrders.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.Location = New System.Drawing.Point(6, 51)
        Me.lvPurchaseOrders.MultiSelect = False
        Me.lvPurchaseOrders.Name = "lvPurchaseOrders"
        Me.lvPurchaseOrders.ShowGroups = False
        Me.lvPurchaseOrders.Size = New System.Drawing.Size(1087, 224)
        Me.lvPurchaseOrders.TabIndex = 145
        Me.lvPurchaseOrders.UseCompatibleStateImageBehavior = False
        Me.lvPurchaseOrders.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "BillDate"
        Me.OlvColumn8.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn8.Text = "ORDER DATE"
        Me.OlvColumn8.Width = 90
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "BillInvoicenumber"
        Me.OlvColumn9.Text = "P. O. NUMBER"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "PurchaseOrderType"
        Me.OlvColumn4.Text = "P. O. TYPE"
        Me.OlvColumn4.Width = 107
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "BillStatus"
        Me.OlvColumn13.Text = "P. O. STATUS"
        Me.OlvColumn13.Width = 97
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Billdescription"
        Me.OlvColumn5.Text = "DETAILS / DESCRIPTION"
        Me.OlvColumn5.Width = 150
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Supplier.name"
        Me.OlvColumn10.Text = "SUPPLIER"
        Me.OlvColumn10.Width = 160
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Bid.ItemRequest.Station.name"
        Me.OlvColumn12.Text = "STATION"
        Me.OlvColumn12.Width = 110
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Billamount"
        Me.OlvColumn1.Text = "TOTAL AMT"
        Me.OlvColumn1.Width = 75
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "TaxPaid"
        Me.OlvColumn2.Text = "TOTAL TAX"
        Me.OlvColumn2.Width = 76
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "BillTotalDiscount"
        Me.OlvColumn15.Text = "DISCOUNT"
        Me.OlvColumn15.Width = 100
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboDate)
        Me.GroupBox2.Controls.Add(Me.btnRefresh)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.dtpTo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.dtpFrom)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(479, -11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(614, 43)
        Me.GroupBox2.TabIndex = 144
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search by Date"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(51, 19)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(141, 21)
        Me.cboDate.TabIndex = 98
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(552, 16)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(56, 27)
        Me.btnRefresh.TabIndex = 104
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 15)
        Me.Label11.TabIndex = 100
        Me.Label11.Text = "Dates:"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(413, 19)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 102
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(195, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 15)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "From:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 20)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 103
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(383, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "To:"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(874, 299)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(132, 33)
        Me.btnPrint.TabIndex = 152
        Me.btnPrint.Values.Image = CType(resources.GetObject("btnPrint.Values.Image"), Global.System.Drawing.Image)
        Me.btnPrint.Values.Text = "PRINT"
        '
        'UIViewPurchaseOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1095, 513)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lvBillDetails)
        Me.Controls.Add(Me.lvPurchaseOrders)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "UIViewPurchaseOrders"
        Me.Text = "UIViewPurchaseOrders"
        CType(Me.lvBillDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvPurchaseOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lnkRefresh As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents lvBillDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvPurchaseOrders As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents dtpTo As DateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents dtpFrom As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents btnPrint As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
