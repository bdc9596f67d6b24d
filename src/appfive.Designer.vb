<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class appfive
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appfive))
        Me.RoundTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ContentPanel = New CPSMeter.ThirteenForm()
        Me.StartButton = New CPSMeter.ThirteenButton()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.CpsLabel = New System.Windows.Forms.Label()
        Me.ClicksLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReturnButton = New CPSMeter.ButtonBlue()
        Me.ClickButton = New CPSMeter.ButtonGreen()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RoundTimer
        '
        Me.RoundTimer.Interval = 1000
        '
        'ContentPanel
        '
        Me.ContentPanel.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ContentPanel.ColorScheme = CPSMeter.ThirteenForm.ColorSchemes.Dark
        Me.ContentPanel.Controls.Add(Me.Label8)
        Me.ContentPanel.Controls.Add(Me.StartButton)
        Me.ContentPanel.Controls.Add(Me.TimeLabel)
        Me.ContentPanel.Controls.Add(Me.CpsLabel)
        Me.ContentPanel.Controls.Add(Me.ClicksLabel)
        Me.ContentPanel.Controls.Add(Me.Label4)
        Me.ContentPanel.Controls.Add(Me.ReturnButton)
        Me.ContentPanel.Controls.Add(Me.ClickButton)
        Me.ContentPanel.Controls.Add(Me.Label3)
        Me.ContentPanel.Controls.Add(Me.Label2)
        Me.ContentPanel.Controls.Add(Me.Label1)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.ContentPanel.ForeColor = System.Drawing.Color.White
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(464, 378)
        Me.ContentPanel.TabIndex = 1
        Me.ContentPanel.Text = "CPSMeter | DraveRix"
        '
        'StartButton
        '
        Me.StartButton.AccentColor = System.Drawing.Color.DodgerBlue
        Me.StartButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.StartButton.ColorScheme = CPSMeter.ThirteenButton.ColorSchemes.Dark
        Me.StartButton.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        Me.StartButton.ForeColor = System.Drawing.Color.White
        Me.StartButton.Location = New System.Drawing.Point(150, 189)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(160, 58)
        Me.StartButton.TabIndex = 22
        Me.StartButton.Text = "Click here to start!"
        Me.StartButton.UseVisualStyleBackColor = False
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.ForeColor = System.Drawing.Color.White
        Me.TimeLabel.Location = New System.Drawing.Point(429, 96)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(19, 23)
        Me.TimeLabel.TabIndex = 21
        Me.TimeLabel.Text = "0"
        '
        'CpsLabel
        '
        Me.CpsLabel.AutoSize = True
        Me.CpsLabel.ForeColor = System.Drawing.Color.White
        Me.CpsLabel.Location = New System.Drawing.Point(73, 96)
        Me.CpsLabel.Name = "CpsLabel"
        Me.CpsLabel.Size = New System.Drawing.Size(19, 23)
        Me.CpsLabel.TabIndex = 20
        Me.CpsLabel.Text = "0"
        '
        'ClicksLabel
        '
        Me.ClicksLabel.AutoSize = True
        Me.ClicksLabel.ForeColor = System.Drawing.Color.White
        Me.ClicksLabel.Location = New System.Drawing.Point(243, 96)
        Me.ClicksLabel.Name = "ClicksLabel"
        Me.ClicksLabel.Size = New System.Drawing.Size(19, 23)
        Me.ClicksLabel.TabIndex = 19
        Me.ClicksLabel.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(181, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 23)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Clicks:"
        '
        'ReturnButton
        '
        Me.ReturnButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReturnButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ReturnButton.Image = Nothing
        Me.ReturnButton.Location = New System.Drawing.Point(23, 332)
        Me.ReturnButton.Name = "ReturnButton"
        Me.ReturnButton.NoRounding = False
        Me.ReturnButton.Size = New System.Drawing.Size(90, 23)
        Me.ReturnButton.TabIndex = 17
        Me.ReturnButton.Text = "Return"
        '
        'ClickButton
        '
        Me.ClickButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClickButton.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ClickButton.Image = Nothing
        Me.ClickButton.Location = New System.Drawing.Point(150, 189)
        Me.ClickButton.Name = "ClickButton"
        Me.ClickButton.NoRounding = False
        Me.ClickButton.Size = New System.Drawing.Size(160, 58)
        Me.ClickButton.TabIndex = 16
        Me.ClickButton.TabStop = False
        Me.ClickButton.Text = "CLICK HERE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(326, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 23)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Time (sec)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(184, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 23)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "RESULTS:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(19, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 23)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "CPS: "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(342, 332)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 23)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "draverix.example"
        '
        'appfive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 378)
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "appfive"
        Me.Text = "Form1"
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RoundTimer As System.Windows.Forms.Timer
    Friend WithEvents StartButton As CPSMeter.ThirteenButton
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents CpsLabel As System.Windows.Forms.Label
    Friend WithEvents ClicksLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ClickButton As CPSMeter.ButtonGreen
    Friend WithEvents ReturnButton As CPSMeter.ButtonBlue
    Friend WithEvents ContentPanel As CPSMeter.ThirteenForm
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
