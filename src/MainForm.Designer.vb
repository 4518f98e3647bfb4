<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Me.ButtonBluetooth = New System.Windows.Forms.Button()
        Me.ButtonSettings = New System.Windows.Forms.Button()
        Me.LEDCH1 = New System.Windows.Forms.Label()
        Me.LEDCH2 = New System.Windows.Forms.Label()
        Me.LEDCH3 = New System.Windows.Forms.Label()
        Me.LEDCH4 = New System.Windows.Forms.Label()
        Me.LEDCH5 = New System.Windows.Forms.Label()
        Me.LEDCH6 = New System.Windows.Forms.Label()
        Me.LEDMIC = New System.Windows.Forms.Label()
        Me.RadioButtonCH1 = New System.Windows.Forms.RadioButton()
        Me.LabelSampleRate = New System.Windows.Forms.Label()
        Me.Timer_Master = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ButtonBluetooth
        '
        Me.ButtonBluetooth.Location = New System.Drawing.Point(12, 12)
        Me.ButtonBluetooth.Name = "ButtonBluetooth"
        Me.ButtonBluetooth.Size = New System.Drawing.Size(110, 23)
        Me.ButtonBluetooth.TabIndex = 0
        Me.ButtonBluetooth.Text = "Bluetooth Setup"
        Me.ButtonBluetooth.UseVisualStyleBackColor = True
        '
        'ButtonSettings
        '
        Me.ButtonSettings.Location = New System.Drawing.Point(128, 12)
        Me.ButtonSettings.Name = "ButtonSettings"
        Me.ButtonSettings.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSettings.TabIndex = 1
        Me.ButtonSettings.Text = "Settings"
        Me.ButtonSettings.UseVisualStyleBackColor = True
        '
        'LEDCH1
        '
        Me.LEDCH1.BackColor = System.Drawing.Color.DimGray
        Me.LEDCH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDCH1.ForeColor = System.Drawing.Color.White
        Me.LEDCH1.Location = New System.Drawing.Point(12, 50)
        Me.LEDCH1.Name = "LEDCH1"
        Me.LEDCH1.Size = New System.Drawing.Size(50, 50)
        Me.LEDCH1.TabIndex = 2
        Me.LEDCH1.Text = "CH 1"
        Me.LEDCH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LEDCH2
        '
        Me.LEDCH2.BackColor = System.Drawing.Color.DimGray
        Me.LEDCH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDCH2.ForeColor = System.Drawing.Color.White
        Me.LEDCH2.Location = New System.Drawing.Point(68, 50)
        Me.LEDCH2.Name = "LEDCH2"
        Me.LEDCH2.Size = New System.Drawing.Size(50, 50)
        Me.LEDCH2.TabIndex = 3
        Me.LEDCH2.Text = "CH 2"
        Me.LEDCH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LEDCH3
        '
        Me.LEDCH3.BackColor = System.Drawing.Color.DimGray
        Me.LEDCH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDCH3.ForeColor = System.Drawing.Color.White
        Me.LEDCH3.Location = New System.Drawing.Point(124, 50)
        Me.LEDCH3.Name = "LEDCH3"
        Me.LEDCH3.Size = New System.Drawing.Size(50, 50)
        Me.LEDCH3.TabIndex = 4
        Me.LEDCH3.Text = "CH 3"
        Me.LEDCH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LEDCH4
        '
        Me.LEDCH4.BackColor = System.Drawing.Color.DimGray
        Me.LEDCH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDCH4.ForeColor = System.Drawing.Color.White
        Me.LEDCH4.Location = New System.Drawing.Point(180, 50)
        Me.LEDCH4.Name = "LEDCH4"
        Me.LEDCH4.Size = New System.Drawing.Size(50, 50)
        Me.LEDCH4.TabIndex = 5
        Me.LEDCH4.Text = "CH 4"
        Me.LEDCH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LEDCH5
        '
        Me.LEDCH5.BackColor = System.Drawing.Color.DimGray
        Me.LEDCH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDCH5.ForeColor = System.Drawing.Color.White
        Me.LEDCH5.Location = New System.Drawing.Point(236, 50)
        Me.LEDCH5.Name = "LEDCH5"
        Me.LEDCH5.Size = New System.Drawing.Size(50, 50)
        Me.LEDCH5.TabIndex = 6
        Me.LEDCH5.Text = "CH 5"
        Me.LEDCH5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LEDCH6
        '
        Me.LEDCH6.BackColor = System.Drawing.Color.DimGray
        Me.LEDCH6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDCH6.ForeColor = System.Drawing.Color.White
        Me.LEDCH6.Location = New System.Drawing.Point(292, 50)
        Me.LEDCH6.Name = "LEDCH6"
        Me.LEDCH6.Size = New System.Drawing.Size(50, 50)
        Me.LEDCH6.TabIndex = 7
        Me.LEDCH6.Text = "CH 6"
        Me.LEDCH6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LEDMIC
        '
        Me.LEDMIC.BackColor = System.Drawing.Color.DimGray
        Me.LEDMIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEDMIC.ForeColor = System.Drawing.Color.White
        Me.LEDMIC.Location = New System.Drawing.Point(348, 50)
        Me.LEDMIC.Name = "LEDMIC"
        Me.LEDMIC.Size = New System.Drawing.Size(50, 50)
        Me.LEDMIC.TabIndex = 8
        Me.LEDMIC.Text = "MIC"
        Me.LEDMIC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButtonCH1
        '
        Me.RadioButtonCH1.AutoSize = True
        Me.RadioButtonCH1.Location = New System.Drawing.Point(12, 112)
        Me.RadioButtonCH1.Name = "RadioButtonCH1"
        Me.RadioButtonCH1.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonCH1.TabIndex = 9
        Me.RadioButtonCH1.Text = "CH 1"
        Me.RadioButtonCH1.UseVisualStyleBackColor = True
        '
        'LabelSampleRate
        '
        Me.LabelSampleRate.AutoSize = True
        Me.LabelSampleRate.Location = New System.Drawing.Point(348, 114)
        Me.LabelSampleRate.Name = "LabelSampleRate"
        Me.LabelSampleRate.Size = New System.Drawing.Size(38, 13)
        Me.LabelSampleRate.TabIndex = 10
        Me.LabelSampleRate.Text = "100ms"
        '
        'Timer_Master
        '
        Me.Timer_Master.Interval = 100
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 141)
        Me.Controls.Add(Me.LabelSampleRate)
        Me.Controls.Add(Me.RadioButtonCH1)
        Me.Controls.Add(Me.LEDMIC)
        Me.Controls.Add(Me.LEDCH6)
        Me.Controls.Add(Me.LEDCH5)
        Me.Controls.Add(Me.LEDCH4)
        Me.Controls.Add(Me.LEDCH3)
        Me.Controls.Add(Me.LEDCH2)
        Me.Controls.Add(Me.LEDCH1)
        Me.Controls.Add(Me.ButtonSettings)
        Me.Controls.Add(Me.ButtonBluetooth)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZaltaNix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonBluetooth As System.Windows.Forms.Button
    Friend WithEvents ButtonSettings As System.Windows.Forms.Button
    Friend WithEvents LEDCH1 As System.Windows.Forms.Label
    Friend WithEvents LEDCH2 As System.Windows.Forms.Label
    Friend WithEvents LEDCH3 As System.Windows.Forms.Label
    Friend WithEvents LEDCH4 As System.Windows.Forms.Label
    Friend WithEvents LEDCH5 As System.Windows.Forms.Label
    Friend WithEvents LEDCH6 As System.Windows.Forms.Label
    Friend WithEvents LEDMIC As System.Windows.Forms.Label
    Friend WithEvents RadioButtonCH1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSampleRate As System.Windows.Forms.Label
    Friend WithEvents Timer_Master As System.Windows.Forms.Timer
End Class
