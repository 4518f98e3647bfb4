<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BluetoothForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BluetoothForm))
        Me.ButtonDiscover = New System.Windows.Forms.Button()
        Me.ListViewDevices = New System.Windows.Forms.ListView()
        Me.ColumnHeaderAddress = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderDevice = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderCH = New System.Windows.Forms.ColumnHeader()
        Me.ComboBoxCH = New System.Windows.Forms.ComboBox()
        Me.ButtonConnect = New System.Windows.Forms.Button()
        Me.Resizer1 = New LogicNP.ShellObjects.Resizer(Me.components)
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonDiscover
        '
        Me.ButtonDiscover.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDiscover.Location = New System.Drawing.Point(12, 12)
        Me.ButtonDiscover.Name = "ButtonDiscover"
        Me.ButtonDiscover.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDiscover.TabIndex = 0
        Me.ButtonDiscover.Text = "Discover"
        Me.ButtonDiscover.UseVisualStyleBackColor = False
        '
        'ListViewDevices
        '
        Me.ListViewDevices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderAddress, Me.ColumnHeaderDevice, Me.ColumnHeaderCH})
        Me.ListViewDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewDevices.FullRowSelect = True
        Me.ListViewDevices.GridLines = True
        Me.ListViewDevices.Location = New System.Drawing.Point(12, 41)
        Me.ListViewDevices.MultiSelect = False
        Me.ListViewDevices.Name = "ListViewDevices"
        Me.ListViewDevices.Size = New System.Drawing.Size(501, 168)
        Me.ListViewDevices.TabIndex = 1
        Me.ListViewDevices.UseCompatibleStateImageBehavior = False
        Me.ListViewDevices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderAddress
        '
        Me.ColumnHeaderAddress.Text = "Device Address"
        Me.ColumnHeaderAddress.Width = 164
        '
        'ColumnHeaderDevice
        '
        Me.ColumnHeaderDevice.Text = "Device Name"
        Me.ColumnHeaderDevice.Width = 199
        '
        'ColumnHeaderCH
        '
        Me.ColumnHeaderCH.Text = "Channel"
        Me.ColumnHeaderCH.Width = 134
        '
        'ComboBoxCH
        '
        Me.ComboBoxCH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCH.FormattingEnabled = True
        Me.ComboBoxCH.ItemHeight = 18
        Me.ComboBoxCH.Items.AddRange(New Object() {"CH 1", "CH 2", "CH 3", "CH 4", "CH 5", "CH 6"})
        Me.ComboBoxCH.Location = New System.Drawing.Point(363, 12)
        Me.ComboBoxCH.Name = "ComboBoxCH"
        Me.ComboBoxCH.Size = New System.Drawing.Size(106, 26)
        Me.ComboBoxCH.TabIndex = 2
        Me.ComboBoxCH.Visible = False
        '
        'ButtonConnect
        '
        Me.ButtonConnect.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonConnect.Enabled = False
        Me.ButtonConnect.Location = New System.Drawing.Point(112, 12)
        Me.ButtonConnect.Name = "ButtonConnect"
        Me.ButtonConnect.Size = New System.Drawing.Size(97, 23)
        Me.ButtonConnect.TabIndex = 3
        Me.ButtonConnect.Text = "Connect Devices"
        Me.ButtonConnect.UseVisualStyleBackColor = False
        '
        'Resizer1
        '
        Me.Resizer1.DesignTimeResolution = New System.Drawing.Size(1600, 900)
        Me.Resizer1.HostControl = Me
        Me.Resizer1.HostControlStartSize = New System.Drawing.Size(516, 221)
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.BackColor = System.Drawing.Color.Transparent
        Me.LabelInfo.Location = New System.Drawing.Point(225, 17)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(0, 13)
        Me.LabelInfo.TabIndex = 5
        '
        'BluetoothForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Windowsbackground
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(516, 221)
        Me.Controls.Add(Me.ListViewDevices)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.ButtonConnect)
        Me.Controls.Add(Me.ComboBoxCH)
        Me.Controls.Add(Me.ButtonDiscover)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BluetoothForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bluetooth Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonDiscover As System.Windows.Forms.Button
    Friend WithEvents ListViewDevices As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderDevice As System.Windows.Forms.ColumnHeader
    Friend WithEvents ComboBoxCH As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnHeaderAddress As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderCH As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonConnect As System.Windows.Forms.Button
    Friend WithEvents Resizer1 As LogicNP.ShellObjects.Resizer
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
End Class
