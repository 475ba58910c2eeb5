<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginAdmin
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
        Me.btnRegistry = New System.Windows.Forms.Button()
        Me.btnFolder = New System.Windows.Forms.Button()
        Me.btnDatabase = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnRegistry
        '
        Me.btnRegistry.Location = New System.Drawing.Point(66, 12)
        Me.btnRegistry.Name = "btnRegistry"
        Me.btnRegistry.Size = New System.Drawing.Size(87, 37)
        Me.btnRegistry.TabIndex = 0
        Me.btnRegistry.Text = "Clear Registry"
        Me.btnRegistry.UseVisualStyleBackColor = True
        '
        'btnFolder
        '
        Me.btnFolder.Location = New System.Drawing.Point(66, 67)
        Me.btnFolder.Name = "btnFolder"
        Me.btnFolder.Size = New System.Drawing.Size(87, 37)
        Me.btnFolder.TabIndex = 0
        Me.btnFolder.Text = "Clear Folder"
        Me.btnFolder.UseVisualStyleBackColor = True
        '
        'btnDatabase
        '
        Me.btnDatabase.Location = New System.Drawing.Point(66, 131)
        Me.btnDatabase.Name = "btnDatabase"
        Me.btnDatabase.Size = New System.Drawing.Size(87, 37)
        Me.btnDatabase.TabIndex = 0
        Me.btnDatabase.Text = "Database"
        Me.btnDatabase.UseVisualStyleBackColor = True
        '
        'LoginAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(223, 266)
        Me.Controls.Add(Me.btnDatabase)
        Me.Controls.Add(Me.btnFolder)
        Me.Controls.Add(Me.btnRegistry)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "LoginAdmin"
        Me.Text = "LoginAdmin"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRegistry As System.Windows.Forms.Button
    Friend WithEvents btnFolder As System.Windows.Forms.Button
    Friend WithEvents btnDatabase As System.Windows.Forms.Button
End Class
