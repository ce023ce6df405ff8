<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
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
	Public WithEvents _StatusBar1_Panel1 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.StatusBar1 = New System.Windows.Forms.StatusStrip
		Me._StatusBar1_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.StatusBar1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._StatusBar1_Panel1})
		Me.StatusBar1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
		Me.StatusBar1.Location = New System.Drawing.Point(0, 377)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Size = New System.Drawing.Size(477, 23)
		'
		'_StatusBar1_Panel1
		'
		Me._StatusBar1_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
		Me._StatusBar1_Panel1.Name = "_StatusBar1_Panel1"
		Me._StatusBar1_Panel1.Text = "Advanced Splitter"
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Command1)
		Me.Frame2.Controls.Add(Me.Command2)
		Me.Frame2.Location = New System.Drawing.Point(-11, 321)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(499, 74)
		Me.Frame2.TabStop = False
		'
		'Command1
		'
		Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command1.Location = New System.Drawing.Point(294, 24)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(88, 24)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "Split a file..."
		'
		'Command2
		'
		Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command2.Location = New System.Drawing.Point(388, 24)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(88, 24)
		Me.Command2.TabIndex = 1
		Me.Command2.Text = "Exit"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Label2.Location = New System.Drawing.Point(145, 91)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(264, 29)
		Me.Label2.Text = "Welcome"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Location = New System.Drawing.Point(145, 135)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(313, 65)
		Me.Label3.Text = "Advanced Splitter splits a file into pieces and writes a merger beside them that joins them again." & _
			" Click 'Split a file...' to begin."
		'
		'Image2
		'
		Me.Image2.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Image2.Location = New System.Drawing.Point(0, -1)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(479, 29)
		Me.Image2.TabStop = False
		'
		'Form1
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.CancelButton = Me.Command2
		Me.ClientSize = New System.Drawing.Size(477, 400)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Advanced Splitter"
		Me.StatusBar1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
