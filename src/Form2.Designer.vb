<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form2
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents List2 As System.Windows.Forms.ListBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Command3 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.List1 = New System.Windows.Forms.ListBox
		Me.List2 = New System.Windows.Forms.ListBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(100, 13)
		Me.Label1.Text = "Source file:"
		'
		'Label5
		'
		Me.Label5.AutoEllipsis = True
		Me.Label5.BackColor = System.Drawing.SystemColors.Window
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label5.Location = New System.Drawing.Point(118, 12)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(250, 20)
		'
		'Command3
		'
		Me.Command3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command3.Location = New System.Drawing.Point(374, 10)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(88, 24)
		Me.Command3.TabIndex = 0
		Me.Command3.Text = "Browse..."
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(12, 47)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(100, 13)
		Me.Label2.Text = "Output folder:"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(118, 44)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(344, 20)
		Me.Text1.TabIndex = 1
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(12, 79)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(100, 13)
		Me.Label3.Text = "Number of pieces:"
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(118, 76)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(60, 20)
		Me.Text2.TabIndex = 2
		Me.Text2.Text = "2"
		'
		'List1
		'
		Me.List1.Location = New System.Drawing.Point(-42, 73)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(9, 17)
		Me.List1.Visible = False
		'
		'List2
		'
		Me.List2.Location = New System.Drawing.Point(-42, 93)
		Me.List2.Name = "List2"
		Me.List2.Size = New System.Drawing.Size(9, 17)
		Me.List2.Visible = False
		'
		'Command1
		'
		Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command1.Location = New System.Drawing.Point(186, 116)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(88, 24)
		Me.Command1.TabIndex = 3
		Me.Command1.Text = "Split"
		'
		'Command4
		'
		Me.Command4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command4.Location = New System.Drawing.Point(280, 116)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(88, 24)
		Me.Command4.TabIndex = 4
		Me.Command4.Text = "Options..."
		'
		'Command2
		'
		Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command2.Location = New System.Drawing.Point(374, 116)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(88, 24)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "Cancel"
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.Title = "Choose the file to split"
		'
		'Form2
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.Command2
		Me.ClientSize = New System.Drawing.Size(474, 152)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.List2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command2)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form2"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Split a file"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
