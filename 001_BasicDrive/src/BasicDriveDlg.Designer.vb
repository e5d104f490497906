Partial Class BasicDriveDlg
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.btn_ServoOn = New System.Windows.Forms.Button
        Me.comboBox_AxisXMot = New System.Windows.Forms.ComboBox
        Me.timer = New System.Windows.Forms.Timer(components)
        Me.btn_Stop = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.textBox_UDV = New System.Windows.Forms.TextBox
        Me.textBox_ZDV = New System.Windows.Forms.TextBox
        Me.textBox_ZSV = New System.Windows.Forms.TextBox
        Me.textBox_YDV = New System.Windows.Forms.TextBox
        Me.textBox_USV = New System.Windows.Forms.TextBox
        Me.textBox_YSV = New System.Windows.Forms.TextBox
        Me.textBox_XDV = New System.Windows.Forms.TextBox
        Me.textBox_XSV = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.btn_Move = New System.Windows.Forms.Button
        Me.comboBox_AxisUMot = New System.Windows.Forms.ComboBox
        Me.comboBox_AxisZMot = New System.Windows.Forms.ComboBox
        Me.comboBox_AxisYMot = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.checkBox_XAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_YAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_ZAxis = New System.Windows.Forms.CheckBox
        Me.checkBox_UAxis = New System.Windows.Forms.CheckBox
        Me.btn_CWArc = New System.Windows.Forms.Button
        Me.btn_CWLine = New System.Windows.Forms.Button
        Me.btn_CCWArc = New System.Windows.Forms.Button
        Me.btn_CCWLine = New System.Windows.Forms.Button
        Me.textBox_UAxis = New System.Windows.Forms.TextBox
        Me.textBox_ZAxis = New System.Windows.Forms.TextBox
        Me.textBox_YAxis = New System.Windows.Forms.TextBox
        Me.textBox_XAxis = New System.Windows.Forms.TextBox
        Me.btn_CloseBoard = New System.Windows.Forms.Button
        Me.btn_OpenBoard = New System.Windows.Forms.Button
        Me.Comb_BoardSel = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_ServoOn
        '
        Me.btn_ServoOn.BackColor = System.Drawing.SystemColors.Control
        Me.btn_ServoOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_ServoOn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ServoOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_ServoOn.Location = New System.Drawing.Point(268, 64)
        Me.btn_ServoOn.Name = "btn_ServoOn"
        Me.btn_ServoOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_ServoOn.Size = New System.Drawing.Size(77, 25)
        Me.btn_ServoOn.TabIndex = 44
        Me.btn_ServoOn.Text = "Servo On"
        '
        'comboBox_AxisXMot
        '
        Me.comboBox_AxisXMot.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_AxisXMot.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_AxisXMot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_AxisXMot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_AxisXMot.Items.AddRange(New Object() {"None", "CW PtP", "CCW PtP", "CW Continue", "CCW Continue", "Home"})
        Me.comboBox_AxisXMot.Location = New System.Drawing.Point(32, 192)
        Me.comboBox_AxisXMot.Name = "comboBox_AxisXMot"
        Me.comboBox_AxisXMot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_AxisXMot.Size = New System.Drawing.Size(73, 22)
        Me.comboBox_AxisXMot.TabIndex = 36
        Me.comboBox_AxisXMot.Text = "None"
        '
        'btn_Stop
        '
        Me.btn_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Stop.Enabled = False
        Me.btn_Stop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Stop.Location = New System.Drawing.Point(268, 104)
        Me.btn_Stop.Name = "btn_Stop"
        Me.btn_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Stop.Size = New System.Drawing.Size(77, 25)
        Me.btn_Stop.TabIndex = 17
        Me.btn_Stop.Text = "Stop"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.textBox_UDV)
        Me.Frame3.Controls.Add(Me.textBox_ZDV)
        Me.Frame3.Controls.Add(Me.textBox_ZSV)
        Me.Frame3.Controls.Add(Me.textBox_YDV)
        Me.Frame3.Controls.Add(Me.textBox_USV)
        Me.Frame3.Controls.Add(Me.textBox_YSV)
        Me.Frame3.Controls.Add(Me.textBox_XDV)
        Me.Frame3.Controls.Add(Me.textBox_XSV)
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(384, 152)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(128, 161)
        Me.Frame3.TabIndex = 12
        Me.Frame3.TabStop = False
        '
        'textBox_UDV
        '
        Me.textBox_UDV.AcceptsReturn = True
        Me.textBox_UDV.AutoSize = False
        Me.textBox_UDV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_UDV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_UDV.Enabled = False
        Me.textBox_UDV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_UDV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_UDV.Location = New System.Drawing.Point(74, 119)
        Me.textBox_UDV.MaxLength = 0
        Me.textBox_UDV.Name = "textBox_UDV"
        Me.textBox_UDV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_UDV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_UDV.TabIndex = 29
        Me.textBox_UDV.Text = ""
        '
        'textBox_ZDV
        '
        Me.textBox_ZDV.AcceptsReturn = True
        Me.textBox_ZDV.AutoSize = False
        Me.textBox_ZDV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_ZDV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_ZDV.Enabled = False
        Me.textBox_ZDV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_ZDV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_ZDV.Location = New System.Drawing.Point(74, 89)
        Me.textBox_ZDV.MaxLength = 0
        Me.textBox_ZDV.Name = "textBox_ZDV"
        Me.textBox_ZDV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_ZDV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_ZDV.TabIndex = 28
        Me.textBox_ZDV.Text = ""
        '
        'textBox_ZSV
        '
        Me.textBox_ZSV.AcceptsReturn = True
        Me.textBox_ZSV.AutoSize = False
        Me.textBox_ZSV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_ZSV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_ZSV.Enabled = False
        Me.textBox_ZSV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_ZSV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_ZSV.Location = New System.Drawing.Point(14, 89)
        Me.textBox_ZSV.MaxLength = 0
        Me.textBox_ZSV.Name = "textBox_ZSV"
        Me.textBox_ZSV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_ZSV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_ZSV.TabIndex = 27
        Me.textBox_ZSV.Text = ""
        '
        'textBox_YDV
        '
        Me.textBox_YDV.AcceptsReturn = True
        Me.textBox_YDV.AutoSize = False
        Me.textBox_YDV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_YDV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_YDV.Enabled = False
        Me.textBox_YDV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_YDV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_YDV.Location = New System.Drawing.Point(74, 61)
        Me.textBox_YDV.MaxLength = 0
        Me.textBox_YDV.Name = "textBox_YDV"
        Me.textBox_YDV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_YDV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_YDV.TabIndex = 26
        Me.textBox_YDV.Text = ""
        '
        'textBox_USV
        '
        Me.textBox_USV.AcceptsReturn = True
        Me.textBox_USV.AutoSize = False
        Me.textBox_USV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_USV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_USV.Enabled = False
        Me.textBox_USV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_USV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_USV.Location = New System.Drawing.Point(14, 119)
        Me.textBox_USV.MaxLength = 0
        Me.textBox_USV.Name = "textBox_USV"
        Me.textBox_USV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_USV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_USV.TabIndex = 25
        Me.textBox_USV.Text = ""
        '
        'textBox_YSV
        '
        Me.textBox_YSV.AcceptsReturn = True
        Me.textBox_YSV.AutoSize = False
        Me.textBox_YSV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_YSV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_YSV.Enabled = False
        Me.textBox_YSV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_YSV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_YSV.Location = New System.Drawing.Point(14, 61)
        Me.textBox_YSV.MaxLength = 0
        Me.textBox_YSV.Name = "textBox_YSV"
        Me.textBox_YSV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_YSV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_YSV.TabIndex = 24
        Me.textBox_YSV.Text = ""
        '
        'textBox_XDV
        '
        Me.textBox_XDV.AcceptsReturn = True
        Me.textBox_XDV.AutoSize = False
        Me.textBox_XDV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_XDV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_XDV.Enabled = False
        Me.textBox_XDV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_XDV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_XDV.Location = New System.Drawing.Point(74, 32)
        Me.textBox_XDV.MaxLength = 0
        Me.textBox_XDV.Name = "textBox_XDV"
        Me.textBox_XDV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_XDV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_XDV.TabIndex = 23
        Me.textBox_XDV.Text = ""
        '
        'textBox_XSV
        '
        Me.textBox_XSV.AcceptsReturn = True
        Me.textBox_XSV.AutoSize = False
        Me.textBox_XSV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_XSV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_XSV.Enabled = False
        Me.textBox_XSV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_XSV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_XSV.Location = New System.Drawing.Point(14, 33)
        Me.textBox_XSV.MaxLength = 0
        Me.textBox_XSV.Name = "textBox_XSV"
        Me.textBox_XSV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_XSV.Size = New System.Drawing.Size(41, 18)
        Me.textBox_XSV.TabIndex = 22
        Me.textBox_XSV.Text = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(72, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "DV :[pps]"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "SV :[pps]"
        '
        'btn_Exit
        '
        Me.btn_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Exit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Exit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Exit.Location = New System.Drawing.Point(408, 104)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Exit.Size = New System.Drawing.Size(77, 25)
        Me.btn_Exit.TabIndex = 11
        Me.btn_Exit.Text = "Exit"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.btn_Move)
        Me.Frame2.Controls.Add(Me.comboBox_AxisUMot)
        Me.Frame2.Controls.Add(Me.comboBox_AxisZMot)
        Me.Frame2.Controls.Add(Me.comboBox_AxisYMot)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(16, 152)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(193, 161)
        Me.Frame2.TabIndex = 10
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Single Axis Motion"
        '
        'btn_Move
        '
        Me.btn_Move.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Move.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Move.Enabled = False
        Me.btn_Move.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Move.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Move.Location = New System.Drawing.Point(56, 120)
        Me.btn_Move.Name = "btn_Move"
        Me.btn_Move.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Move.Size = New System.Drawing.Size(73, 25)
        Me.btn_Move.TabIndex = 43
        Me.btn_Move.Text = "Move"
        '
        'comboBox_AxisUMot
        '
        Me.comboBox_AxisUMot.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_AxisUMot.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_AxisUMot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_AxisUMot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_AxisUMot.Items.AddRange(New Object() {"None", "CW PtP", "CCW PtP", "CW Continue", "CCW Continue", "Home"})
        Me.comboBox_AxisUMot.Location = New System.Drawing.Point(104, 88)
        Me.comboBox_AxisUMot.Name = "comboBox_AxisUMot"
        Me.comboBox_AxisUMot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_AxisUMot.Size = New System.Drawing.Size(73, 22)
        Me.comboBox_AxisUMot.TabIndex = 39
        Me.comboBox_AxisUMot.Text = "None"
        '
        'comboBox_AxisZMot
        '
        Me.comboBox_AxisZMot.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_AxisZMot.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_AxisZMot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_AxisZMot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_AxisZMot.Items.AddRange(New Object() {"None", "CW PtP", "CCW PtP", "CW Continue", "CCW Continue", "Home"})
        Me.comboBox_AxisZMot.Location = New System.Drawing.Point(16, 88)
        Me.comboBox_AxisZMot.Name = "comboBox_AxisZMot"
        Me.comboBox_AxisZMot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_AxisZMot.Size = New System.Drawing.Size(73, 22)
        Me.comboBox_AxisZMot.TabIndex = 38
        Me.comboBox_AxisZMot.Text = "None"
        '
        'comboBox_AxisYMot
        '
        Me.comboBox_AxisYMot.BackColor = System.Drawing.SystemColors.Window
        Me.comboBox_AxisYMot.Cursor = System.Windows.Forms.Cursors.Default
        Me.comboBox_AxisYMot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboBox_AxisYMot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comboBox_AxisYMot.Items.AddRange(New Object() {"None", "CW PtP", "CCW PtP", "CW Continue", "CCW Continue", "Home"})
        Me.comboBox_AxisYMot.Location = New System.Drawing.Point(104, 40)
        Me.comboBox_AxisYMot.Name = "comboBox_AxisYMot"
        Me.comboBox_AxisYMot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comboBox_AxisYMot.Size = New System.Drawing.Size(73, 22)
        Me.comboBox_AxisYMot.TabIndex = 37
        Me.comboBox_AxisYMot.Text = "None"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(104, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(40, 17)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "U Axis"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Z Axis"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(104, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(48, 17)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Y Axis"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(15, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(48, 17)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "X Axis"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.checkBox_XAxis)
        Me.Frame1.Controls.Add(Me.checkBox_YAxis)
        Me.Frame1.Controls.Add(Me.checkBox_ZAxis)
        Me.Frame1.Controls.Add(Me.checkBox_UAxis)
        Me.Frame1.Controls.Add(Me.btn_CWArc)
        Me.Frame1.Controls.Add(Me.btn_CWLine)
        Me.Frame1.Controls.Add(Me.btn_CCWArc)
        Me.Frame1.Controls.Add(Me.btn_CCWLine)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(216, 152)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(161, 161)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Interpolation"
        '
        'checkBox_XAxis
        '
        Me.checkBox_XAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_XAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_XAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_XAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_XAxis.Location = New System.Drawing.Point(24, 16)
        Me.checkBox_XAxis.Name = "checkBox_XAxis"
        Me.checkBox_XAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_XAxis.Size = New System.Drawing.Size(57, 21)
        Me.checkBox_XAxis.TabIndex = 34
        Me.checkBox_XAxis.Text = "X axis"
        '
        'checkBox_YAxis
        '
        Me.checkBox_YAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_YAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_YAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_YAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_YAxis.Location = New System.Drawing.Point(88, 16)
        Me.checkBox_YAxis.Name = "checkBox_YAxis"
        Me.checkBox_YAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_YAxis.Size = New System.Drawing.Size(61, 21)
        Me.checkBox_YAxis.TabIndex = 33
        Me.checkBox_YAxis.Text = "Y axis"
        '
        'checkBox_ZAxis
        '
        Me.checkBox_ZAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_ZAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_ZAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_ZAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_ZAxis.Location = New System.Drawing.Point(24, 40)
        Me.checkBox_ZAxis.Name = "checkBox_ZAxis"
        Me.checkBox_ZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_ZAxis.Size = New System.Drawing.Size(57, 21)
        Me.checkBox_ZAxis.TabIndex = 32
        Me.checkBox_ZAxis.Text = "Z axis"
        '
        'checkBox_UAxis
        '
        Me.checkBox_UAxis.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_UAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_UAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_UAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_UAxis.Location = New System.Drawing.Point(88, 40)
        Me.checkBox_UAxis.Name = "checkBox_UAxis"
        Me.checkBox_UAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_UAxis.Size = New System.Drawing.Size(57, 21)
        Me.checkBox_UAxis.TabIndex = 31
        Me.checkBox_UAxis.Text = "U axis"
        '
        'btn_CWArc
        '
        Me.btn_CWArc.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CWArc.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CWArc.Enabled = False
        Me.btn_CWArc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CWArc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CWArc.Location = New System.Drawing.Point(80, 120)
        Me.btn_CWArc.Name = "btn_CWArc"
        Me.btn_CWArc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CWArc.Size = New System.Drawing.Size(65, 25)
        Me.btn_CWArc.TabIndex = 19
        Me.btn_CWArc.Text = "CW Arc"
        '
        'btn_CWLine
        '
        Me.btn_CWLine.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CWLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CWLine.Enabled = False
        Me.btn_CWLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CWLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CWLine.Location = New System.Drawing.Point(80, 80)
        Me.btn_CWLine.Name = "btn_CWLine"
        Me.btn_CWLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CWLine.Size = New System.Drawing.Size(65, 25)
        Me.btn_CWLine.TabIndex = 18
        Me.btn_CWLine.Text = "CW Line"
        '
        'btn_CCWArc
        '
        Me.btn_CCWArc.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CCWArc.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CCWArc.Enabled = False
        Me.btn_CCWArc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CCWArc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CCWArc.Location = New System.Drawing.Point(8, 120)
        Me.btn_CCWArc.Name = "btn_CCWArc"
        Me.btn_CCWArc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CCWArc.Size = New System.Drawing.Size(65, 25)
        Me.btn_CCWArc.TabIndex = 9
        Me.btn_CCWArc.Text = "CCW Arc"
        '
        'btn_CCWLine
        '
        Me.btn_CCWLine.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CCWLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CCWLine.Enabled = False
        Me.btn_CCWLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CCWLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CCWLine.Location = New System.Drawing.Point(8, 80)
        Me.btn_CCWLine.Name = "btn_CCWLine"
        Me.btn_CCWLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CCWLine.Size = New System.Drawing.Size(65, 25)
        Me.btn_CCWLine.TabIndex = 8
        Me.btn_CCWLine.Text = "CCW Line"
        '
        'textBox_UAxis
        '
        Me.textBox_UAxis.AcceptsReturn = True
        Me.textBox_UAxis.AutoSize = False
        Me.textBox_UAxis.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_UAxis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_UAxis.Enabled = False
        Me.textBox_UAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_UAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_UAxis.Location = New System.Drawing.Point(136, 96)
        Me.textBox_UAxis.MaxLength = 0
        Me.textBox_UAxis.Name = "textBox_UAxis"
        Me.textBox_UAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_UAxis.Size = New System.Drawing.Size(81, 25)
        Me.textBox_UAxis.TabIndex = 6
        Me.textBox_UAxis.Text = "0"
        '
        'textBox_ZAxis
        '
        Me.textBox_ZAxis.AcceptsReturn = True
        Me.textBox_ZAxis.AutoSize = False
        Me.textBox_ZAxis.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_ZAxis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_ZAxis.Enabled = False
        Me.textBox_ZAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_ZAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_ZAxis.Location = New System.Drawing.Point(32, 96)
        Me.textBox_ZAxis.MaxLength = 0
        Me.textBox_ZAxis.Name = "textBox_ZAxis"
        Me.textBox_ZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_ZAxis.Size = New System.Drawing.Size(81, 25)
        Me.textBox_ZAxis.TabIndex = 5
        Me.textBox_ZAxis.Text = "0"
        '
        'textBox_YAxis
        '
        Me.textBox_YAxis.AcceptsReturn = True
        Me.textBox_YAxis.AutoSize = False
        Me.textBox_YAxis.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_YAxis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_YAxis.Enabled = False
        Me.textBox_YAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_YAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_YAxis.Location = New System.Drawing.Point(136, 40)
        Me.textBox_YAxis.MaxLength = 0
        Me.textBox_YAxis.Name = "textBox_YAxis"
        Me.textBox_YAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_YAxis.Size = New System.Drawing.Size(81, 25)
        Me.textBox_YAxis.TabIndex = 4
        Me.textBox_YAxis.Text = "0"
        '
        'textBox_XAxis
        '
        Me.textBox_XAxis.AcceptsReturn = True
        Me.textBox_XAxis.AutoSize = False
        Me.textBox_XAxis.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.textBox_XAxis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_XAxis.Enabled = False
        Me.textBox_XAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_XAxis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_XAxis.Location = New System.Drawing.Point(32, 40)
        Me.textBox_XAxis.MaxLength = 0
        Me.textBox_XAxis.Name = "textBox_XAxis"
        Me.textBox_XAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_XAxis.Size = New System.Drawing.Size(81, 25)
        Me.textBox_XAxis.TabIndex = 3
        Me.textBox_XAxis.Text = "0"
        '
        'btn_CloseBoard
        '
        Me.btn_CloseBoard.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CloseBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CloseBoard.Enabled = False
        Me.btn_CloseBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CloseBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CloseBoard.Location = New System.Drawing.Point(408, 64)
        Me.btn_CloseBoard.Name = "btn_CloseBoard"
        Me.btn_CloseBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CloseBoard.Size = New System.Drawing.Size(77, 25)
        Me.btn_CloseBoard.TabIndex = 2
        Me.btn_CloseBoard.Text = "Close Board"
        '
        'btn_OpenBoard
        '
        Me.btn_OpenBoard.BackColor = System.Drawing.SystemColors.Control
        Me.btn_OpenBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_OpenBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OpenBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_OpenBoard.Location = New System.Drawing.Point(408, 32)
        Me.btn_OpenBoard.Name = "btn_OpenBoard"
        Me.btn_OpenBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_OpenBoard.Size = New System.Drawing.Size(77, 25)
        Me.btn_OpenBoard.TabIndex = 1
        Me.btn_OpenBoard.Text = "Open Board"
        '
        'Comb_BoardSel
        '
        Me.Comb_BoardSel.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_BoardSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comb_BoardSel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comb_BoardSel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comb_BoardSel.Items.AddRange(New Object() {"Board 0", "Board 1", "Board 2", "Board 3", "Board 4", "Board 5", "Board 6", "Board 7", "Board 8", "Board 9", "Board 10", "Board 11", "Board 12", "Board 13", "Board 14", "Board 15", "None"})
        Me.Comb_BoardSel.Location = New System.Drawing.Point(268, 32)
        Me.Comb_BoardSel.Name = "Comb_BoardSel"
        Me.Comb_BoardSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comb_BoardSel.Size = New System.Drawing.Size(81, 22)
        Me.Comb_BoardSel.TabIndex = 16
        Me.Comb_BoardSel.Text = "None"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(268, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Select Board"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(136, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "U axis :"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(32, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Z axis :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(136, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Y axis :"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "X axis :"
        '
        'BasicDriveDlg
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(524, 323)
        Me.Controls.Add(Me.btn_ServoOn)
        Me.Controls.Add(Me.comboBox_AxisXMot)
        Me.Controls.Add(Me.btn_Stop)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.btn_Exit)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.textBox_UAxis)
        Me.Controls.Add(Me.textBox_ZAxis)
        Me.Controls.Add(Me.textBox_YAxis)
        Me.Controls.Add(Me.textBox_XAxis)
        Me.Controls.Add(Me.btn_CloseBoard)
        Me.Controls.Add(Me.btn_OpenBoard)
        Me.Controls.Add(Me.Comb_BoardSel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BasicDriveDlg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BasicDrive"
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    'Windows Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents timer As System.Windows.Forms.Timer
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Comb_BoardSel As System.Windows.Forms.ComboBox
    Public WithEvents textBox_YAxis As System.Windows.Forms.TextBox
    Public WithEvents textBox_XAxis As System.Windows.Forms.TextBox
    Public WithEvents textBox_UAxis As System.Windows.Forms.TextBox
    Public WithEvents textBox_ZAxis As System.Windows.Forms.TextBox
    Public WithEvents btn_OpenBoard As System.Windows.Forms.Button
    Public WithEvents btn_CloseBoard As System.Windows.Forms.Button
    Public WithEvents btn_Exit As System.Windows.Forms.Button
    Public WithEvents btn_Stop As System.Windows.Forms.Button
    Public WithEvents btn_ServoOn As System.Windows.Forms.Button
    Public WithEvents comboBox_AxisXMot As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_AxisYMot As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_AxisUMot As System.Windows.Forms.ComboBox
    Public WithEvents comboBox_AxisZMot As System.Windows.Forms.ComboBox
    Public WithEvents btn_Move As System.Windows.Forms.Button
    Public WithEvents btn_CCWLine As System.Windows.Forms.Button
    Public WithEvents btn_CWLine As System.Windows.Forms.Button
    Public WithEvents btn_CCWArc As System.Windows.Forms.Button
    Public WithEvents btn_CWArc As System.Windows.Forms.Button
    Public WithEvents checkBox_XAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_YAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_ZAxis As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_UAxis As System.Windows.Forms.CheckBox
    Public WithEvents textBox_XSV As System.Windows.Forms.TextBox
    Public WithEvents textBox_ZSV As System.Windows.Forms.TextBox
    Public WithEvents textBox_USV As System.Windows.Forms.TextBox
    Public WithEvents textBox_YSV As System.Windows.Forms.TextBox
    Public WithEvents textBox_UDV As System.Windows.Forms.TextBox
    Public WithEvents textBox_ZDV As System.Windows.Forms.TextBox
    Public WithEvents textBox_YDV As System.Windows.Forms.TextBox
    Public WithEvents textBox_XDV As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
#End Region 
End Class
