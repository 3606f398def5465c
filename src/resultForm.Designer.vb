Partial Friend Class resultForm
	Inherits System.Windows.Forms.Form
	Public WithEvents weightRes As System.Windows.Forms.Label
	Public WithEvents inSurfRes As System.Windows.Forms.Label
	Public WithEvents outSurfRes As System.Windows.Forms.Label
	Public WithEvents radiusRes As System.Windows.Forms.Label
	Public WithEvents modRes As System.Windows.Forms.Label
	Public WithEvents inertiaRes As System.Windows.Forms.Label
	Public WithEvents transRes As System.Windows.Forms.Label
	Public WithEvents CSRes As System.Windows.Forms.Label
	Public WithEvents thickRes As System.Windows.Forms.Label
	Public WithEvents inDiaRes As System.Windows.Forms.Label
	Public WithEvents outDiaRes As System.Windows.Forms.Label
	Public WithEvents matRes As System.Windows.Forms.Label
	Public WithEvents scheRes As System.Windows.Forms.Label
	Public WithEvents nomDiaRes As System.Windows.Forms.Label
	Public WithEvents weightLabel As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents inSurfLabel As System.Windows.Forms.Label
	Public WithEvents outSurfLabel As System.Windows.Forms.Label
	Public WithEvents radiusLabel As System.Windows.Forms.Label
	Public WithEvents modLabel As System.Windows.Forms.Label
	Public WithEvents inertiaLabel As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents transLabel As System.Windows.Forms.Label
	Public WithEvents CSLabel As System.Windows.Forms.Label
	Public WithEvents thickLabel As System.Windows.Forms.Label
	Public WithEvents inDiaLabel As System.Windows.Forms.Label
	Public WithEvents outDiaLabel As System.Windows.Forms.Label
	Public WithEvents matLabel As System.Windows.Forms.Label
	Public WithEvents scheLabel As System.Windows.Forms.Label
	Public WithEvents nomDiaLabel As System.Windows.Forms.Label
	Public WithEvents exitButton As System.Windows.Forms.Button
	Public WithEvents Pipe_Properties As System.Windows.Forms.GroupBox
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(resultForm))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me.Pipe_Properties = New System.Windows.Forms.GroupBox
		Me.exitButton = New System.Windows.Forms.Button
		Me.weightRes = New System.Windows.Forms.Label
		Me.inSurfRes = New System.Windows.Forms.Label
		Me.outSurfRes = New System.Windows.Forms.Label
		Me.radiusRes = New System.Windows.Forms.Label
		Me.modRes = New System.Windows.Forms.Label
		Me.inertiaRes = New System.Windows.Forms.Label
		Me.transRes = New System.Windows.Forms.Label
		Me.CSRes = New System.Windows.Forms.Label
		Me.thickRes = New System.Windows.Forms.Label
		Me.inDiaRes = New System.Windows.Forms.Label
		Me.outDiaRes = New System.Windows.Forms.Label
		Me.matRes = New System.Windows.Forms.Label
		Me.scheRes = New System.Windows.Forms.Label
		Me.nomDiaRes = New System.Windows.Forms.Label
		Me.weightLabel = New System.Windows.Forms.Label
		Me.Line3 = New System.Windows.Forms.Label
		Me.inSurfLabel = New System.Windows.Forms.Label
		Me.outSurfLabel = New System.Windows.Forms.Label
		Me.radiusLabel = New System.Windows.Forms.Label
		Me.modLabel = New System.Windows.Forms.Label
		Me.inertiaLabel = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.transLabel = New System.Windows.Forms.Label
		Me.CSLabel = New System.Windows.Forms.Label
		Me.thickLabel = New System.Windows.Forms.Label
		Me.inDiaLabel = New System.Windows.Forms.Label
		Me.outDiaLabel = New System.Windows.Forms.Label
		Me.matLabel = New System.Windows.Forms.Label
		Me.scheLabel = New System.Windows.Forms.Label
		Me.nomDiaLabel = New System.Windows.Forms.Label
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Text = "Pipe Properties"
		Me.ClientSize = New System.Drawing.Size(420, 487)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.Icon = CType(resources.GetObject("resultForm.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "resultForm"
		Pipe_Properties.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		Pipe_Properties.Text = "Pipe Properties"
		Pipe_Properties.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Pipe_Properties.Size = New System.Drawing.Size(425, 489)
		Pipe_Properties.Location = New System.Drawing.Point(0, 0)
		Pipe_Properties.TabIndex = 0
		Pipe_Properties.Enabled = True
		Pipe_Properties.ForeColor = System.Drawing.SystemColors.ControlText
		Pipe_Properties.RightToLeft = System.Windows.Forms.RightToLeft.No
		Pipe_Properties.Visible = True
		Pipe_Properties.Name = "Pipe_Properties"
		exitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		exitButton.Text = "Exit"
		exitButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		exitButton.Size = New System.Drawing.Size(89, 25)
		exitButton.Location = New System.Drawing.Point(152, 448)
		exitButton.TabIndex = 1
		exitButton.BackColor = System.Drawing.SystemColors.Control
		exitButton.CausesValidation = True
		exitButton.Enabled = True
		exitButton.ForeColor = System.Drawing.SystemColors.ControlText
		exitButton.Cursor = System.Windows.Forms.Cursors.Default
		exitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		exitButton.TabStop = True
		exitButton.Name = "exitButton"
		weightRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		weightRes.Text = "Label1"
		weightRes.Size = New System.Drawing.Size(193, 13)
		weightRes.Location = New System.Drawing.Point(208, 408)
		weightRes.TabIndex = 29
		weightRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		weightRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		weightRes.Enabled = True
		weightRes.ForeColor = System.Drawing.SystemColors.ControlText
		weightRes.Cursor = System.Windows.Forms.Cursors.Default
		weightRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		weightRes.UseMnemonic = True
		weightRes.Visible = True
		weightRes.AutoSize = True
		weightRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		weightRes.Name = "weightRes"
		inSurfRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		inSurfRes.Text = "Label2"
		inSurfRes.Size = New System.Drawing.Size(177, 13)
		inSurfRes.Location = New System.Drawing.Point(208, 360)
		inSurfRes.TabIndex = 28
		inSurfRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		inSurfRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		inSurfRes.Enabled = True
		inSurfRes.ForeColor = System.Drawing.SystemColors.ControlText
		inSurfRes.Cursor = System.Windows.Forms.Cursors.Default
		inSurfRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		inSurfRes.UseMnemonic = True
		inSurfRes.Visible = True
		inSurfRes.AutoSize = True
		inSurfRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		inSurfRes.Name = "inSurfRes"
		outSurfRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		outSurfRes.Text = "Label1"
		outSurfRes.Size = New System.Drawing.Size(185, 13)
		outSurfRes.Location = New System.Drawing.Point(208, 336)
		outSurfRes.TabIndex = 27
		outSurfRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		outSurfRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		outSurfRes.Enabled = True
		outSurfRes.ForeColor = System.Drawing.SystemColors.ControlText
		outSurfRes.Cursor = System.Windows.Forms.Cursors.Default
		outSurfRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		outSurfRes.UseMnemonic = True
		outSurfRes.Visible = True
		outSurfRes.AutoSize = True
		outSurfRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		outSurfRes.Name = "outSurfRes"
		radiusRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		radiusRes.Text = "Label1"
		radiusRes.Size = New System.Drawing.Size(177, 13)
		radiusRes.Location = New System.Drawing.Point(208, 288)
		radiusRes.TabIndex = 26
		radiusRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		radiusRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		radiusRes.Enabled = True
		radiusRes.ForeColor = System.Drawing.SystemColors.ControlText
		radiusRes.Cursor = System.Windows.Forms.Cursors.Default
		radiusRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		radiusRes.UseMnemonic = True
		radiusRes.Visible = True
		radiusRes.AutoSize = True
		radiusRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		radiusRes.Name = "radiusRes"
		modRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		modRes.Text = "Label1"
		modRes.Size = New System.Drawing.Size(185, 13)
		modRes.Location = New System.Drawing.Point(208, 264)
		modRes.TabIndex = 25
		modRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		modRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		modRes.Enabled = True
		modRes.ForeColor = System.Drawing.SystemColors.ControlText
		modRes.Cursor = System.Windows.Forms.Cursors.Default
		modRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		modRes.UseMnemonic = True
		modRes.Visible = True
		modRes.AutoSize = True
		modRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		modRes.Name = "modRes"
		inertiaRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		inertiaRes.Text = "Label1"
		inertiaRes.Size = New System.Drawing.Size(177, 13)
		inertiaRes.Location = New System.Drawing.Point(208, 240)
		inertiaRes.TabIndex = 24
		inertiaRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		inertiaRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		inertiaRes.Enabled = True
		inertiaRes.ForeColor = System.Drawing.SystemColors.ControlText
		inertiaRes.Cursor = System.Windows.Forms.Cursors.Default
		inertiaRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		inertiaRes.UseMnemonic = True
		inertiaRes.Visible = True
		inertiaRes.AutoSize = True
		inertiaRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		inertiaRes.Name = "inertiaRes"
		transRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		transRes.Text = "Label1"
		transRes.Size = New System.Drawing.Size(161, 13)
		transRes.Location = New System.Drawing.Point(208, 216)
		transRes.TabIndex = 23
		transRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		transRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		transRes.Enabled = True
		transRes.ForeColor = System.Drawing.SystemColors.ControlText
		transRes.Cursor = System.Windows.Forms.Cursors.Default
		transRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		transRes.UseMnemonic = True
		transRes.Visible = True
		transRes.AutoSize = True
		transRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		transRes.Name = "transRes"
		CSRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		CSRes.Text = "Label1"
		CSRes.Size = New System.Drawing.Size(177, 13)
		CSRes.Location = New System.Drawing.Point(208, 192)
		CSRes.TabIndex = 22
		CSRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CSRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		CSRes.Enabled = True
		CSRes.ForeColor = System.Drawing.SystemColors.ControlText
		CSRes.Cursor = System.Windows.Forms.Cursors.Default
		CSRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		CSRes.UseMnemonic = True
		CSRes.Visible = True
		CSRes.AutoSize = True
		CSRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		CSRes.Name = "CSRes"
		thickRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		thickRes.Text = "Label1"
		thickRes.Size = New System.Drawing.Size(177, 13)
		thickRes.Location = New System.Drawing.Point(208, 168)
		thickRes.TabIndex = 21
		thickRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		thickRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		thickRes.Enabled = True
		thickRes.ForeColor = System.Drawing.SystemColors.ControlText
		thickRes.Cursor = System.Windows.Forms.Cursors.Default
		thickRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		thickRes.UseMnemonic = True
		thickRes.Visible = True
		thickRes.AutoSize = True
		thickRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		thickRes.Name = "thickRes"
		inDiaRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		inDiaRes.Text = "Label1"
		inDiaRes.Size = New System.Drawing.Size(177, 13)
		inDiaRes.Location = New System.Drawing.Point(208, 144)
		inDiaRes.TabIndex = 20
		inDiaRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		inDiaRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		inDiaRes.Enabled = True
		inDiaRes.ForeColor = System.Drawing.SystemColors.ControlText
		inDiaRes.Cursor = System.Windows.Forms.Cursors.Default
		inDiaRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		inDiaRes.UseMnemonic = True
		inDiaRes.Visible = True
		inDiaRes.AutoSize = True
		inDiaRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		inDiaRes.Name = "inDiaRes"
		outDiaRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		outDiaRes.Text = "Label1"
		outDiaRes.Size = New System.Drawing.Size(177, 13)
		outDiaRes.Location = New System.Drawing.Point(208, 120)
		outDiaRes.TabIndex = 19
		outDiaRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		outDiaRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		outDiaRes.Enabled = True
		outDiaRes.ForeColor = System.Drawing.SystemColors.ControlText
		outDiaRes.Cursor = System.Windows.Forms.Cursors.Default
		outDiaRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		outDiaRes.UseMnemonic = True
		outDiaRes.Visible = True
		outDiaRes.AutoSize = True
		outDiaRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		outDiaRes.Name = "outDiaRes"
		matRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		matRes.Text = "Label1"
		matRes.Size = New System.Drawing.Size(177, 13)
		matRes.Location = New System.Drawing.Point(208, 72)
		matRes.TabIndex = 18
		matRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		matRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		matRes.Enabled = True
		matRes.ForeColor = System.Drawing.SystemColors.ControlText
		matRes.Cursor = System.Windows.Forms.Cursors.Default
		matRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		matRes.UseMnemonic = True
		matRes.Visible = True
		matRes.AutoSize = True
		matRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		matRes.Name = "matRes"
		scheRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		scheRes.Text = "Label1"
		scheRes.Size = New System.Drawing.Size(177, 13)
		scheRes.Location = New System.Drawing.Point(208, 48)
		scheRes.TabIndex = 17
		scheRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		scheRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		scheRes.Enabled = True
		scheRes.ForeColor = System.Drawing.SystemColors.ControlText
		scheRes.Cursor = System.Windows.Forms.Cursors.Default
		scheRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		scheRes.UseMnemonic = True
		scheRes.Visible = True
		scheRes.AutoSize = True
		scheRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		scheRes.Name = "scheRes"
		nomDiaRes.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		nomDiaRes.Text = "Label1"
		nomDiaRes.Size = New System.Drawing.Size(185, 13)
		nomDiaRes.Location = New System.Drawing.Point(208, 24)
		nomDiaRes.TabIndex = 16
		nomDiaRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		nomDiaRes.TextAlign = System.Drawing.ContentAlignment.TopLeft
		nomDiaRes.Enabled = True
		nomDiaRes.ForeColor = System.Drawing.SystemColors.ControlText
		nomDiaRes.Cursor = System.Windows.Forms.Cursors.Default
		nomDiaRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		nomDiaRes.UseMnemonic = True
		nomDiaRes.Visible = True
		nomDiaRes.AutoSize = True
		nomDiaRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		nomDiaRes.Name = "nomDiaRes"
		weightLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		weightLabel.Text = "Weight"
		weightLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		weightLabel.Size = New System.Drawing.Size(81, 17)
		weightLabel.Location = New System.Drawing.Point(16, 408)
		weightLabel.TabIndex = 15
		weightLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		weightLabel.Enabled = True
		weightLabel.ForeColor = System.Drawing.SystemColors.ControlText
		weightLabel.Cursor = System.Windows.Forms.Cursors.Default
		weightLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		weightLabel.UseMnemonic = True
		weightLabel.Visible = True
		weightLabel.AutoSize = False
		weightLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		weightLabel.Name = "weightLabel"
		Line3.BackColor = System.Drawing.SystemColors.ScrollBar
		Line3.Visible = True
		Line3.Location = New System.Drawing.Point(8, 392)
		Line3.Width = 400
		Line3.Height = 1
		Line3.Name = "Line3"
		inSurfLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		inSurfLabel.Text = "Inside Surface Area"
		inSurfLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		inSurfLabel.Size = New System.Drawing.Size(145, 17)
		inSurfLabel.Location = New System.Drawing.Point(16, 360)
		inSurfLabel.TabIndex = 14
		inSurfLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		inSurfLabel.Enabled = True
		inSurfLabel.ForeColor = System.Drawing.SystemColors.ControlText
		inSurfLabel.Cursor = System.Windows.Forms.Cursors.Default
		inSurfLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		inSurfLabel.UseMnemonic = True
		inSurfLabel.Visible = True
		inSurfLabel.AutoSize = False
		inSurfLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		inSurfLabel.Name = "inSurfLabel"
		outSurfLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		outSurfLabel.Text = "Outside Surface Area"
		outSurfLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		outSurfLabel.Size = New System.Drawing.Size(145, 17)
		outSurfLabel.Location = New System.Drawing.Point(16, 336)
		outSurfLabel.TabIndex = 13
		outSurfLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		outSurfLabel.Enabled = True
		outSurfLabel.ForeColor = System.Drawing.SystemColors.ControlText
		outSurfLabel.Cursor = System.Windows.Forms.Cursors.Default
		outSurfLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		outSurfLabel.UseMnemonic = True
		outSurfLabel.Visible = True
		outSurfLabel.AutoSize = False
		outSurfLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		outSurfLabel.Name = "outSurfLabel"
		radiusLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		radiusLabel.Text = "Radius of Gyration"
		radiusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		radiusLabel.Size = New System.Drawing.Size(129, 17)
		radiusLabel.Location = New System.Drawing.Point(16, 288)
		radiusLabel.TabIndex = 12
		radiusLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		radiusLabel.Enabled = True
		radiusLabel.ForeColor = System.Drawing.SystemColors.ControlText
		radiusLabel.Cursor = System.Windows.Forms.Cursors.Default
		radiusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		radiusLabel.UseMnemonic = True
		radiusLabel.Visible = True
		radiusLabel.AutoSize = False
		radiusLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		radiusLabel.Name = "radiusLabel"
		modLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		modLabel.Text = "Section Modulus"
		modLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		modLabel.Size = New System.Drawing.Size(113, 17)
		modLabel.Location = New System.Drawing.Point(16, 264)
		modLabel.TabIndex = 11
		modLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		modLabel.Enabled = True
		modLabel.ForeColor = System.Drawing.SystemColors.ControlText
		modLabel.Cursor = System.Windows.Forms.Cursors.Default
		modLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		modLabel.UseMnemonic = True
		modLabel.Visible = True
		modLabel.AutoSize = False
		modLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		modLabel.Name = "modLabel"
		inertiaLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		inertiaLabel.Text = "Moment of Inertia"
		inertiaLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		inertiaLabel.Size = New System.Drawing.Size(129, 17)
		inertiaLabel.Location = New System.Drawing.Point(16, 240)
		inertiaLabel.TabIndex = 10
		inertiaLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		inertiaLabel.Enabled = True
		inertiaLabel.ForeColor = System.Drawing.SystemColors.ControlText
		inertiaLabel.Cursor = System.Windows.Forms.Cursors.Default
		inertiaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		inertiaLabel.UseMnemonic = True
		inertiaLabel.Visible = True
		inertiaLabel.AutoSize = False
		inertiaLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		inertiaLabel.Name = "inertiaLabel"
		Line2.BackColor = System.Drawing.SystemColors.ScrollBar
		Line2.Visible = True
		Line2.Location = New System.Drawing.Point(8, 320)
		Line2.Width = 400
		Line2.Height = 1
		Line2.Name = "Line2"
		Line1.BackColor = System.Drawing.SystemColors.ScrollBar
		Line1.Visible = True
		Line1.Location = New System.Drawing.Point(8, 104)
		Line1.Width = 400
		Line1.Height = 1
		Line1.Name = "Line1"
		transLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		transLabel.Text = "Transverse Metal Area"
		transLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		transLabel.Size = New System.Drawing.Size(145, 17)
		transLabel.Location = New System.Drawing.Point(16, 216)
		transLabel.TabIndex = 9
		transLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		transLabel.Enabled = True
		transLabel.ForeColor = System.Drawing.SystemColors.ControlText
		transLabel.Cursor = System.Windows.Forms.Cursors.Default
		transLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		transLabel.UseMnemonic = True
		transLabel.Visible = True
		transLabel.AutoSize = False
		transLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		transLabel.Name = "transLabel"
		CSLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		CSLabel.Text = "Inside CS Area"
		CSLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CSLabel.Size = New System.Drawing.Size(97, 17)
		CSLabel.Location = New System.Drawing.Point(16, 192)
		CSLabel.TabIndex = 8
		CSLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		CSLabel.Enabled = True
		CSLabel.ForeColor = System.Drawing.SystemColors.ControlText
		CSLabel.Cursor = System.Windows.Forms.Cursors.Default
		CSLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		CSLabel.UseMnemonic = True
		CSLabel.Visible = True
		CSLabel.AutoSize = False
		CSLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		CSLabel.Name = "CSLabel"
		thickLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		thickLabel.Text = "Wall Thickness"
		thickLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		thickLabel.Size = New System.Drawing.Size(97, 17)
		thickLabel.Location = New System.Drawing.Point(16, 168)
		thickLabel.TabIndex = 7
		thickLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		thickLabel.Enabled = True
		thickLabel.ForeColor = System.Drawing.SystemColors.ControlText
		thickLabel.Cursor = System.Windows.Forms.Cursors.Default
		thickLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		thickLabel.UseMnemonic = True
		thickLabel.Visible = True
		thickLabel.AutoSize = False
		thickLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		thickLabel.Name = "thickLabel"
		inDiaLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		inDiaLabel.Text = "Inside Diameter"
		inDiaLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		inDiaLabel.Size = New System.Drawing.Size(97, 17)
		inDiaLabel.Location = New System.Drawing.Point(16, 144)
		inDiaLabel.TabIndex = 6
		inDiaLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		inDiaLabel.Enabled = True
		inDiaLabel.ForeColor = System.Drawing.SystemColors.ControlText
		inDiaLabel.Cursor = System.Windows.Forms.Cursors.Default
		inDiaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		inDiaLabel.UseMnemonic = True
		inDiaLabel.Visible = True
		inDiaLabel.AutoSize = False
		inDiaLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		inDiaLabel.Name = "inDiaLabel"
		outDiaLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		outDiaLabel.Text = "Outside Diameter"
		outDiaLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		outDiaLabel.Size = New System.Drawing.Size(121, 17)
		outDiaLabel.Location = New System.Drawing.Point(16, 120)
		outDiaLabel.TabIndex = 5
		outDiaLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		outDiaLabel.Enabled = True
		outDiaLabel.ForeColor = System.Drawing.SystemColors.ControlText
		outDiaLabel.Cursor = System.Windows.Forms.Cursors.Default
		outDiaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		outDiaLabel.UseMnemonic = True
		outDiaLabel.Visible = True
		outDiaLabel.AutoSize = False
		outDiaLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		outDiaLabel.Name = "outDiaLabel"
		matLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		matLabel.Text = "Material"
		matLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		matLabel.Size = New System.Drawing.Size(97, 17)
		matLabel.Location = New System.Drawing.Point(16, 72)
		matLabel.TabIndex = 4
		matLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		matLabel.Enabled = True
		matLabel.ForeColor = System.Drawing.SystemColors.ControlText
		matLabel.Cursor = System.Windows.Forms.Cursors.Default
		matLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		matLabel.UseMnemonic = True
		matLabel.Visible = True
		matLabel.AutoSize = False
		matLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		matLabel.Name = "matLabel"
		scheLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		scheLabel.Text = "Schedule"
		scheLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		scheLabel.Size = New System.Drawing.Size(105, 17)
		scheLabel.Location = New System.Drawing.Point(16, 48)
		scheLabel.TabIndex = 3
		scheLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		scheLabel.Enabled = True
		scheLabel.ForeColor = System.Drawing.SystemColors.ControlText
		scheLabel.Cursor = System.Windows.Forms.Cursors.Default
		scheLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		scheLabel.UseMnemonic = True
		scheLabel.Visible = True
		scheLabel.AutoSize = False
		scheLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		scheLabel.Name = "scheLabel"
		nomDiaLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
		nomDiaLabel.Text = "Nominal Diameter"
		nomDiaLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		nomDiaLabel.Size = New System.Drawing.Size(113, 17)
		nomDiaLabel.Location = New System.Drawing.Point(16, 24)
		nomDiaLabel.TabIndex = 2
		nomDiaLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
		nomDiaLabel.Enabled = True
		nomDiaLabel.ForeColor = System.Drawing.SystemColors.ControlText
		nomDiaLabel.Cursor = System.Windows.Forms.Cursors.Default
		nomDiaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		nomDiaLabel.UseMnemonic = True
		nomDiaLabel.Visible = True
		nomDiaLabel.AutoSize = False
		nomDiaLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
		nomDiaLabel.Name = "nomDiaLabel"
		Me.Controls.Add(Pipe_Properties)
		Pipe_Properties.Controls.Add(exitButton)
		Pipe_Properties.Controls.Add(weightRes)
		Pipe_Properties.Controls.Add(inSurfRes)
		Pipe_Properties.Controls.Add(outSurfRes)
		Pipe_Properties.Controls.Add(radiusRes)
		Pipe_Properties.Controls.Add(modRes)
		Pipe_Properties.Controls.Add(inertiaRes)
		Pipe_Properties.Controls.Add(transRes)
		Pipe_Properties.Controls.Add(CSRes)
		Pipe_Properties.Controls.Add(thickRes)
		Pipe_Properties.Controls.Add(inDiaRes)
		Pipe_Properties.Controls.Add(outDiaRes)
		Pipe_Properties.Controls.Add(matRes)
		Pipe_Properties.Controls.Add(scheRes)
		Pipe_Properties.Controls.Add(nomDiaRes)
		Pipe_Properties.Controls.Add(weightLabel)
		Pipe_Properties.Controls.Add(Line3)
		Pipe_Properties.Controls.Add(inSurfLabel)
		Pipe_Properties.Controls.Add(outSurfLabel)
		Pipe_Properties.Controls.Add(radiusLabel)
		Pipe_Properties.Controls.Add(modLabel)
		Pipe_Properties.Controls.Add(inertiaLabel)
		Pipe_Properties.Controls.Add(Line2)
		Pipe_Properties.Controls.Add(Line1)
		Pipe_Properties.Controls.Add(transLabel)
		Pipe_Properties.Controls.Add(CSLabel)
		Pipe_Properties.Controls.Add(thickLabel)
		Pipe_Properties.Controls.Add(inDiaLabel)
		Pipe_Properties.Controls.Add(outDiaLabel)
		Pipe_Properties.Controls.Add(matLabel)
		Pipe_Properties.Controls.Add(scheLabel)
		Pipe_Properties.Controls.Add(nomDiaLabel)
	End Sub
End Class
