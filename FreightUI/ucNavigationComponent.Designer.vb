<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucNavigationComponent
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Products", 0, 2)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers", 0, 2)
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Manage", 0, 1, New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Make A Sale", 0, 2)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transactions", New System.Windows.Forms.TreeNode() {TreeNode7})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucNavigationComponent))
        Me.tvNavigate = New System.Windows.Forms.TreeView()
        Me.imgMenu = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'tvNavigate
        '
        Me.tvNavigate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvNavigate.ImageIndex = 0
        Me.tvNavigate.ImageList = Me.imgMenu
        Me.tvNavigate.Location = New System.Drawing.Point(0, 0)
        Me.tvNavigate.Name = "tvNavigate"
        TreeNode4.ImageIndex = 0
        TreeNode4.Name = "Node2"
        TreeNode4.SelectedImageIndex = 2
        TreeNode4.Text = "Products"
        TreeNode5.ImageIndex = 0
        TreeNode5.Name = "Node3"
        TreeNode5.SelectedImageIndex = 2
        TreeNode5.Text = "Customers"
        TreeNode6.ImageIndex = 0
        TreeNode6.Name = "Node0"
        TreeNode6.SelectedImageIndex = 1
        TreeNode6.Text = "Manage"
        TreeNode7.ImageIndex = 0
        TreeNode7.Name = "Node1"
        TreeNode7.SelectedImageIndex = 2
        TreeNode7.Text = "Make A Sale"
        TreeNode8.Name = "Node0"
        TreeNode8.Text = "Transactions"
        Me.tvNavigate.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode8})
        Me.tvNavigate.SelectedImageIndex = 1
        Me.tvNavigate.Size = New System.Drawing.Size(233, 363)
        Me.tvNavigate.TabIndex = 0
        '
        'imgMenu
        '
        Me.imgMenu.ImageStream = CType(resources.GetObject("imgMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMenu.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMenu.Images.SetKeyName(0, "Folder.ico")
        Me.imgMenu.Images.SetKeyName(1, "openfolderHS.png")
        Me.imgMenu.Images.SetKeyName(2, "GoToNextHS.png")
        '
        'ucNavigationComponent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tvNavigate)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucNavigationComponent"
        Me.Size = New System.Drawing.Size(233, 363)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvNavigate As System.Windows.Forms.TreeView
    Friend WithEvents imgMenu As System.Windows.Forms.ImageList
End Class
