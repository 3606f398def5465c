Partial Class pipePropertyReport
#Region "Windows Form Designer generated code "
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

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(pipePropertyReport))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.weightCombo2 = New System.Windows.Forms.ComboBox
        Me.weightCombo1 = New System.Windows.Forms.ComboBox
        Me.areaCombo2 = New System.Windows.Forms.ComboBox
        Me.areaCombo1 = New System.Windows.Forms.ComboBox
        Me.pipeFrame = New System.Windows.Forms.Panel
        Me.exitButton = New System.Windows.Forms.Button
        Me.propCombo = New System.Windows.Forms.ComboBox
        Me.diaCombo = New System.Windows.Forms.ComboBox
        Me.calButton = New System.Windows.Forms.Button
        Me.resetButton = New System.Windows.Forms.Button
        Me.scheduleCombo = New System.Windows.Forms.ComboBox
        Me.materialCombo = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.materialLabel = New System.Windows.Forms.Label
        Me.scheduleLabel = New System.Windows.Forms.Label
        Me.diaLabel = New System.Windows.Forms.Label
        Me.reportLabel = New System.Windows.Forms.Label
        Me.aboutButton = New System.Windows.Forms.Button
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.pipeFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'weightCombo2
        '
        Me.weightCombo2.BackColor = System.Drawing.SystemColors.Window
        Me.weightCombo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.weightCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.weightCombo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weightCombo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.weightCombo2.Location = New System.Drawing.Point(288, 240)
        Me.weightCombo2.Name = "weightCombo2"
        Me.weightCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.weightCombo2.Size = New System.Drawing.Size(49, 22)
        Me.weightCombo2.TabIndex = 18
        '
        'weightCombo1
        '
        Me.weightCombo1.BackColor = System.Drawing.SystemColors.Window
        Me.weightCombo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.weightCombo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.weightCombo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weightCombo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.weightCombo1.Location = New System.Drawing.Point(160, 240)
        Me.weightCombo1.Name = "weightCombo1"
        Me.weightCombo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.weightCombo1.Size = New System.Drawing.Size(97, 22)
        Me.weightCombo1.TabIndex = 17
        '
        'areaCombo2
        '
        Me.areaCombo2.BackColor = System.Drawing.SystemColors.Window
        Me.areaCombo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.areaCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.areaCombo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areaCombo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.areaCombo2.Location = New System.Drawing.Point(248, 216)
        Me.areaCombo2.Name = "areaCombo2"
        Me.areaCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.areaCombo2.Size = New System.Drawing.Size(49, 22)
        Me.areaCombo2.TabIndex = 16
        '
        'areaCombo1
        '
        Me.areaCombo1.BackColor = System.Drawing.SystemColors.Window
        Me.areaCombo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.areaCombo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.areaCombo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areaCombo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.areaCombo1.Location = New System.Drawing.Point(160, 216)
        Me.areaCombo1.Name = "areaCombo1"
        Me.areaCombo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.areaCombo1.Size = New System.Drawing.Size(57, 22)
        Me.areaCombo1.TabIndex = 14
        '
        'pipeFrame
        '
        Me.pipeFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pipeFrame.Controls.Add(Me.exitButton)
        Me.pipeFrame.Controls.Add(Me.propCombo)
        Me.pipeFrame.Controls.Add(Me.diaCombo)
        Me.pipeFrame.Controls.Add(Me.calButton)
        Me.pipeFrame.Controls.Add(Me.resetButton)
        Me.pipeFrame.Controls.Add(Me.scheduleCombo)
        Me.pipeFrame.Controls.Add(Me.materialCombo)
        Me.pipeFrame.Controls.Add(Me.Label5)
        Me.pipeFrame.Controls.Add(Me.Label4)
        Me.pipeFrame.Controls.Add(Me.Label3)
        Me.pipeFrame.Controls.Add(Me.Label2)
        Me.pipeFrame.Controls.Add(Me.Label1)
        Me.pipeFrame.Controls.Add(Me.materialLabel)
        Me.pipeFrame.Controls.Add(Me.scheduleLabel)
        Me.pipeFrame.Controls.Add(Me.diaLabel)
        Me.pipeFrame.Controls.Add(Me.reportLabel)
        Me.pipeFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.pipeFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pipeFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pipeFrame.Location = New System.Drawing.Point(0, 64)
        Me.pipeFrame.Name = "pipeFrame"
        Me.pipeFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pipeFrame.Size = New System.Drawing.Size(352, 257)
        Me.pipeFrame.TabIndex = 1
        Me.pipeFrame.Text = "lbf.s/ft^2lbf.s/ft^2"
        '
        'exitButton
        '
        Me.exitButton.BackColor = System.Drawing.SystemColors.Control
        Me.exitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.exitButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exitButton.Location = New System.Drawing.Point(264, 232)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.exitButton.Size = New System.Drawing.Size(89, 25)
        Me.exitButton.TabIndex = 20
        Me.exitButton.Text = "Exit"
        '
        'propCombo
        '
        Me.propCombo.BackColor = System.Drawing.SystemColors.Window
        Me.propCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.propCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.propCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.propCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.propCombo.Location = New System.Drawing.Point(160, 128)
        Me.propCombo.Name = "propCombo"
        Me.propCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.propCombo.Size = New System.Drawing.Size(49, 22)
        Me.propCombo.TabIndex = 13
        '
        'diaCombo
        '
        Me.diaCombo.BackColor = System.Drawing.SystemColors.Window
        Me.diaCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.diaCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.diaCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diaCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.diaCombo.Location = New System.Drawing.Point(160, 15)
        Me.diaCombo.Name = "diaCombo"
        Me.diaCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.diaCombo.Size = New System.Drawing.Size(121, 22)
        Me.diaCombo.TabIndex = 5
        '
        'calButton
        '
        Me.calButton.BackColor = System.Drawing.SystemColors.Control
        Me.calButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.calButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.calButton.Location = New System.Drawing.Point(176, 232)
        Me.calButton.Name = "calButton"
        Me.calButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.calButton.Size = New System.Drawing.Size(89, 25)
        Me.calButton.TabIndex = 4
        Me.calButton.Text = "Calculate"
        '
        'resetButton
        '
        Me.resetButton.BackColor = System.Drawing.SystemColors.Control
        Me.resetButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.resetButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.resetButton.Location = New System.Drawing.Point(88, 232)
        Me.resetButton.Name = "resetButton"
        Me.resetButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.resetButton.Size = New System.Drawing.Size(89, 25)
        Me.resetButton.TabIndex = 21
        Me.resetButton.Text = "Reset"
        '
        'scheduleCombo
        '
        Me.scheduleCombo.BackColor = System.Drawing.SystemColors.Window
        Me.scheduleCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.scheduleCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.scheduleCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scheduleCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.scheduleCombo.Location = New System.Drawing.Point(160, 40)
        Me.scheduleCombo.Name = "scheduleCombo"
        Me.scheduleCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scheduleCombo.Size = New System.Drawing.Size(121, 22)
        Me.scheduleCombo.TabIndex = 3
        '
        'materialCombo
        '
        Me.materialCombo.BackColor = System.Drawing.SystemColors.Window
        Me.materialCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.materialCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.materialCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materialCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.materialCombo.Location = New System.Drawing.Point(160, 70)
        Me.materialCombo.Name = "materialCombo"
        Me.materialCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.materialCombo.Size = New System.Drawing.Size(121, 22)
        Me.materialCombo.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(264, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(25, 17)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Per"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(224, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(25, 17)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Per"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Weight (2) in"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Surface Area in"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(129, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Section Properties in"
        '
        'materialLabel
        '
        Me.materialLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.materialLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.materialLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.materialLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.materialLabel.Location = New System.Drawing.Point(8, 70)
        Me.materialLabel.Name = "materialLabel"
        Me.materialLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.materialLabel.Size = New System.Drawing.Size(81, 17)
        Me.materialLabel.TabIndex = 9
        Me.materialLabel.Text = "Material"
        '
        'scheduleLabel
        '
        Me.scheduleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.scheduleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.scheduleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scheduleLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.scheduleLabel.Location = New System.Drawing.Point(8, 43)
        Me.scheduleLabel.Name = "scheduleLabel"
        Me.scheduleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scheduleLabel.Size = New System.Drawing.Size(121, 17)
        Me.scheduleLabel.TabIndex = 8
        Me.scheduleLabel.Text = "Schedule (1)"
        '
        'diaLabel
        '
        Me.diaLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.diaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.diaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.diaLabel.Location = New System.Drawing.Point(8, 15)
        Me.diaLabel.Name = "diaLabel"
        Me.diaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.diaLabel.Size = New System.Drawing.Size(185, 17)
        Me.diaLabel.TabIndex = 7
        Me.diaLabel.Text = "Nominal Diameter, inches"
        '
        'reportLabel
        '
        Me.reportLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reportLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.reportLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reportLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reportLabel.Location = New System.Drawing.Point(8, 100)
        Me.reportLabel.Name = "reportLabel"
        Me.reportLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.reportLabel.Size = New System.Drawing.Size(337, 19)
        Me.reportLabel.TabIndex = 6
        Me.reportLabel.Text = "Report:"
        '
        'aboutButton
        '
        Me.aboutButton.BackColor = System.Drawing.SystemColors.Control
        Me.aboutButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.aboutButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aboutButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aboutButton.Location = New System.Drawing.Point(0, 44)
        Me.aboutButton.Name = "aboutButton"
        Me.aboutButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aboutButton.Size = New System.Drawing.Size(150, 23)
        Me.aboutButton.TabIndex = 0
        Me.aboutButton.Text = "About Us"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(0, 0)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(150, 43)
        Me.Image1.TabIndex = 19
        Me.Image1.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(152, 0)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(200, 65)
        Me.Image2.TabIndex = 20
        Me.Image2.TabStop = False
        '
        'pipePropertyReport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(350, 321)
        Me.Controls.Add(Me.weightCombo2)
        Me.Controls.Add(Me.weightCombo1)
        Me.Controls.Add(Me.areaCombo2)
        Me.Controls.Add(Me.areaCombo1)
        Me.Controls.Add(Me.pipeFrame)
        Me.Controls.Add(Me.aboutButton)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Image2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "pipePropertyReport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Pipe Properties"
        Me.pipeFrame.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents weightCombo2 As System.Windows.Forms.ComboBox
    Public WithEvents weightCombo1 As System.Windows.Forms.ComboBox
    Public WithEvents areaCombo2 As System.Windows.Forms.ComboBox
    Public WithEvents areaCombo1 As System.Windows.Forms.ComboBox
	Public WithEvents exitButton As System.Windows.Forms.Button
	Public WithEvents propCombo As System.Windows.Forms.ComboBox
	Public WithEvents diaCombo As System.Windows.Forms.ComboBox
	Public WithEvents calButton As System.Windows.Forms.Button
	Public WithEvents resetButton As System.Windows.Forms.Button
    Public WithEvents scheduleCombo As System.Windows.Forms.ComboBox
    Public WithEvents materialCombo As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents materialLabel As System.Windows.Forms.Label
    Public WithEvents scheduleLabel As System.Windows.Forms.Label
    Public WithEvents diaLabel As System.Windows.Forms.Label
    Public WithEvents reportLabel As System.Windows.Forms.Label
	Public WithEvents pipeFrame As System.Windows.Forms.Panel
    Public WithEvents aboutButton As System.Windows.Forms.Button
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
#End Region 
End Class
