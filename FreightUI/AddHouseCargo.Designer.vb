<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddHouseCargo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StiButton1 = New Stimulsoft.Controls.StiButton()
        Me.StiButton3 = New Stimulsoft.Controls.StiButton()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.StiGroupBox3 = New Stimulsoft.Controls.StiGroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.StiComboBox6 = New Stimulsoft.Controls.StiComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.StiGroupLine1 = New Stimulsoft.Controls.StiGroupLine()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lvCharges = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.StiButton7 = New Stimulsoft.Controls.StiButton()
        Me.lvComodities = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StiButton9 = New Stimulsoft.Controls.StiButton()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.StiGroupBox2 = New Stimulsoft.Controls.StiGroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StiComboBox5 = New Stimulsoft.Controls.StiComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StiComboBox3 = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.StiComboBox4 = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StiComboBox2 = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StiComboBox1 = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage7.SuspendLayout()
        Me.StiGroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.StiGroupBox2.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StiButton1
        '
        Me.StiButton1.BackColor = System.Drawing.Color.Transparent
        Me.StiButton1.Image = Nothing
        Me.StiButton1.Location = New System.Drawing.Point(321, 281)
        Me.StiButton1.Name = "StiButton1"
        Me.StiButton1.Size = New System.Drawing.Size(75, 23)
        Me.StiButton1.TabIndex = 1
        Me.StiButton1.Text = "OK"
        Me.StiButton1.UseVisualStyleBackColor = True
        '
        'StiButton3
        '
        Me.StiButton3.BackColor = System.Drawing.Color.Transparent
        Me.StiButton3.Image = Nothing
        Me.StiButton3.Location = New System.Drawing.Point(402, 281)
        Me.StiButton3.Name = "StiButton3"
        Me.StiButton3.Size = New System.Drawing.Size(75, 23)
        Me.StiButton3.TabIndex = 3
        Me.StiButton3.Text = "Cancel"
        Me.StiButton3.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.StiGroupBox3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(461, 237)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Shipper"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'StiGroupBox3
        '
        Me.StiGroupBox3.Controls.Add(Me.TextBox6)
        Me.StiGroupBox3.Controls.Add(Me.Label11)
        Me.StiGroupBox3.Controls.Add(Me.StiComboBox6)
        Me.StiGroupBox3.Controls.Add(Me.Label12)
        Me.StiGroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StiGroupBox3.Location = New System.Drawing.Point(16, 19)
        Me.StiGroupBox3.Name = "StiGroupBox3"
        Me.StiGroupBox3.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox3.Size = New System.Drawing.Size(172, 199)
        Me.StiGroupBox3.TabIndex = 5
        Me.StiGroupBox3.Text = "Shipper"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(9, 81)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(141, 71)
        Me.TextBox6.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Address:"
        '
        'StiComboBox6
        '
        Me.StiComboBox6.FormattingEnabled = True
        Me.StiComboBox6.Location = New System.Drawing.Point(9, 37)
        Me.StiComboBox6.Name = "StiComboBox6"
        Me.StiComboBox6.Size = New System.Drawing.Size(141, 21)
        Me.StiComboBox6.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Name:"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.StiGroupLine1)
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.btnEdit)
        Me.TabPage4.Controls.Add(Me.btnDelete)
        Me.TabPage4.Controls.Add(Me.btnAdd)
        Me.TabPage4.Controls.Add(Me.lvCharges)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(461, 237)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "Charges"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'StiGroupLine1
        '
        Me.StiGroupLine1.Location = New System.Drawing.Point(6, 160)
        Me.StiGroupLine1.Name = "StiGroupLine1"
        Me.StiGroupLine1.Size = New System.Drawing.Size(430, 23)
        Me.StiGroupLine1.TabIndex = 20
        Me.StiGroupLine1.Text = "Totals"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(242, 199)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 19
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(132, 198)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 17
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(23, 198)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(239, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Profit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(129, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Income"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Expenses"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(360, 45)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(55, 23)
        Me.btnEdit.TabIndex = 13
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(360, 84)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(55, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(360, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(55, 23)
        Me.btnAdd.TabIndex = 11
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lvCharges
        '
        Me.lvCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lvCharges.GridLines = True
        Me.lvCharges.Location = New System.Drawing.Point(6, 6)
        Me.lvCharges.Name = "lvCharges"
        Me.lvCharges.Size = New System.Drawing.Size(348, 142)
        Me.lvCharges.TabIndex = 10
        Me.lvCharges.UseCompatibleStateImageBehavior = False
        Me.lvCharges.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Status"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Description"
        Me.ColumnHeader7.Width = 79
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Qty"
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Price"
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Amount"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.StiButton7)
        Me.TabPage5.Controls.Add(Me.lvComodities)
        Me.TabPage5.Controls.Add(Me.StiButton9)
        Me.TabPage5.Controls.Add(Me.StiButton6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(461, 237)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Comodities"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'StiButton7
        '
        Me.StiButton7.BackColor = System.Drawing.Color.Transparent
        Me.StiButton7.Image = Nothing
        Me.StiButton7.Location = New System.Drawing.Point(390, 64)
        Me.StiButton7.Name = "StiButton7"
        Me.StiButton7.Size = New System.Drawing.Size(65, 23)
        Me.StiButton7.TabIndex = 9
        Me.StiButton7.Text = "Delete"
        Me.StiButton7.UseVisualStyleBackColor = True
        '
        'lvComodities
        '
        Me.lvComodities.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader11, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvComodities.FullRowSelect = True
        Me.lvComodities.GridLines = True
        Me.lvComodities.Location = New System.Drawing.Point(6, 6)
        Me.lvComodities.Name = "lvComodities"
        Me.lvComodities.Size = New System.Drawing.Size(383, 216)
        Me.lvComodities.TabIndex = 0
        Me.lvComodities.UseCompatibleStateImageBehavior = False
        Me.lvComodities.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Status"
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Package Type"
        Me.ColumnHeader11.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 111
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Quantity"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Weight(kg)"
        Me.ColumnHeader4.Width = 72
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Volume(ft^3)"
        Me.ColumnHeader5.Width = 86
        '
        'StiButton9
        '
        Me.StiButton9.BackColor = System.Drawing.Color.Transparent
        Me.StiButton9.Image = Nothing
        Me.StiButton9.Location = New System.Drawing.Point(390, 6)
        Me.StiButton9.Name = "StiButton9"
        Me.StiButton9.Size = New System.Drawing.Size(65, 23)
        Me.StiButton9.TabIndex = 7
        Me.StiButton9.Text = "Add"
        Me.StiButton9.UseVisualStyleBackColor = True
        '
        'StiButton6
        '
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(390, 35)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(65, 23)
        Me.StiButton6.TabIndex = 4
        Me.StiButton6.Text = "Edit"
        Me.StiButton6.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.StiGroupBox2)
        Me.TabPage2.Controls.Add(Me.StiGroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(461, 237)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Consignee"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'StiGroupBox2
        '
        Me.StiGroupBox2.Controls.Add(Me.TextBox5)
        Me.StiGroupBox2.Controls.Add(Me.Label9)
        Me.StiGroupBox2.Controls.Add(Me.StiComboBox5)
        Me.StiGroupBox2.Controls.Add(Me.Label10)
        Me.StiGroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StiGroupBox2.Location = New System.Drawing.Point(228, 17)
        Me.StiGroupBox2.Name = "StiGroupBox2"
        Me.StiGroupBox2.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox2.Size = New System.Drawing.Size(172, 199)
        Me.StiGroupBox2.TabIndex = 4
        Me.StiGroupBox2.Text = "Notify"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(9, 81)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(141, 71)
        Me.TextBox5.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Address:"
        '
        'StiComboBox5
        '
        Me.StiComboBox5.FormattingEnabled = True
        Me.StiComboBox5.Location = New System.Drawing.Point(9, 37)
        Me.StiComboBox5.Name = "StiComboBox5"
        Me.StiComboBox5.Size = New System.Drawing.Size(141, 21)
        Me.StiComboBox5.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Name:"
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.TextBox1)
        Me.StiGroupBox1.Controls.Add(Me.Label4)
        Me.StiGroupBox1.Controls.Add(Me.StiComboBox3)
        Me.StiGroupBox1.Controls.Add(Me.Label3)
        Me.StiGroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StiGroupBox1.Location = New System.Drawing.Point(6, 17)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(172, 199)
        Me.StiGroupBox1.TabIndex = 2
        Me.StiGroupBox1.Text = "Consignee"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(9, 81)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(141, 71)
        Me.TextBox1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Address:"
        '
        'StiComboBox3
        '
        Me.StiComboBox3.FormattingEnabled = True
        Me.StiComboBox3.Location = New System.Drawing.Point(9, 37)
        Me.StiComboBox3.Name = "StiComboBox3"
        Me.StiComboBox3.Size = New System.Drawing.Size(141, 21)
        Me.StiComboBox3.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Name:"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.StiComboBox4)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.StiComboBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.StiComboBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(461, 237)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'StiComboBox4
        '
        Me.StiComboBox4.FormattingEnabled = True
        Me.StiComboBox4.Items.AddRange(New Object() {"20 ft Dry Freight", "20 ft Flat Rack", "40 ft Dry Freight", "40 ft Refrigerated", "Drum", "Other"})
        Me.StiComboBox4.Location = New System.Drawing.Point(107, 67)
        Me.StiComboBox4.Name = "StiComboBox4"
        Me.StiComboBox4.Size = New System.Drawing.Size(171, 21)
        Me.StiComboBox4.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Package Type"
        '
        'StiComboBox2
        '
        Me.StiComboBox2.FormattingEnabled = True
        Me.StiComboBox2.Location = New System.Drawing.Point(107, 110)
        Me.StiComboBox2.Name = "StiComboBox2"
        Me.StiComboBox2.Size = New System.Drawing.Size(171, 21)
        Me.StiComboBox2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Destination Agent"
        '
        'StiComboBox1
        '
        Me.StiComboBox1.FormattingEnabled = True
        Me.StiComboBox1.Location = New System.Drawing.Point(107, 25)
        Me.StiComboBox1.Name = "StiComboBox1"
        Me.StiComboBox1.Size = New System.Drawing.Size(171, 21)
        Me.StiComboBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Shipment"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(469, 263)
        Me.TabControl1.TabIndex = 0
        '
        'AddHouseCargo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 317)
        Me.Controls.Add(Me.StiButton3)
        Me.Controls.Add(Me.StiButton1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "AddHouseCargo"
        Me.Text = "Add House Cargo"
        Me.TabPage7.ResumeLayout(False)
        Me.StiGroupBox3.ResumeLayout(False)
        Me.StiGroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.StiGroupBox2.ResumeLayout(False)
        Me.StiGroupBox2.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StiButton1 As Stimulsoft.Controls.StiButton
    Friend WithEvents StiButton3 As Stimulsoft.Controls.StiButton
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents StiGroupBox3 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents StiComboBox6 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents StiGroupLine1 As Stimulsoft.Controls.StiGroupLine
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lvCharges As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents StiButton7 As Stimulsoft.Controls.StiButton
    Friend WithEvents lvComodities As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents StiButton9 As Stimulsoft.Controls.StiButton
    Friend WithEvents StiButton6 As Stimulsoft.Controls.StiButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents StiGroupBox2 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents StiComboBox5 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StiComboBox3 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents StiComboBox4 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents StiComboBox2 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StiComboBox1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
End Class
