<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form9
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
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Label1 = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Check2 = New System.Windows.Forms.CheckBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(300, 13)
		Me.Label1.Text = "Message of the merger:"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(12, 30)
		Me.Text1.MaxLength = 0
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(450, 20)
		Me.Text1.TabIndex = 0
		'
		'Check2
		'
		Me.Check2.AutoSize = True
		Me.Check2.Location = New System.Drawing.Point(12, 58)
		Me.Check2.Name = "Check2"
		Me.Check2.Size = New System.Drawing.Size(200, 17)
		Me.Check2.TabIndex = 1
		Me.Check2.Text = "Show the message when the merger starts"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(12, 88)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(300, 13)
		Me.Label2.Text = "Start-up image:"
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(12, 106)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ReadOnly = True
		Me.TextBox1.Size = New System.Drawing.Size(356, 20)
		Me.TextBox1.TabStop = False
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(-42, 106)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(9, 20)
		Me.Text2.Visible = False
		'
		'Command2
		'
		Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command2.Location = New System.Drawing.Point(374, 104)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(88, 24)
		Me.Command2.TabIndex = 2
		Me.Command2.Text = "Browse..."
		'
		'Command1
		'
		Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Command1.Location = New System.Drawing.Point(374, 142)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(88, 24)
		Me.Command1.TabIndex = 3
		Me.Command1.Text = "OK"
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.gif;*.png|All files|*.*"
		Me.OpenFileDialog1.Title = "Choose the start-up image"
		'
		'Form9
		'
		Me.AcceptButton = Me.Command1
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.Command1
		Me.ClientSize = New System.Drawing.Size(474, 178)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Check2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form9"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Merger options"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
