Partial Class errorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents exitButton As System.Windows.Forms.Button
    Public WithEvents errorLabel As System.Windows.Forms.Label
    Public WithEvents errorFrame As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(errorForm))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ToolTip1.Active = True
        Me.errorFrame = New System.Windows.Forms.GroupBox
        Me.exitButton = New System.Windows.Forms.Button
        Me.errorLabel = New System.Windows.Forms.Label
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "Diameter & Schedule Mismatch"
        Me.ClientSize = New System.Drawing.Size(312, 206)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Icon = CType(resources.GetObject("errorForm.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Name = "errorForm"
        Me.errorFrame.BackColor = System.Drawing.SystemColors.Window
        Me.errorFrame.Size = New System.Drawing.Size(313, 209)
        Me.errorFrame.Location = New System.Drawing.Point(0, 0)
        Me.errorFrame.TabIndex = 0
        Me.errorFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.errorFrame.Enabled = True
        Me.errorFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.errorFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.errorFrame.Visible = True
        Me.errorFrame.Name = "errorFrame"
        Me.exitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.exitButton.Text = "Exit"
        Me.exitButton.Size = New System.Drawing.Size(89, 25)
        Me.exitButton.Location = New System.Drawing.Point(112, 152)
        Me.exitButton.TabIndex = 2
        Me.exitButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitButton.BackColor = System.Drawing.SystemColors.Control
        Me.exitButton.CausesValidation = True
        Me.exitButton.Enabled = True
        Me.exitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.exitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.exitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.exitButton.TabStop = True
        Me.exitButton.Name = "exitButton"
        Me.errorLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.errorLabel.BackColor = System.Drawing.SystemColors.Window
        Me.errorLabel.Text = "Label1"
        Me.errorLabel.Size = New System.Drawing.Size(233, 73)
        Me.errorLabel.Location = New System.Drawing.Point(40, 64)
        Me.errorLabel.TabIndex = 1
        Me.errorLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.errorLabel.Enabled = True
        Me.errorLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.errorLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.errorLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.errorLabel.UseMnemonic = True
        Me.errorLabel.Visible = True
        Me.errorLabel.AutoSize = False
        Me.errorLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.errorLabel.Name = "errorLabel"
        Me.Controls.Add(errorFrame)
        Me.errorFrame.Controls.Add(exitButton)
        Me.errorFrame.Controls.Add(errorLabel)
    End Sub
End Class
