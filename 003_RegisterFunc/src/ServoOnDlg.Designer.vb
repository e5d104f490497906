Partial Class ServoOnDlg
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents checkBox_UAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_ZAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_YAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_XAxis As System.Windows.Forms.CheckBox
    Public WithEvents btn_Cancel As System.Windows.Forms.Button
    Public WithEvents btn_Ok As System.Windows.Forms.Button
    Public WithEvents combo_UAxis As System.Windows.Forms.ComboBox
    Public WithEvents combo_ZAxis As System.Windows.Forms.ComboBox
    Public WithEvents combo_YAxis As System.Windows.Forms.ComboBox
    Public WithEvents combo_XAxis As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.btn_Ok = New System.Windows.Forms.Button
        Me.combo_UAxis = New System.Windows.Forms.ComboBox
        Me.combo_ZAxis = New System.Windows.Forms.ComboBox
        Me.combo_YAxis = New System.Windows.Forms.ComboBox
        Me.combo_XAxis = New System.Windows.Forms.ComboBox
        Me.checkBox_UAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_ZAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_YAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_XAxis = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Cancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Cancel.Location = New System.Drawing.Point(224, 154)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Cancel.Size = New System.Drawing.Size(64, 25)
        Me.btn_Cancel.TabIndex = 12
        Me.btn_Cancel.Text = "Cancel"
        '
        'btn_Ok
        '
        Me.btn_Ok.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Ok.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Ok.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Ok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Ok.Location = New System.Drawing.Point(224, 106)
        Me.btn_Ok.Name = "btn_Ok"
        Me.btn_Ok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Ok.Size = New System.Drawing.Size(64, 25)
        Me.btn_Ok.TabIndex = 11
        Me.btn_Ok.Text = "OK"
        '
        'combo_UAxis
        '
        Me.combo_UAxis.BackColor = System.Drawing.SystemColors.Window
        Me.combo_UAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.combo_UAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_UAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combo_UAxis.Items.AddRange(New Object() {"1 (high)", "0 (low)"})
        Me.combo_UAxis.Location = New System.Drawing.Point(128, 183)
        Me.combo_UAxis.Name = "combo_UAxis"
        Me.combo_UAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combo_UAxis.Size = New System.Drawing.Size(65, 22)
        Me.combo_UAxis.TabIndex = 8
        Me.combo_UAxis.Text = "1 (high)"
        '
        'combo_ZAxis
        '
        Me.combo_ZAxis.BackColor = System.Drawing.SystemColors.Window
        Me.combo_ZAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.combo_ZAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_ZAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combo_ZAxis.Items.AddRange(New Object() {"1 (high)", "0 (low)"})
        Me.combo_ZAxis.Location = New System.Drawing.Point(128, 153)
        Me.combo_ZAxis.Name = "combo_ZAxis"
        Me.combo_ZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combo_ZAxis.Size = New System.Drawing.Size(65, 22)
        Me.combo_ZAxis.TabIndex = 7
        Me.combo_ZAxis.Text = "1 (high)"
        '
        'combo_YAxis
        '
        Me.combo_YAxis.BackColor = System.Drawing.SystemColors.Window
        Me.combo_YAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.combo_YAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_YAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combo_YAxis.Items.AddRange(New Object() {"1 (high)", "0 (low)"})
        Me.combo_YAxis.Location = New System.Drawing.Point(128, 122)
        Me.combo_YAxis.Name = "combo_YAxis"
        Me.combo_YAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combo_YAxis.Size = New System.Drawing.Size(65, 22)
        Me.combo_YAxis.TabIndex = 6
        Me.combo_YAxis.Text = "1 (high)"
        '
        'combo_XAxis
        '
        Me.combo_XAxis.BackColor = System.Drawing.SystemColors.Window
        Me.combo_XAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.combo_XAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_XAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combo_XAxis.Items.AddRange(New Object() {"1 (high)", "0 (low)"})
        Me.combo_XAxis.Location = New System.Drawing.Point(128, 90)
        Me.combo_XAxis.Name = "combo_XAxis"
        Me.combo_XAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combo_XAxis.Size = New System.Drawing.Size(65, 22)
        Me.combo_XAxis.TabIndex = 5
        Me.combo_XAxis.Text = "1 (high)"
        '
        'checkBox_UAxis
        '
        Me.checkBox_UAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_UAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_UAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_UAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_UAxis.Location = New System.Drawing.Point(41, 183)
        Me.checkBox_UAxis.Name = "checkBox_UAxis"
        Me.checkBox_UAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_UAxis.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_UAxis.TabIndex = 4
        Me.checkBox_UAxis.Text = "U axis"
        '
        'checkBox_ZAxis
        '
        Me.checkBox_ZAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_ZAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_ZAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_ZAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_ZAxis.Location = New System.Drawing.Point(41, 153)
        Me.checkBox_ZAxis.Name = "checkBox_ZAxis"
        Me.checkBox_ZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_ZAxis.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_ZAxis.TabIndex = 3
        Me.checkBox_ZAxis.Text = "Z axis"
        '
        'checkBox_YAxis
        '
        Me.checkBox_YAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_YAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_YAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_YAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_YAxis.Location = New System.Drawing.Point(41, 122)
        Me.checkBox_YAxis.Name = "checkBox_YAxis"
        Me.checkBox_YAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_YAxis.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_YAxis.TabIndex = 2
        Me.checkBox_YAxis.Text = "Y axis"
        '
        'checkBox_XAxis
        '
        Me.checkBox_XAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_XAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_XAxis.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_XAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_XAxis.Location = New System.Drawing.Point(41, 90)
        Me.checkBox_XAxis.Name = "checkBox_XAxis"
        Me.checkBox_XAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_XAxis.Size = New System.Drawing.Size(57, 16)
        Me.checkBox_XAxis.TabIndex = 1
        Me.checkBox_XAxis.Text = "X axis"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(128, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 17)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Active level"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(41, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Operate axis"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(288, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Notes:                                                                                                    1. SERVO_ON signal can only be used for Servo Motor.    2. Make sure the OUT6 channel is connected to the SERVO_ON signal on the Servo Motor. "
        '
        'ServoOnDlg
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(307, 226)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_Ok)
        Me.Controls.Add(Me.combo_UAxis)
        Me.Controls.Add(Me.combo_ZAxis)
        Me.Controls.Add(Me.combo_YAxis)
        Me.Controls.Add(Me.combo_XAxis)
        Me.Controls.Add(Me.checkBox_UAxis)
        Me.Controls.Add(Me.checkBox_ZAxis)
        Me.Controls.Add(Me.checkBox_YAxis)
        Me.Controls.Add(Me.checkBox_XAxis)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 40)
        Me.Name = "ServoOnDlg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Servo On"
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
