<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form10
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Picture2 As System.Windows.Forms.PictureBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents tuna As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command2 = New System.Windows.Forms.Button
		Me.Picture2 = New System.Windows.Forms.PictureBox
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.tuna = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(194, 115)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(88, 24)
		Me.Command2.TabIndex = 11
		Me.Command2.Text = "OK"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Picture2.AutoSize = True
		Me.Picture2.BackColor = System.Drawing.SystemColors.Control
		Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture2.Image = CType(My.Resources.Resources.critical1, System.Drawing.Image)
		Me.Picture2.Location = New System.Drawing.Point(14, 45)
		Me.Picture2.Name = "Picture2"
		Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture2.Size = New System.Drawing.Size(48, 48)
		Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Picture2.TabIndex = 9
		Me.Picture2.TabStop = False
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(0, -1)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(479, 29)
		Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Image2.TabIndex = 14
		Me.Image2.TabStop = False
		Me.tuna.BackColor = System.Drawing.SystemColors.Control
		Me.tuna.Cursor = System.Windows.Forms.Cursors.Default
		Me.tuna.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tuna.Location = New System.Drawing.Point(327, 473)
		Me.tuna.Name = "tuna"
		Me.tuna.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tuna.Size = New System.Drawing.Size(116, 23)
		Me.tuna.TabIndex = 12
		Me.tuna.Text = "..."
		Me.tuna.Visible = False
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(68, 45)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(417, 21)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Critical Error"
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(68, 66)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(402, 33)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "A critical error occured. Advanced Splitter will be restarted. If problem continue" & _
			"s, please uninstall the program and then install again."
		Me.AcceptButton = Me.Command2
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6, 13)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.Command2
		Me.ClientSize = New System.Drawing.Size(477, 151)
		Me.ControlBox = False
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Picture2)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me.tuna)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form10"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Critical Error"
		CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
