<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavigationForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationForm))
        Me.ContentPanel = New CPSMeter.ThirteenForm()
        Me.CloseAppButton = New CPSMeter.ButtonBlue()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FifteenSecondsButton = New CPSMeter.ButtonGreen()
        Me.TenSecondsButton = New CPSMeter.ButtonGreen()
        Me.FiveSecondsButton = New CPSMeter.ButtonGreen()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContentPanel
        '
        Me.ContentPanel.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ContentPanel.ColorScheme = CPSMeter.ThirteenForm.ColorSchemes.Dark
        Me.ContentPanel.Controls.Add(Me.CloseAppButton)
        Me.ContentPanel.Controls.Add(Me.Label1)
        Me.ContentPanel.Controls.Add(Me.FifteenSecondsButton)
        Me.ContentPanel.Controls.Add(Me.TenSecondsButton)
        Me.ContentPanel.Controls.Add(Me.FiveSecondsButton)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ContentPanel.ForeColor = System.Drawing.Color.White
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(397, 235)
        Me.ContentPanel.TabIndex = 1
        Me.ContentPanel.Text = "CPSMeter || 1.0"
        '
        'CloseAppButton
        '
        Me.CloseAppButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseAppButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.CloseAppButton.Image = Nothing
        Me.CloseAppButton.Location = New System.Drawing.Point(12, 200)
        Me.CloseAppButton.Name = "CloseAppButton"
        Me.CloseAppButton.NoRounding = False
        Me.CloseAppButton.Size = New System.Drawing.Size(95, 23)
        Me.CloseAppButton.TabIndex = 6
        Me.CloseAppButton.Text = "Close App"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(268, 203)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "developer.example"
        '
        'FifteenSecondsButton
        '
        Me.FifteenSecondsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FifteenSecondsButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FifteenSecondsButton.Image = Nothing
        Me.FifteenSecondsButton.Location = New System.Drawing.Point(300, 103)
        Me.FifteenSecondsButton.Name = "FifteenSecondsButton"
        Me.FifteenSecondsButton.NoRounding = False
        Me.FifteenSecondsButton.Size = New System.Drawing.Size(83, 31)
        Me.FifteenSecondsButton.TabIndex = 4
        Me.FifteenSecondsButton.Text = "15 sec"
        '
        'TenSecondsButton
        '
        Me.TenSecondsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TenSecondsButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TenSecondsButton.Image = Nothing
        Me.TenSecondsButton.Location = New System.Drawing.Point(144, 103)
        Me.TenSecondsButton.Name = "TenSecondsButton"
        Me.TenSecondsButton.NoRounding = False
        Me.TenSecondsButton.Size = New System.Drawing.Size(70, 31)
        Me.TenSecondsButton.TabIndex = 3
        Me.TenSecondsButton.Text = "10 sec"
        '
        'FiveSecondsButton
        '
        Me.FiveSecondsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FiveSecondsButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FiveSecondsButton.Image = Nothing
        Me.FiveSecondsButton.Location = New System.Drawing.Point(12, 103)
        Me.FiveSecondsButton.Name = "FiveSecondsButton"
        Me.FiveSecondsButton.NoRounding = False
        Me.FiveSecondsButton.Size = New System.Drawing.Size(70, 31)
        Me.FiveSecondsButton.TabIndex = 2
        Me.FiveSecondsButton.Text = "5 sec"
        '
        'NavigationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 235)
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NavigationForm"
        Me.Text = "nav"
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FifteenSecondsButton As ButtonGreen
    Friend WithEvents ContentPanel As ThirteenForm
    Friend WithEvents CloseAppButton As ButtonBlue
    Friend WithEvents TenSecondsButton As ButtonGreen
    Friend WithEvents FiveSecondsButton As ButtonGreen

End Class
