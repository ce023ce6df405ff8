<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class uninstall
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Picture2 As System.Windows.Forms.PictureBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Picture2 = New System.Windows.Forms.PictureBox
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Command1.Location = New System.Drawing.Point(288, 115)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(88, 24)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "Yes"
		Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Command2.Location = New System.Drawing.Point(382, 115)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(88, 24)
		Me.Command2.TabIndex = 1
		Me.Command2.Text = "No"
		Me.Picture2.Image = My.Resources.Resources.critical1
		Me.Picture2.Location = New System.Drawing.Point(14, 45)
		Me.Picture2.Name = "Picture2"
		Me.Picture2.Size = New System.Drawing.Size(48, 48)
		Me.Picture2.TabStop = False
		Me.Image2.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Image2.Location = New System.Drawing.Point(0, -1)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(479, 29)
		Me.Image2.TabStop = False
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(68, 45)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(402, 21)
		Me.Label2.Text = "Uninstall"
		Me.Label1.Location = New System.Drawing.Point(68, 66)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(402, 33)
		Me.Label1.Text = "Are you sure you want to remove Advanced Splitter and all of its components from your computer?"
		Me.AcceptButton = Me.Command1
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6, 13)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.Command2
		Me.ClientSize = New System.Drawing.Size(477, 151)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Picture2)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "uninstall"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Uninstall"
		CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
