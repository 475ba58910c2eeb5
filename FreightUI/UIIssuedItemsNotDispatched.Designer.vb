<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIIssuedItemsNotDispatched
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
        Me.lnkRefreshIssuedItems = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.dtpDateDispatched = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnDispatched = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvReceivedItems = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDeleteItem = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.lvReceivedItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkRefreshIssuedItems
        '
        Me.lnkRefreshIssuedItems.Location = New System.Drawing.Point(732, 7)
        Me.lnkRefreshIssuedItems.Name = "lnkRefreshIssuedItems"
        Me.lnkRefreshIssuedItems.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshIssuedItems.TabIndex = 138
        Me.lnkRefreshIssuedItems.Values.Text = "Refresh"
        '
        'dtpDateDispatched
        '
        Me.dtpDateDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDateDispatched.CustomFormat = "ddd, dd MMM yyyy  |  H: mm"
        Me.dtpDateDispatched.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateDispatched.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDispatched.Location = New System.Drawing.Point(599, 412)
        Me.dtpDateDispatched.Name = "dtpDateDispatched"
        Me.dtpDateDispatched.Size = New System.Drawing.Size(239, 21)
        Me.dtpDateDispatched.TabIndex = 137
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(483, 412)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(117, 20)
        Me.KryptonLabel5.TabIndex = 136
        Me.KryptonLabel5.Values.Text = "DATE DISPATCHED:"
        '
        'btnDispatched
        '
        Me.btnDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDispatched.Enabled = False
        Me.btnDispatched.Location = New System.Drawing.Point(846, 412)
        Me.btnDispatched.Name = "btnDispatched"
        Me.btnDispatched.Size = New System.Drawing.Size(192, 28)
        Me.btnDispatched.TabIndex = 135
        Me.btnDispatched.Values.Text = "DISPATCH CHECKED ITEMS"
        '
        'lvReceivedItems
        '
        Me.lvReceivedItems.AllColumns.Add(Me.OlvColumn13)
        Me.lvReceivedItems.AllColumns.Add(Me.OlvColumn8)
        Me.lvReceivedItems.AllColumns.Add(Me.OlvColumn9)
        Me.lvReceivedItems.AllColumns.Add(Me.OlvColumn11)
        Me.lvReceivedItems.AllColumns.Add(Me.OlvColumn12)
        Me.lvReceivedItems.AllColumns.Add(Me.OlvColumn14)
        Me.lvReceivedItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvReceivedItems.CellEditUseWholeCell = False
        Me.lvReceivedItems.CheckBoxes = True
        Me.lvReceivedItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn13, Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn14})
        Me.lvReceivedItems.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvReceivedItems.FullRowSelect = True
        Me.lvReceivedItems.GridLines = True
        Me.lvReceivedItems.HideSelection = False
        Me.lvReceivedItems.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvReceivedItems.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvReceivedItems.Location = New System.Drawing.Point(2, 42)
        Me.lvReceivedItems.MultiSelect = False
        Me.lvReceivedItems.Name = "lvReceivedItems"
        Me.lvReceivedItems.ShowItemCountOnGroups = True
        Me.lvReceivedItems.Size = New System.Drawing.Size(1047, 357)
        Me.lvReceivedItems.TabIndex = 134
        Me.lvReceivedItems.UseCompatibleStateImageBehavior = False
        Me.lvReceivedItems.View = System.Windows.Forms.View.Details
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "purchaseorder.Parties"
        Me.OlvColumn13.Text = "STATION"
        Me.OlvColumn13.Width = 440
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "TransactionDate"
        Me.OlvColumn8.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn8.Text = "DATE ISSUED"
        Me.OlvColumn8.Width = 90
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "purchaseorder.BillInvoicenumber"
        Me.OlvColumn9.Text = "SIV"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "mycharge.ItemDetails"
        Me.OlvColumn11.Text = "ITEM"
        Me.OlvColumn11.Width = 238
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "QtyIssued"
        Me.OlvColumn12.Text = "QTY"
        Me.OlvColumn12.Width = 75
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "mycharge.Unitmeasure.chargeunitmeasurename"
        Me.OlvColumn14.Text = "UNIT"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(594, 7)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 141
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(567, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 140
        Me.Label6.Text = "To:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(407, 8)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 142
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(295, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 15)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "Date Issued From:"
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteItem.Enabled = False
        Me.btnDeleteItem.Location = New System.Drawing.Point(2, 412)
        Me.btnDeleteItem.Name = "btnDeleteItem"
        Me.btnDeleteItem.Size = New System.Drawing.Size(192, 28)
        Me.btnDeleteItem.TabIndex = 143
        Me.btnDeleteItem.Values.Text = "DELETE CHECKED ITEMS"
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(915, 8)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(133, 20)
        Me.txtRefNo.TabIndex = 145
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(831, 7)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 144
        Me.KryptonLabel6.Values.Text = "SIV/ REF No:"
        '
        'UIIssuedItemsNotDispatched
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1050, 450)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.KryptonLabel6)
        Me.Controls.Add(Me.btnDeleteItem)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lnkRefreshIssuedItems)
        Me.Controls.Add(Me.dtpDateDispatched)
        Me.Controls.Add(Me.KryptonLabel5)
        Me.Controls.Add(Me.btnDispatched)
        Me.Controls.Add(Me.lvReceivedItems)
        Me.Name = "UIIssuedItemsNotDispatched"
        Me.Text = "Issued Items"
        CType(Me.lvReceivedItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkRefreshIssuedItems As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents dtpDateDispatched As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnDispatched As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvReceivedItems As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteItem As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
