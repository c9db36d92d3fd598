Partial Class ExitButtons
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip1.Active = True
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.Command10 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command7 = New System.Windows.Forms.Button
        Me.Command8 = New System.Windows.Forms.Button
        Me.Command9 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.Text = "Exit Buttons -- Clcik to Stop"
        Me.ClientSize = New System.Drawing.Size(400, 292)
        Me.Location = New System.Drawing.Point(4, 20)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "ExitButtons"
        Me.Command4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command4.Text = "Exit"
        Me.Command4.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command4.Size = New System.Drawing.Size(100, 34)
        Me.Command4.Location = New System.Drawing.Point(22, 214)
        Me.Command4.TabIndex = 8
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.CausesValidation = True
        Me.Command4.Enabled = True
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.TabStop = True
        Me.Command4.Name = "Command4"
        Me.Command5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command5.Text = "Quit"
        Me.Command5.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command5.Size = New System.Drawing.Size(100, 34)
        Me.Command5.Location = New System.Drawing.Point(22, 86)
        Me.Command5.TabIndex = 7
        Me.Command5.BackColor = System.Drawing.SystemColors.Control
        Me.Command5.CausesValidation = True
        Me.Command5.Enabled = True
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.TabStop = True
        Me.Command5.Name = "Command5"
        Me.Command6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command6.Text = "Stop"
        Me.Command6.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command6.Size = New System.Drawing.Size(100, 34)
        Me.Command6.Location = New System.Drawing.Point(22, 150)
        Me.Command6.TabIndex = 6
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.CausesValidation = True
        Me.Command6.Enabled = True
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.TabStop = True
        Me.Command6.Name = "Command6"
        Me.Command10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command10.Text = "Basta"
        Me.Command10.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command10.Size = New System.Drawing.Size(100, 34)
        Me.Command10.Location = New System.Drawing.Point(148, 214)
        Me.Command10.TabIndex = 5
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.CausesValidation = True
        Me.Command10.Enabled = True
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.TabStop = True
        Me.Command10.Name = "Command10"
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.Text = "Arresto"
        Me.Command2.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command2.Size = New System.Drawing.Size(100, 34)
        Me.Command2.Location = New System.Drawing.Point(278, 214)
        Me.Command2.TabIndex = 4
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        Me.Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command3.Text = "Anschlag"
        Me.Command3.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command3.Size = New System.Drawing.Size(100, 34)
        Me.Command3.Location = New System.Drawing.Point(278, 150)
        Me.Command3.TabIndex = 3
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.CausesValidation = True
        Me.Command3.Enabled = True
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.TabStop = True
        Me.Command3.Name = "Command3"
        Me.Command7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command7.Text = "Pare"
        Me.Command7.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command7.Size = New System.Drawing.Size(100, 34)
        Me.Command7.Location = New System.Drawing.Point(148, 86)
        Me.Command7.TabIndex = 2
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.CausesValidation = True
        Me.Command7.Enabled = True
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.TabStop = True
        Me.Command7.Name = "Command7"
        Me.Command8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command8.Text = "Alto"
        Me.Command8.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command8.Size = New System.Drawing.Size(100, 34)
        Me.Command8.Location = New System.Drawing.Point(150, 150)
        Me.Command8.TabIndex = 1
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.CausesValidation = True
        Me.Command8.Enabled = True
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.TabStop = True
        Me.Command8.Name = "Command8"
        Me.Command9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command9.Text = "Batente"
        Me.Command9.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Command9.Size = New System.Drawing.Size(100, 34)
        Me.Command9.Location = New System.Drawing.Point(278, 86)
        Me.Command9.TabIndex = 0
        Me.Command9.BackColor = System.Drawing.SystemColors.Control
        Me.Command9.CausesValidation = True
        Me.Command9.Enabled = True
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.TabStop = True
        Me.Command9.Name = "Command9"
        Me.Label3.Text = "Others"
        Me.Label3.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        Me.Label3.Size = New System.Drawing.Size(100, 33)
        Me.Label3.Location = New System.Drawing.Point(278, 30)
        Me.Label3.TabIndex = 11
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        Me.Label2.Text = "Spanish"
        Me.Label2.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        Me.Label2.Size = New System.Drawing.Size(100, 33)
        Me.Label2.Location = New System.Drawing.Point(150, 30)
        Me.Label2.TabIndex = 10
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        Me.Label1.Text = "English"
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        Me.Label1.Size = New System.Drawing.Size(100, 33)
        Me.Label1.Location = New System.Drawing.Point(22, 30)
        Me.Label1.TabIndex = 9
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        Me.Controls.Add(Command4)
        Me.Controls.Add(Command5)
        Me.Controls.Add(Command6)
        Me.Controls.Add(Command10)
        Me.Controls.Add(Command2)
        Me.Controls.Add(Command3)
        Me.Controls.Add(Command7)
        Me.Controls.Add(Command8)
        Me.Controls.Add(Command9)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
    End Sub
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command7 As System.Windows.Forms.Button
    Public WithEvents Command10 As System.Windows.Forms.Button
    Public WithEvents Command8 As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Command3 As System.Windows.Forms.Button
End Class
