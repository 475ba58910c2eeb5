Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Workspace

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        KryptonRibbon1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbon()
        KryptonRibbonTab1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        KryptonRibbonGroup1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        KryptonRibbonGroupTriple1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        KryptonRibbonGroupButton1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        KryptonRibbonGroupButton2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        KryptonRibbonGroupButton3 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        KryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        KryptonWorkspace1 = New ComponentFactory.Krypton.Workspace.KryptonWorkspace()
        KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        CType(KryptonRibbon1, ComponentModel.ISupportInitialize).BeginInit()
        CType(KryptonWorkspace1, ComponentModel.ISupportInitialize).BeginInit()
        CType(KryptonNavigator1, ComponentModel.ISupportInitialize).BeginInit()
        KryptonNavigator1.SuspendLayout()
        CType(KryptonPage1, ComponentModel.ISupportInitialize).BeginInit()
        CType(KryptonPage2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' KryptonRibbon1
        ' 
        KryptonRibbon1.InDesignHelperMode = True
        KryptonRibbon1.Name = "KryptonRibbon1"
        KryptonRibbon1.RibbonTabs.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab() {KryptonRibbonTab1})
        KryptonRibbon1.SelectedTab = KryptonRibbonTab1
        KryptonRibbon1.Size = New Size(815, 141)
        KryptonRibbon1.TabIndex = 0
        ' 
        ' KryptonRibbonTab1
        ' 
        KryptonRibbonTab1.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {KryptonRibbonGroup1})
        ' 
        ' KryptonRibbonGroup1
        ' 
        KryptonRibbonGroup1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {KryptonRibbonGroupTriple1})
        ' 
        ' KryptonRibbonGroupTriple1
        ' 
        KryptonRibbonGroupTriple1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {KryptonRibbonGroupButton1, KryptonRibbonGroupButton2, KryptonRibbonGroupButton3})
        ' 
        ' KryptonRibbonGroupButton1
        ' 
        ' 
        ' KryptonRibbonGroupButton2
        ' 
        ' 
        ' KryptonRibbonGroupButton3
        ' 
        ' 
        ' KryptonCheckBox1
        ' 
        KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        KryptonCheckBox1.Location = New Point(90, 179)
        KryptonCheckBox1.Name = "KryptonCheckBox1"
        KryptonCheckBox1.Size = New Size(117, 19)
        KryptonCheckBox1.TabIndex = 1
        KryptonCheckBox1.Text = "KryptonCheckBox1"
        KryptonCheckBox1.Values.Text = "KryptonCheckBox1"
        ' 
        ' KryptonWorkspace1
        ' 
        KryptonWorkspace1.Location = New Point(394, 158)
        KryptonWorkspace1.Name = "KryptonWorkspace1"
        ' 
        ' 
        ' 
        KryptonWorkspace1.Root.UniqueName = "1B8E70A4C81C433DB5B130EA915B476B"
        KryptonWorkspace1.Root.WorkspaceControl = KryptonWorkspace1
        KryptonWorkspace1.SeparatorStyle = ComponentFactory.Krypton.Toolkit.SeparatorStyle.HighProfile
        KryptonWorkspace1.Size = New Size(317, 88)
        KryptonWorkspace1.TabIndex = 2
        KryptonWorkspace1.TabStop = True
        ' 
        ' KryptonButton1
        ' 
        KryptonButton1.Location = New Point(90, 221)
        KryptonButton1.Name = "KryptonButton1"
        KryptonButton1.Size = New Size(90, 25)
        KryptonButton1.TabIndex = 3
        KryptonButton1.Values.Text = "KryptonButton1"
        ' 
        ' KryptonNavigator1
        ' 
        KryptonNavigator1.Location = New Point(75, 302)
        KryptonNavigator1.Name = "KryptonNavigator1"
        KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {KryptonPage1, KryptonPage2})
        KryptonNavigator1.SelectedIndex = 0
        KryptonNavigator1.Size = New Size(250, 150)
        KryptonNavigator1.TabIndex = 4
        KryptonNavigator1.Text = "KryptonNavigator1"
        ' 
        ' KryptonPage1
        ' 
        KryptonPage1.AutoHiddenSlideSize = New Size(200, 200)
        KryptonPage1.Flags = 65534
        KryptonPage1.LastVisibleSet = True
        KryptonPage1.MinimumSize = New Size(50, 50)
        KryptonPage1.Name = "KryptonPage1"
        KryptonPage1.Size = New Size(248, 124)
        KryptonPage1.Text = "KryptonPage1"
        KryptonPage1.ToolTipTitle = "Page ToolTip"
        KryptonPage1.UniqueName = "E950889AEC554F2B0282507A9F62B551"
        ' 
        ' KryptonPage2
        ' 
        KryptonPage2.AutoHiddenSlideSize = New Size(200, 200)
        KryptonPage2.Flags = 65534
        KryptonPage2.LastVisibleSet = True
        KryptonPage2.MinimumSize = New Size(50, 50)
        KryptonPage2.Name = "KryptonPage2"
        KryptonPage2.Size = New Size(100, 100)
        KryptonPage2.Text = "KryptonPage2"
        KryptonPage2.ToolTipTitle = "Page ToolTip"
        KryptonPage2.UniqueName = "0635BAD714E04350E0A03C1E500B1694"
        ' 
        ' Form6
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(815, 490)
        Controls.Add(KryptonNavigator1)
        Controls.Add(KryptonButton1)
        Controls.Add(KryptonWorkspace1)
        Controls.Add(KryptonCheckBox1)
        Controls.Add(KryptonRibbon1)
        Name = "Form6"
        Text = "Form6"
        CType(KryptonRibbon1, ComponentModel.ISupportInitialize).EndInit()
        CType(KryptonWorkspace1, ComponentModel.ISupportInitialize).EndInit()
        CType(KryptonNavigator1, ComponentModel.ISupportInitialize).EndInit()
        KryptonNavigator1.ResumeLayout(False)
        CType(KryptonPage1, ComponentModel.ISupportInitialize).EndInit()
        CType(KryptonPage2, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents KryptonRibbon1 As ComponentFactory.Krypton.Ribbon.KryptonRibbon
    Friend WithEvents KryptonRibbonTab1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonTab
    Friend WithEvents KryptonRibbonGroup1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupTriple1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents KryptonRibbonGroupButton1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupButton2 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupButton3 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonCheckBox1 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonWorkspace1 As KryptonWorkspace
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonNavigator1 As KryptonNavigator
    Friend WithEvents KryptonPage1 As KryptonPage
    Friend WithEvents KryptonPage2 As KryptonPage
End Class
