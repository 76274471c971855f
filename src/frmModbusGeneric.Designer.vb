<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModbusGeneric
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SlaveAddress = New System.Windows.Forms.TextBox()
        Me.RegisterAddress = New System.Windows.Forms.TextBox()
        Me.RegisterCount = New System.Windows.Forms.TextBox()
        Me.WriteValue = New System.Windows.Forms.TextBox()
        Me.FunctionCode = New System.Windows.Forms.ComboBox()
        Me.ReadButton = New System.Windows.Forms.Button()
        Me.WriteButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.RegistersListBox = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.Text = "Slave Address"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.Text = "Register"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.Text = "Count"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.Text = "Function"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.Text = "Value"
        '
        'SlaveAddress
        '
        Me.SlaveAddress.Location = New System.Drawing.Point(90, 8)
        Me.SlaveAddress.Name = "SlaveAddress"
        Me.SlaveAddress.Size = New System.Drawing.Size(60, 20)
        Me.SlaveAddress.TabIndex = 0
        Me.SlaveAddress.Text = "1"
        '
        'RegisterAddress
        '
        Me.RegisterAddress.Location = New System.Drawing.Point(90, 34)
        Me.RegisterAddress.Name = "RegisterAddress"
        Me.RegisterAddress.Size = New System.Drawing.Size(60, 20)
        Me.RegisterAddress.TabIndex = 1
        Me.RegisterAddress.Text = "0"
        '
        'RegisterCount
        '
        Me.RegisterCount.Location = New System.Drawing.Point(90, 60)
        Me.RegisterCount.Name = "RegisterCount"
        Me.RegisterCount.Size = New System.Drawing.Size(60, 20)
        Me.RegisterCount.TabIndex = 2
        Me.RegisterCount.Text = "1"
        '
        'FunctionCode
        '
        Me.FunctionCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FunctionCode.Items.AddRange(New Object() {"3 - Holding", "4 - Input"})
        Me.FunctionCode.Location = New System.Drawing.Point(90, 86)
        Me.FunctionCode.Name = "FunctionCode"
        Me.FunctionCode.Size = New System.Drawing.Size(90, 21)
        Me.FunctionCode.TabIndex = 3
        '
        'ReadButton
        '
        Me.ReadButton.Location = New System.Drawing.Point(90, 114)
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.Size = New System.Drawing.Size(90, 26)
        Me.ReadButton.TabIndex = 4
        Me.ReadButton.Text = "Read"
        Me.ReadButton.UseVisualStyleBackColor = True
        '
        'WriteValue
        '
        Me.WriteValue.Location = New System.Drawing.Point(90, 148)
        Me.WriteValue.Name = "WriteValue"
        Me.WriteValue.Size = New System.Drawing.Size(60, 20)
        Me.WriteValue.TabIndex = 5
        Me.WriteValue.Text = "0"
        '
        'WriteButton
        '
        Me.WriteButton.Location = New System.Drawing.Point(90, 174)
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.Size = New System.Drawing.Size(90, 26)
        Me.WriteButton.TabIndex = 6
        Me.WriteButton.Text = "Write (6)"
        Me.WriteButton.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(8, 210)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(38, 13)
        Me.StatusLabel.Text = "Ready"
        '
        'RegistersListBox
        '
        Me.RegistersListBox.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistersListBox.IntegralHeight = False
        Me.RegistersListBox.Location = New System.Drawing.Point(190, 8)
        Me.RegistersListBox.Name = "RegistersListBox"
        Me.RegistersListBox.Size = New System.Drawing.Size(200, 215)
        Me.RegistersListBox.TabIndex = 7
        '
        'frmModbusGeneric
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 232)
        Me.Controls.Add(Me.RegistersListBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.WriteButton)
        Me.Controls.Add(Me.WriteValue)
        Me.Controls.Add(Me.ReadButton)
        Me.Controls.Add(Me.FunctionCode)
        Me.Controls.Add(Me.RegisterCount)
        Me.Controls.Add(Me.RegisterAddress)
        Me.Controls.Add(Me.SlaveAddress)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmModbusGeneric"
        Me.Text = "Generic MODBUS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents SlaveAddress As TextBox
    Friend WithEvents RegisterAddress As TextBox
    Friend WithEvents RegisterCount As TextBox
    Friend WithEvents WriteValue As TextBox
    Friend WithEvents FunctionCode As ComboBox
    Friend WithEvents ReadButton As Button
    Friend WithEvents WriteButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents RegistersListBox As ListBox
End Class
