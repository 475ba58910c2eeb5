<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICam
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
		Me.components = New System.ComponentModel.Container()
		Me.VideoSourcePlayer = New AForge.Controls.VideoSourcePlayer()
		Me.videoResolutionsCombo = New System.Windows.Forms.ComboBox()
		Me.devicesCombo = New System.Windows.Forms.ComboBox()
		Me.btndisconnect = New System.Windows.Forms.Button()
		Me.btnConnect = New System.Windows.Forms.Button()
		Me.btnCapture = New System.Windows.Forms.Button()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.btnUse = New System.Windows.Forms.Button()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'VideoSourcePlayer
		'
		Me.VideoSourcePlayer.Location = New System.Drawing.Point(2, 1)
		Me.VideoSourcePlayer.Name = "VideoSourcePlayer"
		Me.VideoSourcePlayer.Size = New System.Drawing.Size(417, 313)
		Me.VideoSourcePlayer.TabIndex = 0
		Me.VideoSourcePlayer.Text = "VideoSourcePlayer1"
		Me.VideoSourcePlayer.VideoSource = Nothing
		'
		'videoResolutionsCombo
		'
		Me.videoResolutionsCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.videoResolutionsCombo.FormattingEnabled = True
		Me.videoResolutionsCombo.Location = New System.Drawing.Point(219, 320)
		Me.videoResolutionsCombo.Name = "videoResolutionsCombo"
		Me.videoResolutionsCombo.Size = New System.Drawing.Size(201, 21)
		Me.videoResolutionsCombo.TabIndex = 5
		'
		'devicesCombo
		'
		Me.devicesCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.devicesCombo.FormattingEnabled = True
		Me.devicesCombo.Location = New System.Drawing.Point(12, 320)
		Me.devicesCombo.Name = "devicesCombo"
		Me.devicesCombo.Size = New System.Drawing.Size(201, 21)
		Me.devicesCombo.TabIndex = 4
		'
		'btndisconnect
		'
		Me.btndisconnect.Enabled = False
		Me.btndisconnect.Location = New System.Drawing.Point(124, 365)
		Me.btndisconnect.Name = "btndisconnect"
		Me.btndisconnect.Size = New System.Drawing.Size(75, 23)
		Me.btndisconnect.TabIndex = 9
		Me.btndisconnect.Text = "&Disconnect"
		Me.btndisconnect.UseVisualStyleBackColor = True
		'
		'btnConnect
		'
		Me.btnConnect.Location = New System.Drawing.Point(11, 365)
		Me.btnConnect.Name = "btnConnect"
		Me.btnConnect.Size = New System.Drawing.Size(75, 23)
		Me.btnConnect.TabIndex = 8
		Me.btnConnect.Text = "&Connect"
		Me.btnConnect.UseVisualStyleBackColor = True
		'
		'btnCapture
		'
		Me.btnCapture.Enabled = False
		Me.btnCapture.Location = New System.Drawing.Point(237, 365)
		Me.btnCapture.Name = "btnCapture"
		Me.btnCapture.Size = New System.Drawing.Size(75, 23)
		Me.btnCapture.TabIndex = 10
		Me.btnCapture.Text = "Capture"
		Me.btnCapture.UseVisualStyleBackColor = True
		'
		'PictureBox1
		'
		Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PictureBox1.Location = New System.Drawing.Point(459, 30)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(298, 236)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 11
		Me.PictureBox1.TabStop = False
		'
		'Timer1
		'
		'
		'btnUse
		'
		Me.btnUse.Location = New System.Drawing.Point(571, 272)
		Me.btnUse.Name = "btnUse"
		Me.btnUse.Size = New System.Drawing.Size(75, 23)
		Me.btnUse.TabIndex = 10
		Me.btnUse.Text = "Use this.."
		Me.btnUse.UseVisualStyleBackColor = True
		'
		'UICam
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(781, 400)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.btnUse)
		Me.Controls.Add(Me.btnCapture)
		Me.Controls.Add(Me.btndisconnect)
		Me.Controls.Add(Me.btnConnect)
		Me.Controls.Add(Me.videoResolutionsCombo)
		Me.Controls.Add(Me.devicesCombo)
		Me.Controls.Add(Me.VideoSourcePlayer)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "UICam"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Camera"
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents VideoSourcePlayer As AForge.Controls.VideoSourcePlayer
	Private WithEvents videoResolutionsCombo As System.Windows.Forms.ComboBox
	Private WithEvents devicesCombo As System.Windows.Forms.ComboBox
	Private WithEvents btndisconnect As System.Windows.Forms.Button
	Private WithEvents btnConnect As System.Windows.Forms.Button
	Friend WithEvents btnCapture As System.Windows.Forms.Button
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents btnUse As System.Windows.Forms.Button
End Class
