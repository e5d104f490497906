<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContinueDriveDlg
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btn_ServoOn = New System.Windows.Forms.Button
        Me.List1 = New System.Windows.Forms.ListBox
        Me.btn_Start = New System.Windows.Forms.Button
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.textBox_P6C2 = New System.Windows.Forms.TextBox
        Me.textBox_P6C1 = New System.Windows.Forms.TextBox
        Me.textBox_P6E3 = New System.Windows.Forms.TextBox
        Me.textBox_P6E2 = New System.Windows.Forms.TextBox
        Me.textBox_P6E1 = New System.Windows.Forms.TextBox
        Me.comboBox_Path6 = New System.Windows.Forms.ComboBox
        Me.checkBox_UAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_ZAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_YAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_XAxis = New System.Windows.Forms.CheckBox
        Me.textBox_P5C2 = New System.Windows.Forms.TextBox
        Me.textBox_P5C1 = New System.Windows.Forms.TextBox
        Me.textBox_P5E3 = New System.Windows.Forms.TextBox
        Me.textBox_P5E2 = New System.Windows.Forms.TextBox
        Me.textBox_P5E1 = New System.Windows.Forms.TextBox
        Me.textBox_P4C2 = New System.Windows.Forms.TextBox
        Me.textBox_P4C1 = New System.Windows.Forms.TextBox
        Me.textBox_P4E3 = New System.Windows.Forms.TextBox
        Me.textBox_P4E2 = New System.Windows.Forms.TextBox
        Me.textBox_P4E1 = New System.Windows.Forms.TextBox
        Me.textBox_P3C2 = New System.Windows.Forms.TextBox
        Me.textBox_P3C1 = New System.Windows.Forms.TextBox
        Me.textBox_P3E3 = New System.Windows.Forms.TextBox
        Me.textBox_P3E2 = New System.Windows.Forms.TextBox
        Me.textBox_P3E1 = New System.Windows.Forms.TextBox
        Me.textBox_P2C2 = New System.Windows.Forms.TextBox
        Me.textBox_P2C1 = New System.Windows.Forms.TextBox
        Me.textBox_P2E3 = New System.Windows.Forms.TextBox
        Me.textBox_P2E2 = New System.Windows.Forms.TextBox
        Me.textBox_P2E1 = New System.Windows.Forms.TextBox
        Me.textBox_P1C2 = New System.Windows.Forms.TextBox
        Me.textBox_P1C1 = New System.Windows.Forms.TextBox
        Me.textBox_P1E3 = New System.Windows.Forms.TextBox
        Me.textBox_P1E2 = New System.Windows.Forms.TextBox
        Me.textBox_P1E1 = New System.Windows.Forms.TextBox
        Me.comboBox_Path5 = New System.Windows.Forms.ComboBox
        Me.comboBox_Path4 = New System.Windows.Forms.ComboBox
        Me.comboBox_Path3 = New System.Windows.Forms.ComboBox
        Me.comboBox_Path2 = New System.Windows.Forms.ComboBox
        Me.comboBox_Path1 = New System.Windows.Forms.ComboBox
        Me._Label4_5 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label4_4 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btn_Stop = New System.Windows.Forms.Button
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.textBox_UPosi = New System.Windows.Forms.TextBox
        Me.textBox_ZPosi = New System.Windows.Forms.TextBox
        Me.textBox_YPosi = New System.Windows.Forms.TextBox
        Me.textBox_XPosi = New System.Windows.Forms.TextBox
        Me.btn_CloseBoard = New System.Windows.Forms.Button
        Me.btn_OpenBoard = New System.Windows.Forms.Button
        Me.comb_SelectBoard = New System.Windows.Forms.ComboBox
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_ServoOn
        '
        Me.btn_ServoOn.BackColor = System.Drawing.SystemColors.Control
        Me.btn_ServoOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_ServoOn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ServoOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_ServoOn.Location = New System.Drawing.Point(424, 12)
        Me.btn_ServoOn.Name = "btn_ServoOn"
        Me.btn_ServoOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_ServoOn.Size = New System.Drawing.Size(101, 25)
        Me.btn_ServoOn.TabIndex = 72
        Me.btn_ServoOn.Text = "Servo On"
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 14
        Me.List1.Items.AddRange(New Object() {"Note:", "   1. If set one path to type L3 (3 axis interpolation), the other 5 paths must all be " & _
                    "set to type L3.", "   2. For type L2 (2 axis interpolation), ACW (CW arc interpolation), ACCW (CCW arc int" & _
                    "erpolation),    ", "   the six paths can be set separatory, but the six paths must be in the same plane." & _
                    ""})
        Me.List1.Location = New System.Drawing.Point(16, 360)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(520, 60)
        Me.List1.TabIndex = 71
        '
        'btn_Start
        '
        Me.btn_Start.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Start.Enabled = False
        Me.btn_Start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Start.Location = New System.Drawing.Point(52, 324)
        Me.btn_Start.Name = "btn_Start"
        Me.btn_Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Start.Size = New System.Drawing.Size(77, 25)
        Me.btn_Start.TabIndex = 49
        Me.btn_Start.Text = "Start"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.textBox_P6C2)
        Me.Frame4.Controls.Add(Me.textBox_P6C1)
        Me.Frame4.Controls.Add(Me.textBox_P6E3)
        Me.Frame4.Controls.Add(Me.textBox_P6E2)
        Me.Frame4.Controls.Add(Me.textBox_P6E1)
        Me.Frame4.Controls.Add(Me.comboBox_Path6)
        Me.Frame4.Controls.Add(Me.checkBox_UAxis)
        Me.Frame4.Controls.Add(Me.checkBox_ZAxis)
        Me.Frame4.Controls.Add(Me.checkBox_YAxis)
        Me.Frame4.Controls.Add(Me.checkBox_XAxis)
        Me.Frame4.Controls.Add(Me.textBox_P5C2)
        Me.Frame4.Controls.Add(Me.textBox_P5C1)
        Me.Frame4.Controls.Add(Me.textBox_P5E3)
        Me.Frame4.Controls.Add(Me.textBox_P5E2)
        Me.Frame4.Controls.Add(Me.textBox_P5E1)
        Me.Frame4.Controls.Add(Me.textBox_P4C2)
        Me.Frame4.Controls.Add(Me.textBox_P4C1)
        Me.Frame4.Controls.Add(Me.textBox_P4E3)
        Me.Frame4.Controls.Add(Me.textBox_P4E2)
        Me.Frame4.Controls.Add(Me.textBox_P4E1)
        Me.Frame4.Controls.Add(Me.textBox_P3C2)
        Me.Frame4.Controls.Add(Me.textBox_P3C1)
        Me.Frame4.Controls.Add(Me.textBox_P3E3)
        Me.Frame4.Controls.Add(Me.textBox_P3E2)
        Me.Frame4.Controls.Add(Me.textBox_P3E1)
        Me.Frame4.Controls.Add(Me.textBox_P2C2)
        Me.Frame4.Controls.Add(Me.textBox_P2C1)
        Me.Frame4.Controls.Add(Me.textBox_P2E3)
        Me.Frame4.Controls.Add(Me.textBox_P2E2)
        Me.Frame4.Controls.Add(Me.textBox_P2E1)
        Me.Frame4.Controls.Add(Me.textBox_P1C2)
        Me.Frame4.Controls.Add(Me.textBox_P1C1)
        Me.Frame4.Controls.Add(Me.textBox_P1E3)
        Me.Frame4.Controls.Add(Me.textBox_P1E2)
        Me.Frame4.Controls.Add(Me.textBox_P1E1)
        Me.Frame4.Controls.Add(Me.comboBox_Path5)
        Me.Frame4.Controls.Add(Me.comboBox_Path4)
        Me.Frame4.Controls.Add(Me.comboBox_Path3)
        Me.Frame4.Controls.Add(Me.comboBox_Path2)
        Me.Frame4.Controls.Add(Me.comboBox_Path1)
        Me.Frame4.Controls.Add(Me._Label4_5)
        Me.Frame4.Controls.Add(Me._Label2_5)
        Me.Frame4.Controls.Add(Me._Label2_4)
        Me.Frame4.Controls.Add(Me._Label2_3)
        Me.Frame4.Controls.Add(Me._Label2_2)
        Me.Frame4.Controls.Add(Me._Label2_1)
        Me.Frame4.Controls.Add(Me._Label2_0)
        Me.Frame4.Controls.Add(Me._Label4_4)
        Me.Frame4.Controls.Add(Me._Label4_3)
        Me.Frame4.Controls.Add(Me._Label4_2)
        Me.Frame4.Controls.Add(Me._Label4_1)
        Me.Frame4.Controls.Add(Me._Label4_0)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(16, 96)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(521, 213)
        Me.Frame4.TabIndex = 13
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Path data and axises set"
        '
        'textBox_P6C2
        '
        Me.textBox_P6C2.AcceptsReturn = True
        Me.textBox_P6C2.AutoSize = False
        Me.textBox_P6C2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P6C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P6C2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P6C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P6C2.Location = New System.Drawing.Point(428, 152)
        Me.textBox_P6C2.MaxLength = 0
        Me.textBox_P6C2.Name = "textBox_P6C2"
        Me.textBox_P6C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P6C2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P6C2.TabIndex = 64
        Me.textBox_P6C2.Text = "1000"
        '
        'textBox_P6C1
        '
        Me.textBox_P6C1.AcceptsReturn = True
        Me.textBox_P6C1.AutoSize = False
        Me.textBox_P6C1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P6C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P6C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P6C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P6C1.Location = New System.Drawing.Point(340, 152)
        Me.textBox_P6C1.MaxLength = 0
        Me.textBox_P6C1.Name = "textBox_P6C1"
        Me.textBox_P6C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P6C1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P6C1.TabIndex = 63
        Me.textBox_P6C1.Text = "1000"
        '
        'textBox_P6E3
        '
        Me.textBox_P6E3.AcceptsReturn = True
        Me.textBox_P6E3.AutoSize = False
        Me.textBox_P6E3.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P6E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P6E3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P6E3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P6E3.Location = New System.Drawing.Point(252, 152)
        Me.textBox_P6E3.MaxLength = 0
        Me.textBox_P6E3.Name = "textBox_P6E3"
        Me.textBox_P6E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P6E3.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P6E3.TabIndex = 62
        Me.textBox_P6E3.Text = "1000"
        '
        'textBox_P6E2
        '
        Me.textBox_P6E2.AcceptsReturn = True
        Me.textBox_P6E2.AutoSize = False
        Me.textBox_P6E2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P6E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P6E2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P6E2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P6E2.Location = New System.Drawing.Point(172, 152)
        Me.textBox_P6E2.MaxLength = 0
        Me.textBox_P6E2.Name = "textBox_P6E2"
        Me.textBox_P6E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P6E2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P6E2.TabIndex = 61
        Me.textBox_P6E2.Text = "1000"
        '
        'textBox_P6E1
        '
        Me.textBox_P6E1.AcceptsReturn = True
        Me.textBox_P6E1.AutoSize = False
        Me.textBox_P6E1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P6E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P6E1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P6E1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P6E1.Location = New System.Drawing.Point(92, 152)
        Me.textBox_P6E1.MaxLength = 0
        Me.textBox_P6E1.Name = "textBox_P6E1"
        Me.textBox_P6E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P6E1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P6E1.TabIndex = 60
        Me.textBox_P6E1.Text = "1000"
        '
        'comboBox_Path6
        '
        Me.comboBox_Path6.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_Path6.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_Path6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_Path6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_Path6.Items.AddRange(New Object() {"L2", "L3", "Acw", "Accw"})
        Me.comboBox_Path6.Location = New System.Drawing.Point(28, 152)
        Me.comboBox_Path6.Name = "comboBox_Path6"
        Me.comboBox_Path6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_Path6.Size = New System.Drawing.Size(53, 22)
        Me.comboBox_Path6.TabIndex = 59
        Me.comboBox_Path6.Text = "L2"
        '
        'checkBox_UAxis
        '
        Me.checkBox_UAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_UAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_UAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_UAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_UAxis.Location = New System.Drawing.Point(312, 188)
        Me.checkBox_UAxis.Name = "checkBox_UAxis"
        Me.checkBox_UAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_UAxis.Size = New System.Drawing.Size(56, 12)
        Me.checkBox_UAxis.TabIndex = 53
        Me.checkBox_UAxis.Text = "U axis"
        '
        'checkBox_ZAxis
        '
        Me.checkBox_ZAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_ZAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_ZAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_ZAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_ZAxis.Location = New System.Drawing.Point(240, 188)
        Me.checkBox_ZAxis.Name = "checkBox_ZAxis"
        Me.checkBox_ZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_ZAxis.Size = New System.Drawing.Size(56, 12)
        Me.checkBox_ZAxis.TabIndex = 52
        Me.checkBox_ZAxis.Text = "Z axis"
        '
        'checkBox_YAxis
        '
        Me.checkBox_YAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_YAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_YAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_YAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_YAxis.Location = New System.Drawing.Point(168, 188)
        Me.checkBox_YAxis.Name = "checkBox_YAxis"
        Me.checkBox_YAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_YAxis.Size = New System.Drawing.Size(56, 12)
        Me.checkBox_YAxis.TabIndex = 51
        Me.checkBox_YAxis.Text = "Y axis"
        '
        'checkBox_XAxis
        '
        Me.checkBox_XAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_XAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_XAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_XAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_XAxis.Location = New System.Drawing.Point(96, 188)
        Me.checkBox_XAxis.Name = "checkBox_XAxis"
        Me.checkBox_XAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_XAxis.Size = New System.Drawing.Size(56, 12)
        Me.checkBox_XAxis.TabIndex = 50
        Me.checkBox_XAxis.Text = "X axis"
        '
        'textBox_P5C2
        '
        Me.textBox_P5C2.AcceptsReturn = True
        Me.textBox_P5C2.AutoSize = False
        Me.textBox_P5C2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P5C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P5C2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P5C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P5C2.Location = New System.Drawing.Point(428, 128)
        Me.textBox_P5C2.MaxLength = 0
        Me.textBox_P5C2.Name = "textBox_P5C2"
        Me.textBox_P5C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P5C2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P5C2.TabIndex = 48
        Me.textBox_P5C2.Text = "1000"
        '
        'textBox_P5C1
        '
        Me.textBox_P5C1.AcceptsReturn = True
        Me.textBox_P5C1.AutoSize = False
        Me.textBox_P5C1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P5C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P5C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P5C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P5C1.Location = New System.Drawing.Point(340, 128)
        Me.textBox_P5C1.MaxLength = 0
        Me.textBox_P5C1.Name = "textBox_P5C1"
        Me.textBox_P5C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P5C1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P5C1.TabIndex = 47
        Me.textBox_P5C1.Text = "1000"
        '
        'textBox_P5E3
        '
        Me.textBox_P5E3.AcceptsReturn = True
        Me.textBox_P5E3.AutoSize = False
        Me.textBox_P5E3.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P5E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P5E3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P5E3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P5E3.Location = New System.Drawing.Point(252, 128)
        Me.textBox_P5E3.MaxLength = 0
        Me.textBox_P5E3.Name = "textBox_P5E3"
        Me.textBox_P5E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P5E3.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P5E3.TabIndex = 46
        Me.textBox_P5E3.Text = "1000"
        '
        'textBox_P5E2
        '
        Me.textBox_P5E2.AcceptsReturn = True
        Me.textBox_P5E2.AutoSize = False
        Me.textBox_P5E2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P5E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P5E2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P5E2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P5E2.Location = New System.Drawing.Point(172, 128)
        Me.textBox_P5E2.MaxLength = 0
        Me.textBox_P5E2.Name = "textBox_P5E2"
        Me.textBox_P5E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P5E2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P5E2.TabIndex = 45
        Me.textBox_P5E2.Text = "1000"
        '
        'textBox_P5E1
        '
        Me.textBox_P5E1.AcceptsReturn = True
        Me.textBox_P5E1.AutoSize = False
        Me.textBox_P5E1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P5E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P5E1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P5E1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P5E1.Location = New System.Drawing.Point(92, 128)
        Me.textBox_P5E1.MaxLength = 0
        Me.textBox_P5E1.Name = "textBox_P5E1"
        Me.textBox_P5E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P5E1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P5E1.TabIndex = 44
        Me.textBox_P5E1.Text = "1000"
        '
        'textBox_P4C2
        '
        Me.textBox_P4C2.AcceptsReturn = True
        Me.textBox_P4C2.AutoSize = False
        Me.textBox_P4C2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P4C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P4C2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P4C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P4C2.Location = New System.Drawing.Point(428, 104)
        Me.textBox_P4C2.MaxLength = 0
        Me.textBox_P4C2.Name = "textBox_P4C2"
        Me.textBox_P4C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P4C2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P4C2.TabIndex = 43
        Me.textBox_P4C2.Text = "1000"
        '
        'textBox_P4C1
        '
        Me.textBox_P4C1.AcceptsReturn = True
        Me.textBox_P4C1.AutoSize = False
        Me.textBox_P4C1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P4C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P4C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P4C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P4C1.Location = New System.Drawing.Point(340, 104)
        Me.textBox_P4C1.MaxLength = 0
        Me.textBox_P4C1.Name = "textBox_P4C1"
        Me.textBox_P4C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P4C1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P4C1.TabIndex = 42
        Me.textBox_P4C1.Text = "1000"
        '
        'textBox_P4E3
        '
        Me.textBox_P4E3.AcceptsReturn = True
        Me.textBox_P4E3.AutoSize = False
        Me.textBox_P4E3.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P4E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P4E3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P4E3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P4E3.Location = New System.Drawing.Point(252, 104)
        Me.textBox_P4E3.MaxLength = 0
        Me.textBox_P4E3.Name = "textBox_P4E3"
        Me.textBox_P4E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P4E3.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P4E3.TabIndex = 41
        Me.textBox_P4E3.Text = "1000"
        '
        'textBox_P4E2
        '
        Me.textBox_P4E2.AcceptsReturn = True
        Me.textBox_P4E2.AutoSize = False
        Me.textBox_P4E2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P4E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P4E2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P4E2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P4E2.Location = New System.Drawing.Point(172, 104)
        Me.textBox_P4E2.MaxLength = 0
        Me.textBox_P4E2.Name = "textBox_P4E2"
        Me.textBox_P4E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P4E2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P4E2.TabIndex = 40
        Me.textBox_P4E2.Text = "1000"
        '
        'textBox_P4E1
        '
        Me.textBox_P4E1.AcceptsReturn = True
        Me.textBox_P4E1.AutoSize = False
        Me.textBox_P4E1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P4E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P4E1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P4E1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P4E1.Location = New System.Drawing.Point(92, 104)
        Me.textBox_P4E1.MaxLength = 0
        Me.textBox_P4E1.Name = "textBox_P4E1"
        Me.textBox_P4E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P4E1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P4E1.TabIndex = 39
        Me.textBox_P4E1.Text = "1000"
        '
        'textBox_P3C2
        '
        Me.textBox_P3C2.AcceptsReturn = True
        Me.textBox_P3C2.AutoSize = False
        Me.textBox_P3C2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P3C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P3C2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P3C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P3C2.Location = New System.Drawing.Point(428, 80)
        Me.textBox_P3C2.MaxLength = 0
        Me.textBox_P3C2.Name = "textBox_P3C2"
        Me.textBox_P3C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P3C2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P3C2.TabIndex = 38
        Me.textBox_P3C2.Text = "1000"
        '
        'textBox_P3C1
        '
        Me.textBox_P3C1.AcceptsReturn = True
        Me.textBox_P3C1.AutoSize = False
        Me.textBox_P3C1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P3C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P3C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P3C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P3C1.Location = New System.Drawing.Point(340, 80)
        Me.textBox_P3C1.MaxLength = 0
        Me.textBox_P3C1.Name = "textBox_P3C1"
        Me.textBox_P3C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P3C1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P3C1.TabIndex = 37
        Me.textBox_P3C1.Text = "1000"
        '
        'textBox_P3E3
        '
        Me.textBox_P3E3.AcceptsReturn = True
        Me.textBox_P3E3.AutoSize = False
        Me.textBox_P3E3.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P3E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P3E3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P3E3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P3E3.Location = New System.Drawing.Point(252, 80)
        Me.textBox_P3E3.MaxLength = 0
        Me.textBox_P3E3.Name = "textBox_P3E3"
        Me.textBox_P3E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P3E3.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P3E3.TabIndex = 36
        Me.textBox_P3E3.Text = "1000"
        '
        'textBox_P3E2
        '
        Me.textBox_P3E2.AcceptsReturn = True
        Me.textBox_P3E2.AutoSize = False
        Me.textBox_P3E2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P3E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P3E2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P3E2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P3E2.Location = New System.Drawing.Point(172, 80)
        Me.textBox_P3E2.MaxLength = 0
        Me.textBox_P3E2.Name = "textBox_P3E2"
        Me.textBox_P3E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P3E2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P3E2.TabIndex = 35
        Me.textBox_P3E2.Text = "1000"
        '
        'textBox_P3E1
        '
        Me.textBox_P3E1.AcceptsReturn = True
        Me.textBox_P3E1.AutoSize = False
        Me.textBox_P3E1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P3E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P3E1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P3E1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P3E1.Location = New System.Drawing.Point(92, 80)
        Me.textBox_P3E1.MaxLength = 0
        Me.textBox_P3E1.Name = "textBox_P3E1"
        Me.textBox_P3E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P3E1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P3E1.TabIndex = 34
        Me.textBox_P3E1.Text = "1000"
        '
        'textBox_P2C2
        '
        Me.textBox_P2C2.AcceptsReturn = True
        Me.textBox_P2C2.AutoSize = False
        Me.textBox_P2C2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P2C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P2C2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P2C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P2C2.Location = New System.Drawing.Point(428, 56)
        Me.textBox_P2C2.MaxLength = 0
        Me.textBox_P2C2.Name = "textBox_P2C2"
        Me.textBox_P2C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P2C2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P2C2.TabIndex = 33
        Me.textBox_P2C2.Text = "1000"
        '
        'textBox_P2C1
        '
        Me.textBox_P2C1.AcceptsReturn = True
        Me.textBox_P2C1.AutoSize = False
        Me.textBox_P2C1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P2C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P2C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P2C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P2C1.Location = New System.Drawing.Point(340, 56)
        Me.textBox_P2C1.MaxLength = 0
        Me.textBox_P2C1.Name = "textBox_P2C1"
        Me.textBox_P2C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P2C1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P2C1.TabIndex = 32
        Me.textBox_P2C1.Text = "1000"
        '
        'textBox_P2E3
        '
        Me.textBox_P2E3.AcceptsReturn = True
        Me.textBox_P2E3.AutoSize = False
        Me.textBox_P2E3.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P2E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P2E3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P2E3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P2E3.Location = New System.Drawing.Point(252, 56)
        Me.textBox_P2E3.MaxLength = 0
        Me.textBox_P2E3.Name = "textBox_P2E3"
        Me.textBox_P2E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P2E3.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P2E3.TabIndex = 31
        Me.textBox_P2E3.Text = "1000"
        '
        'textBox_P2E2
        '
        Me.textBox_P2E2.AcceptsReturn = True
        Me.textBox_P2E2.AutoSize = False
        Me.textBox_P2E2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P2E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P2E2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P2E2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P2E2.Location = New System.Drawing.Point(172, 56)
        Me.textBox_P2E2.MaxLength = 0
        Me.textBox_P2E2.Name = "textBox_P2E2"
        Me.textBox_P2E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P2E2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P2E2.TabIndex = 30
        Me.textBox_P2E2.Text = "1000"
        '
        'textBox_P2E1
        '
        Me.textBox_P2E1.AcceptsReturn = True
        Me.textBox_P2E1.AutoSize = False
        Me.textBox_P2E1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P2E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P2E1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P2E1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P2E1.Location = New System.Drawing.Point(92, 56)
        Me.textBox_P2E1.MaxLength = 0
        Me.textBox_P2E1.Name = "textBox_P2E1"
        Me.textBox_P2E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P2E1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P2E1.TabIndex = 29
        Me.textBox_P2E1.Text = "1000"
        '
        'textBox_P1C2
        '
        Me.textBox_P1C2.AcceptsReturn = True
        Me.textBox_P1C2.AutoSize = False
        Me.textBox_P1C2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P1C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P1C2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P1C2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P1C2.Location = New System.Drawing.Point(428, 32)
        Me.textBox_P1C2.MaxLength = 0
        Me.textBox_P1C2.Name = "textBox_P1C2"
        Me.textBox_P1C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P1C2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P1C2.TabIndex = 28
        Me.textBox_P1C2.Text = "1000"
        '
        'textBox_P1C1
        '
        Me.textBox_P1C1.AcceptsReturn = True
        Me.textBox_P1C1.AutoSize = False
        Me.textBox_P1C1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P1C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P1C1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P1C1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P1C1.Location = New System.Drawing.Point(340, 32)
        Me.textBox_P1C1.MaxLength = 0
        Me.textBox_P1C1.Name = "textBox_P1C1"
        Me.textBox_P1C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P1C1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P1C1.TabIndex = 27
        Me.textBox_P1C1.Text = "1000"
        '
        'textBox_P1E3
        '
        Me.textBox_P1E3.AcceptsReturn = True
        Me.textBox_P1E3.AutoSize = False
        Me.textBox_P1E3.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P1E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P1E3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P1E3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P1E3.Location = New System.Drawing.Point(252, 32)
        Me.textBox_P1E3.MaxLength = 0
        Me.textBox_P1E3.Name = "textBox_P1E3"
        Me.textBox_P1E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P1E3.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P1E3.TabIndex = 26
        Me.textBox_P1E3.Text = "1000"
        '
        'textBox_P1E2
        '
        Me.textBox_P1E2.AcceptsReturn = True
        Me.textBox_P1E2.AutoSize = False
        Me.textBox_P1E2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P1E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P1E2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P1E2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P1E2.Location = New System.Drawing.Point(172, 32)
        Me.textBox_P1E2.MaxLength = 0
        Me.textBox_P1E2.Name = "textBox_P1E2"
        Me.textBox_P1E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P1E2.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P1E2.TabIndex = 25
        Me.textBox_P1E2.Text = "1000"
        '
        'textBox_P1E1
        '
        Me.textBox_P1E1.AcceptsReturn = True
        Me.textBox_P1E1.AutoSize = False
        Me.textBox_P1E1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_P1E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_P1E1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_P1E1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_P1E1.Location = New System.Drawing.Point(92, 32)
        Me.textBox_P1E1.MaxLength = 0
        Me.textBox_P1E1.Name = "textBox_P1E1"
        Me.textBox_P1E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_P1E1.Size = New System.Drawing.Size(65, 21)
        Me.textBox_P1E1.TabIndex = 24
        Me.textBox_P1E1.Text = "1000"
        '
        'comboBox_Path5
        '
        Me.comboBox_Path5.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_Path5.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_Path5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_Path5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_Path5.Items.AddRange(New Object() {"L2", "L3", "Acw", "Accw"})
        Me.comboBox_Path5.Location = New System.Drawing.Point(28, 128)
        Me.comboBox_Path5.Name = "comboBox_Path5"
        Me.comboBox_Path5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_Path5.Size = New System.Drawing.Size(53, 22)
        Me.comboBox_Path5.TabIndex = 18
        Me.comboBox_Path5.Text = "L2"
        '
        'comboBox_Path4
        '
        Me.comboBox_Path4.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_Path4.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_Path4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_Path4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_Path4.Items.AddRange(New Object() {"L2", "L3", "Acw", "Accw"})
        Me.comboBox_Path4.Location = New System.Drawing.Point(28, 104)
        Me.comboBox_Path4.Name = "comboBox_Path4"
        Me.comboBox_Path4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_Path4.Size = New System.Drawing.Size(53, 22)
        Me.comboBox_Path4.TabIndex = 17
        Me.comboBox_Path4.Text = "L2"
        '
        'comboBox_Path3
        '
        Me.comboBox_Path3.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_Path3.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_Path3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_Path3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_Path3.Items.AddRange(New Object() {"L2", "L3", "Acw", "Accw"})
        Me.comboBox_Path3.Location = New System.Drawing.Point(28, 80)
        Me.comboBox_Path3.Name = "comboBox_Path3"
        Me.comboBox_Path3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_Path3.Size = New System.Drawing.Size(53, 22)
        Me.comboBox_Path3.TabIndex = 16
        Me.comboBox_Path3.Text = "L2"
        '
        'comboBox_Path2
        '
        Me.comboBox_Path2.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_Path2.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_Path2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_Path2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_Path2.Items.AddRange(New Object() {"L2", "L3", "Acw", "Accw"})
        Me.comboBox_Path2.Location = New System.Drawing.Point(28, 56)
        Me.comboBox_Path2.Name = "comboBox_Path2"
        Me.comboBox_Path2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_Path2.Size = New System.Drawing.Size(53, 22)
        Me.comboBox_Path2.TabIndex = 15
        Me.comboBox_Path2.Text = "L2"
        '
        'comboBox_Path1
        '
        Me.comboBox_Path1.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_Path1.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_Path1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_Path1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_Path1.Items.AddRange(New Object() {"L2", "L3", "Acw", "Accw"})
        Me.comboBox_Path1.Location = New System.Drawing.Point(28, 32)
        Me.comboBox_Path1.Name = "comboBox_Path1"
        Me.comboBox_Path1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_Path1.Size = New System.Drawing.Size(53, 22)
        Me.comboBox_Path1.TabIndex = 14
        Me.comboBox_Path1.Text = "L2"
        '
        '_Label4_5
        '
        Me._Label4_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_5.Location = New System.Drawing.Point(12, 156)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(13, 17)
        Me._Label4_5.TabIndex = 66
        Me._Label4_5.Text = "6."
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_5.Location = New System.Drawing.Point(32, 16)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(41, 13)
        Me._Label2_5.TabIndex = 65
        Me._Label2_5.Text = "Type :"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.Location = New System.Drawing.Point(427, 16)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(88, 13)
        Me._Label2_4.TabIndex = 58
        Me._Label2_4.Text = "Center 2:[pulse]"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_3.Location = New System.Drawing.Point(339, 16)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(88, 13)
        Me._Label2_3.TabIndex = 57
        Me._Label2_3.Text = "Center 1:[pulse]"
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_2.Location = New System.Drawing.Point(251, 16)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(72, 13)
        Me._Label2_2.TabIndex = 56
        Me._Label2_2.Text = "End 3:[pulse]"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(171, 16)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(72, 13)
        Me._Label2_1.TabIndex = 55
        Me._Label2_1.Text = "End 2:[pulse]"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Location = New System.Drawing.Point(91, 16)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(72, 13)
        Me._Label2_0.TabIndex = 54
        Me._Label2_0.Text = "End 1:[pulse]"
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_4.Location = New System.Drawing.Point(12, 132)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(13, 17)
        Me._Label4_4.TabIndex = 23
        Me._Label4_4.Text = "5."
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_3.Location = New System.Drawing.Point(12, 108)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(13, 17)
        Me._Label4_3.TabIndex = 22
        Me._Label4_3.Text = "4."
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_2.Location = New System.Drawing.Point(12, 84)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(13, 17)
        Me._Label4_2.TabIndex = 21
        Me._Label4_2.Text = "3."
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_1.Location = New System.Drawing.Point(12, 60)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(13, 17)
        Me._Label4_1.TabIndex = 20
        Me._Label4_1.Text = "2."
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_0.Location = New System.Drawing.Point(12, 36)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(13, 17)
        Me._Label4_0.TabIndex = 19
        Me._Label4_0.Text = "1."
        '
        'btn_Stop
        '
        Me.btn_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Stop.Enabled = False
        Me.btn_Stop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Stop.Location = New System.Drawing.Point(208, 324)
        Me.btn_Stop.Name = "btn_Stop"
        Me.btn_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Stop.Size = New System.Drawing.Size(77, 25)
        Me.btn_Stop.TabIndex = 12
        Me.btn_Stop.Text = "Stop"
        '
        'btn_Exit
        '
        Me.btn_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Exit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Exit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Exit.Location = New System.Drawing.Point(364, 324)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Exit.Size = New System.Drawing.Size(77, 25)
        Me.btn_Exit.TabIndex = 7
        Me.btn_Exit.Text = "Exit"
        '
        'textBox_UPosi
        '
        Me.textBox_UPosi.AcceptsReturn = True
        Me.textBox_UPosi.AutoSize = False
        Me.textBox_UPosi.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_UPosi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_UPosi.Enabled = False
        Me.textBox_UPosi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_UPosi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_UPosi.Location = New System.Drawing.Point(409, 64)
        Me.textBox_UPosi.MaxLength = 0
        Me.textBox_UPosi.Name = "textBox_UPosi"
        Me.textBox_UPosi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_UPosi.Size = New System.Drawing.Size(72, 21)
        Me.textBox_UPosi.TabIndex = 6
        Me.textBox_UPosi.Text = "0"
        '
        'textBox_ZPosi
        '
        Me.textBox_ZPosi.AcceptsReturn = True
        Me.textBox_ZPosi.AutoSize = False
        Me.textBox_ZPosi.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_ZPosi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_ZPosi.Enabled = False
        Me.textBox_ZPosi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_ZPosi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_ZPosi.Location = New System.Drawing.Point(279, 64)
        Me.textBox_ZPosi.MaxLength = 0
        Me.textBox_ZPosi.Name = "textBox_ZPosi"
        Me.textBox_ZPosi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_ZPosi.Size = New System.Drawing.Size(72, 21)
        Me.textBox_ZPosi.TabIndex = 5
        Me.textBox_ZPosi.Text = "0"
        '
        'textBox_YPosi
        '
        Me.textBox_YPosi.AcceptsReturn = True
        Me.textBox_YPosi.AutoSize = False
        Me.textBox_YPosi.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_YPosi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_YPosi.Enabled = False
        Me.textBox_YPosi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_YPosi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_YPosi.Location = New System.Drawing.Point(148, 64)
        Me.textBox_YPosi.MaxLength = 0
        Me.textBox_YPosi.Name = "textBox_YPosi"
        Me.textBox_YPosi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_YPosi.Size = New System.Drawing.Size(72, 21)
        Me.textBox_YPosi.TabIndex = 4
        Me.textBox_YPosi.Text = "0"
        '
        'textBox_XPosi
        '
        Me.textBox_XPosi.AcceptsReturn = True
        Me.textBox_XPosi.AutoSize = False
        Me.textBox_XPosi.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_XPosi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_XPosi.Enabled = False
        Me.textBox_XPosi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_XPosi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_XPosi.Location = New System.Drawing.Point(16, 64)
        Me.textBox_XPosi.MaxLength = 0
        Me.textBox_XPosi.Name = "textBox_XPosi"
        Me.textBox_XPosi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_XPosi.Size = New System.Drawing.Size(72, 21)
        Me.textBox_XPosi.TabIndex = 3
        Me.textBox_XPosi.Text = "0"
        '
        'btn_CloseBoard
        '
        Me.btn_CloseBoard.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CloseBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CloseBoard.Enabled = False
        Me.btn_CloseBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CloseBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CloseBoard.Location = New System.Drawing.Point(304, 12)
        Me.btn_CloseBoard.Name = "btn_CloseBoard"
        Me.btn_CloseBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CloseBoard.Size = New System.Drawing.Size(101, 25)
        Me.btn_CloseBoard.TabIndex = 2
        Me.btn_CloseBoard.Text = "Close Board"
        '
        'btn_OpenBoard
        '
        Me.btn_OpenBoard.BackColor = System.Drawing.SystemColors.Control
        Me.btn_OpenBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_OpenBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OpenBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_OpenBoard.Location = New System.Drawing.Point(184, 12)
        Me.btn_OpenBoard.Name = "btn_OpenBoard"
        Me.btn_OpenBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_OpenBoard.Size = New System.Drawing.Size(101, 25)
        Me.btn_OpenBoard.TabIndex = 1
        Me.btn_OpenBoard.Text = "Open Board"
        '
        'comb_SelectBoard
        '
        Me.comb_SelectBoard.BackColor = System.Drawing.SystemColors.Window
        Me.comb_SelectBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.comb_SelectBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comb_SelectBoard.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comb_SelectBoard.Items.AddRange(New Object() {"Board 0", "Board 1", "Board 2", "Board 3", "Board 4", "Board 5", "Board 6", "Board 7", "Board 8", "Board 9", "Board 10", "Board 11", "Board 12", "Board 13", "Board 14", "Board 15", "None"})
        Me.comb_SelectBoard.Location = New System.Drawing.Point(56, 12)
        Me.comb_SelectBoard.Name = "comb_SelectBoard"
        Me.comb_SelectBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comb_SelectBoard.Size = New System.Drawing.Size(88, 22)
        Me.comb_SelectBoard.TabIndex = 0
        Me.comb_SelectBoard.Text = "None"
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_3.Location = New System.Drawing.Point(489, 72)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(40, 17)
        Me._Label3_3.TabIndex = 70
        Me._Label3_3.Text = "[pulse]"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_2.Location = New System.Drawing.Point(355, 72)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(40, 17)
        Me._Label3_2.TabIndex = 69
        Me._Label3_2.Text = "[pulse]"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_1.Location = New System.Drawing.Point(224, 72)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(40, 17)
        Me._Label3_1.TabIndex = 68
        Me._Label3_1.Text = "[pulse]"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_0.Location = New System.Drawing.Point(96, 72)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(40, 17)
        Me._Label3_0.TabIndex = 67
        Me._Label3_0.Text = "[pulse]"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(409, 44)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(53, 13)
        Me._Label1_3.TabIndex = 11
        Me._Label1_3.Text = "U axis :"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(283, 44)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(53, 13)
        Me._Label1_2.TabIndex = 10
        Me._Label1_2.Text = "Z axis :"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(152, 44)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(53, 13)
        Me._Label1_1.TabIndex = 9
        Me._Label1_1.Text = "Y axis :"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "X axis :"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Select"
        '
        'ContinueDriveDlg
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(552, 435)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_ServoOn)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.btn_Start)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.btn_Stop)
        Me.Controls.Add(Me.btn_Exit)
        Me.Controls.Add(Me.textBox_UPosi)
        Me.Controls.Add(Me.textBox_ZPosi)
        Me.Controls.Add(Me.textBox_YPosi)
        Me.Controls.Add(Me.textBox_XPosi)
        Me.Controls.Add(Me.btn_CloseBoard)
        Me.Controls.Add(Me.btn_OpenBoard)
        Me.Controls.Add(Me.comb_SelectBoard)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(256, 199)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ContinueDriveDlg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ContinueDrive"
        Me.Frame4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents btn_ServoOn As System.Windows.Forms.Button
    Public WithEvents btn_Start As System.Windows.Forms.Button
    Public WithEvents btn_Stop As System.Windows.Forms.Button
    Public WithEvents btn_Exit As System.Windows.Forms.Button
    Public WithEvents textBox_UPosi As System.Windows.Forms.TextBox
    Public WithEvents textBox_ZPosi As System.Windows.Forms.TextBox
    Public WithEvents textBox_YPosi As System.Windows.Forms.TextBox
    Public WithEvents textBox_XPosi As System.Windows.Forms.TextBox
    Public WithEvents btn_CloseBoard As System.Windows.Forms.Button
    Public WithEvents btn_OpenBoard As System.Windows.Forms.Button
    Public WithEvents comb_SelectBoard As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents textBox_P6C2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P6C1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P6E3 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P6E2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P6E1 As System.Windows.Forms.TextBox
    Public WithEvents comboBox_Path6 As System.Windows.Forms.ComboBox
    Public WithEvents checkBox_UAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_ZAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_YAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_XAxis As System.Windows.Forms.CheckBox
    Public WithEvents textBox_P5C2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P5C1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P5E3 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P5E2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P5E1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P4C2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P4C1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P4E3 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P4E2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P4E1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P3C2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P3C1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P3E3 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P3E2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P3E1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P2C2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P2C1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P2E3 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P2E2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P2E1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P1C2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P1C1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P1E3 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P1E2 As System.Windows.Forms.TextBox
    Public WithEvents textBox_P1E1 As System.Windows.Forms.TextBox
    Public WithEvents comboBox_Path5 As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_Path4 As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_Path3 As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_Path2 As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_Path1 As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
End Class
