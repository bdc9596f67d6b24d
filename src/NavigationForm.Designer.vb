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
        Me.ThirteenForm1 = New CPSMeter.ThirteenForm()
        Me.ButtonBlue1 = New CPSMeter.ButtonBlue()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonGreen3 = New CPSMeter.ButtonGreen()
        Me.ButtonGreen2 = New CPSMeter.ButtonGreen()
        Me.ButtonGreen1 = New CPSMeter.ButtonGreen()
        Me.ThirteenForm1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = CPSMeter.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.ButtonBlue1)
        Me.ThirteenForm1.Controls.Add(Me.Label1)
        Me.ThirteenForm1.Controls.Add(Me.ButtonGreen3)
        Me.ThirteenForm1.Controls.Add(Me.ButtonGreen2)
        Me.ThirteenForm1.Controls.Add(Me.ButtonGreen1)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(397, 235)
        Me.ThirteenForm1.TabIndex = 1
        Me.ThirteenForm1.Text = "CPSMeter || 1.0"
        '
        'ButtonBlue1
        '
        Me.ButtonBlue1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBlue1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ButtonBlue1.Image = Nothing
        Me.ButtonBlue1.Location = New System.Drawing.Point(12, 200)
        Me.ButtonBlue1.Name = "ButtonBlue1"
        Me.ButtonBlue1.NoRounding = False
        Me.ButtonBlue1.Size = New System.Drawing.Size(95, 23)
        Me.ButtonBlue1.TabIndex = 6
        Me.ButtonBlue1.Text = "Close App"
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
        'ButtonGreen3
        '
        Me.ButtonGreen3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGreen3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ButtonGreen3.Image = Nothing
        Me.ButtonGreen3.Location = New System.Drawing.Point(300, 103)
        Me.ButtonGreen3.Name = "ButtonGreen3"
        Me.ButtonGreen3.NoRounding = False
        Me.ButtonGreen3.Size = New System.Drawing.Size(83, 31)
        Me.ButtonGreen3.TabIndex = 4
        Me.ButtonGreen3.Text = "15 sec"
        '
        'ButtonGreen2
        '
        Me.ButtonGreen2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGreen2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ButtonGreen2.Image = Nothing
        Me.ButtonGreen2.Location = New System.Drawing.Point(144, 103)
        Me.ButtonGreen2.Name = "ButtonGreen2"
        Me.ButtonGreen2.NoRounding = False
        Me.ButtonGreen2.Size = New System.Drawing.Size(70, 31)
        Me.ButtonGreen2.TabIndex = 3
        Me.ButtonGreen2.Text = "10 sec"
        '
        'ButtonGreen1
        '
        Me.ButtonGreen1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGreen1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ButtonGreen1.Image = Nothing
        Me.ButtonGreen1.Location = New System.Drawing.Point(12, 103)
        Me.ButtonGreen1.Name = "ButtonGreen1"
        Me.ButtonGreen1.NoRounding = False
        Me.ButtonGreen1.Size = New System.Drawing.Size(70, 31)
        Me.ButtonGreen1.TabIndex = 2
        Me.ButtonGreen1.Text = "5 sec"
        '
        'NavigationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 235)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NavigationForm"
        Me.Text = "nav"
        Me.ThirteenForm1.ResumeLayout(False)
        Me.ThirteenForm1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonGreen3 As ButtonGreen
    Friend WithEvents ThirteenForm1 As ThirteenForm
    Friend WithEvents ButtonBlue1 As ButtonBlue
    Friend WithEvents ButtonGreen2 As ButtonGreen
    Friend WithEvents ButtonGreen1 As ButtonGreen

End Class
