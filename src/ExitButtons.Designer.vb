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
        Me.ExitButton = New System.Windows.Forms.Button
        Me.QuitButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.BastaButton = New System.Windows.Forms.Button
        Me.ArrestoButton = New System.Windows.Forms.Button
        Me.AnschlagButton = New System.Windows.Forms.Button
        Me.PareButton = New System.Windows.Forms.Button
        Me.AltoButton = New System.Windows.Forms.Button
        Me.BatenteButton = New System.Windows.Forms.Button
        Me.OthersLabel = New System.Windows.Forms.Label
        Me.SpanishLabel = New System.Windows.Forms.Label
        Me.EnglishLabel = New System.Windows.Forms.Label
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
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.ExitButton.Size = New System.Drawing.Size(100, 34)
        Me.ExitButton.Location = New System.Drawing.Point(22, 214)
        Me.ExitButton.TabIndex = 8
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.CausesValidation = True
        Me.ExitButton.Enabled = True
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExitButton.TabStop = True
        Me.ExitButton.Name = "ExitButton"
        Me.QuitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QuitButton.Text = "Quit"
        Me.QuitButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.QuitButton.Size = New System.Drawing.Size(100, 34)
        Me.QuitButton.Location = New System.Drawing.Point(22, 86)
        Me.QuitButton.TabIndex = 7
        Me.QuitButton.BackColor = System.Drawing.SystemColors.Control
        Me.QuitButton.CausesValidation = True
        Me.QuitButton.Enabled = True
        Me.QuitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QuitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.QuitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QuitButton.TabStop = True
        Me.QuitButton.Name = "QuitButton"
        Me.StopButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StopButton.Text = "Stop"
        Me.StopButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.StopButton.Size = New System.Drawing.Size(100, 34)
        Me.StopButton.Location = New System.Drawing.Point(22, 150)
        Me.StopButton.TabIndex = 6
        Me.StopButton.BackColor = System.Drawing.SystemColors.Control
        Me.StopButton.CausesValidation = True
        Me.StopButton.Enabled = True
        Me.StopButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StopButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.StopButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StopButton.TabStop = True
        Me.StopButton.Name = "StopButton"
        Me.BastaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BastaButton.Text = "Basta"
        Me.BastaButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.BastaButton.Size = New System.Drawing.Size(100, 34)
        Me.BastaButton.Location = New System.Drawing.Point(148, 214)
        Me.BastaButton.TabIndex = 5
        Me.BastaButton.BackColor = System.Drawing.SystemColors.Control
        Me.BastaButton.CausesValidation = True
        Me.BastaButton.Enabled = True
        Me.BastaButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BastaButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BastaButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BastaButton.TabStop = True
        Me.BastaButton.Name = "BastaButton"
        Me.ArrestoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArrestoButton.Text = "Arresto"
        Me.ArrestoButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.ArrestoButton.Size = New System.Drawing.Size(100, 34)
        Me.ArrestoButton.Location = New System.Drawing.Point(278, 214)
        Me.ArrestoButton.TabIndex = 4
        Me.ArrestoButton.BackColor = System.Drawing.SystemColors.Control
        Me.ArrestoButton.CausesValidation = True
        Me.ArrestoButton.Enabled = True
        Me.ArrestoButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ArrestoButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ArrestoButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ArrestoButton.TabStop = True
        Me.ArrestoButton.Name = "ArrestoButton"
        Me.AnschlagButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AnschlagButton.Text = "Anschlag"
        Me.AnschlagButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.AnschlagButton.Size = New System.Drawing.Size(100, 34)
        Me.AnschlagButton.Location = New System.Drawing.Point(278, 150)
        Me.AnschlagButton.TabIndex = 3
        Me.AnschlagButton.BackColor = System.Drawing.SystemColors.Control
        Me.AnschlagButton.CausesValidation = True
        Me.AnschlagButton.Enabled = True
        Me.AnschlagButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AnschlagButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AnschlagButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AnschlagButton.TabStop = True
        Me.AnschlagButton.Name = "AnschlagButton"
        Me.PareButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PareButton.Text = "Pare"
        Me.PareButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.PareButton.Size = New System.Drawing.Size(100, 34)
        Me.PareButton.Location = New System.Drawing.Point(148, 86)
        Me.PareButton.TabIndex = 2
        Me.PareButton.BackColor = System.Drawing.SystemColors.Control
        Me.PareButton.CausesValidation = True
        Me.PareButton.Enabled = True
        Me.PareButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PareButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PareButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PareButton.TabStop = True
        Me.PareButton.Name = "PareButton"
        Me.AltoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AltoButton.Text = "Alto"
        Me.AltoButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.AltoButton.Size = New System.Drawing.Size(100, 34)
        Me.AltoButton.Location = New System.Drawing.Point(150, 150)
        Me.AltoButton.TabIndex = 1
        Me.AltoButton.BackColor = System.Drawing.SystemColors.Control
        Me.AltoButton.CausesValidation = True
        Me.AltoButton.Enabled = True
        Me.AltoButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AltoButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.AltoButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltoButton.TabStop = True
        Me.AltoButton.Name = "AltoButton"
        Me.BatenteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BatenteButton.Text = "Batente"
        Me.BatenteButton.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.BatenteButton.Size = New System.Drawing.Size(100, 34)
        Me.BatenteButton.Location = New System.Drawing.Point(278, 86)
        Me.BatenteButton.TabIndex = 0
        Me.BatenteButton.BackColor = System.Drawing.SystemColors.Control
        Me.BatenteButton.CausesValidation = True
        Me.BatenteButton.Enabled = True
        Me.BatenteButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatenteButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BatenteButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BatenteButton.TabStop = True
        Me.BatenteButton.Name = "BatenteButton"
        Me.OthersLabel.Text = "Others"
        Me.OthersLabel.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        Me.OthersLabel.Size = New System.Drawing.Size(100, 33)
        Me.OthersLabel.Location = New System.Drawing.Point(278, 30)
        Me.OthersLabel.TabIndex = 11
        Me.OthersLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.OthersLabel.BackColor = System.Drawing.Color.Transparent
        Me.OthersLabel.Enabled = True
        Me.OthersLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OthersLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OthersLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OthersLabel.UseMnemonic = True
        Me.OthersLabel.Visible = True
        Me.OthersLabel.AutoSize = False
        Me.OthersLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OthersLabel.Name = "OthersLabel"
        Me.SpanishLabel.Text = "Spanish"
        Me.SpanishLabel.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        Me.SpanishLabel.Size = New System.Drawing.Size(100, 33)
        Me.SpanishLabel.Location = New System.Drawing.Point(150, 30)
        Me.SpanishLabel.TabIndex = 10
        Me.SpanishLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SpanishLabel.BackColor = System.Drawing.Color.Transparent
        Me.SpanishLabel.Enabled = True
        Me.SpanishLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SpanishLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SpanishLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SpanishLabel.UseMnemonic = True
        Me.SpanishLabel.Visible = True
        Me.SpanishLabel.AutoSize = False
        Me.SpanishLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpanishLabel.Name = "SpanishLabel"
        Me.EnglishLabel.Text = "English"
        Me.EnglishLabel.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
        Me.EnglishLabel.Size = New System.Drawing.Size(100, 33)
        Me.EnglishLabel.Location = New System.Drawing.Point(22, 30)
        Me.EnglishLabel.TabIndex = 9
        Me.EnglishLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.EnglishLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnglishLabel.Enabled = True
        Me.EnglishLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnglishLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnglishLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnglishLabel.UseMnemonic = True
        Me.EnglishLabel.Visible = True
        Me.EnglishLabel.AutoSize = False
        Me.EnglishLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EnglishLabel.Name = "EnglishLabel"
        Me.Controls.Add(ExitButton)
        Me.Controls.Add(QuitButton)
        Me.Controls.Add(StopButton)
        Me.Controls.Add(BastaButton)
        Me.Controls.Add(ArrestoButton)
        Me.Controls.Add(AnschlagButton)
        Me.Controls.Add(PareButton)
        Me.Controls.Add(AltoButton)
        Me.Controls.Add(BatenteButton)
        Me.Controls.Add(OthersLabel)
        Me.Controls.Add(SpanishLabel)
        Me.Controls.Add(EnglishLabel)
    End Sub
    Public WithEvents ArrestoButton As System.Windows.Forms.Button
    Public WithEvents PareButton As System.Windows.Forms.Button
    Public WithEvents BastaButton As System.Windows.Forms.Button
    Public WithEvents AltoButton As System.Windows.Forms.Button
    Public WithEvents StopButton As System.Windows.Forms.Button
    Public WithEvents BatenteButton As System.Windows.Forms.Button
    Public WithEvents OthersLabel As System.Windows.Forms.Label
    Public WithEvents SpanishLabel As System.Windows.Forms.Label
    Public WithEvents EnglishLabel As System.Windows.Forms.Label
    Public WithEvents QuitButton As System.Windows.Forms.Button
    Public WithEvents ExitButton As System.Windows.Forms.Button
    Public WithEvents AnschlagButton As System.Windows.Forms.Button
End Class
