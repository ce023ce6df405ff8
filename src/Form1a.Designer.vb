<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1a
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
	Public WithEvents _StatusBar1_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Picture2 As System.Windows.Forms.Panel
    Public WithEvents tunaaa As System.Windows.Forms.Label
    Public WithEvents tuna12 As System.Windows.Forms.Label
    Public WithEvents tunaa As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1a))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip
        Me._StatusBar1_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.List1 = New System.Windows.Forms.ListBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Picture2 = New System.Windows.Forms.Panel
        Me.Command1 = New System.Windows.Forms.Button
        Me.tunaaa = New System.Windows.Forms.Label
        Me.tuna12 = New System.Windows.Forms.Label
        Me.tunaa = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.StatusBar1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Picture2.SuspendLayout()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusBar1.TabIndex = 12
        '
        '_StatusBar1_Panel1
        '
        Me._StatusBar1_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me._StatusBar1_Panel1.Name = "_StatusBar1_Panel1"
        Me._StatusBar1_Panel1.Text = "Advanced Splitter 'BeyondTheGigs'"
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Enabled = False
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.FormattingEnabled = True
        Me.List1.Location = New System.Drawing.Point(-42, 73)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(9, 17)
        Me.List1.TabIndex = 4
        Me.List1.TabStop = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Picture2)
        Me.Frame2.Controls.Add(Me.tunaaa)
        Me.Frame2.Controls.Add(Me.tuna12)
        Me.Frame2.Controls.Add(Me.tunaa)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(-11, 321)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(499, 74)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture2.Controls.Add(Me.Command1)
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.Location = New System.Drawing.Point(196, 24)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(285, 25)
        Me.Picture2.TabIndex = 2
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(192, 0)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(88, 24)
        Me.Command1.TabIndex = 0
        Me.Command1.TabStop = False
        Me.Command1.Text = "Exit"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'tunaaa
        '
        Me.tunaaa.BackColor = System.Drawing.SystemColors.Control
        Me.tunaaa.Cursor = System.Windows.Forms.Cursors.Default
        Me.tunaaa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tunaaa.Location = New System.Drawing.Point(101, 74)
        Me.tunaaa.Name = "tunaaa"
        Me.tunaaa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tunaaa.Size = New System.Drawing.Size(72, 22)
        Me.tunaaa.TabIndex = 6
        Me.tunaaa.Text = "Label7"
        '
        'tuna12
        '
        Me.tuna12.BackColor = System.Drawing.SystemColors.Control
        Me.tuna12.Cursor = System.Windows.Forms.Cursors.Default
        Me.tuna12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tuna12.Location = New System.Drawing.Point(18, 83)
        Me.tuna12.Name = "tuna12"
        Me.tuna12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tuna12.Size = New System.Drawing.Size(131, 19)
        Me.tuna12.TabIndex = 5
        Me.tuna12.Text = "Label7"
        '
        'tunaa
        '
        Me.tunaa.BackColor = System.Drawing.SystemColors.Control
        Me.tunaa.Cursor = System.Windows.Forms.Cursors.Default
        Me.tunaa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tunaa.Location = New System.Drawing.Point(39, 91)
        Me.tunaa.Name = "tunaa"
        Me.tunaa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tunaa.Size = New System.Drawing.Size(109, 13)
        Me.tunaa.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(138, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "..."
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(145, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Split a new file"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(145, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(264, 29)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Action Cancelled"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(145, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(323, 65)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Action cancelled by the user. Any file created during the splitting process has b" & _
            "een rolled back up."
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.Color.White
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.Enabled = False
        Me.Picture3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture3.Location = New System.Drawing.Point(-4, 274)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(515, 52)
        Me.Picture3.TabIndex = 13
        Me.Picture3.TabStop = False
        '
        'Picture1
        '
        Me.Picture1.AutoSize = True
        Me.Picture1.BackColor = System.Drawing.Color.White
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = Global.advsplitter.My.Resources.Resources.critical1
        Me.Picture1.Location = New System.Drawing.Point(86, 89)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(48, 48)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 11
        Me.Picture1.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(0, -1)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(479, 29)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 14
        Me.Image2.TabStop = False
        '
        'Form1a
        '
        Me.AcceptButton = Me.Command1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Command1
        Me.ClientSize = New System.Drawing.Size(477, 400)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.Name = "Form1a"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Advanced Splitter"
        Me.StatusBar1.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Picture2.ResumeLayout(False)
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture3 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents Image2 As System.Windows.Forms.PictureBox
#End Region
End Class
