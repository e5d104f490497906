Partial Class RegisterFuncDlg
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents _Label5_6 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents radioBtn_XAxis As System.Windows.Forms.RadioButton
    Public WithEvents radioBtn_YAxis As System.Windows.Forms.RadioButton
    Public WithEvents radioBtn_ZAxis As System.Windows.Forms.RadioButton
    Public WithEvents radioBtn_UAxis As System.Windows.Forms.RadioButton
    Public WithEvents textBox_Drving As System.Windows.Forms.TextBox
    Public WithEvents textBox_Error As System.Windows.Forms.TextBox
    Public WithEvents textBox_Accel As System.Windows.Forms.TextBox
    Public WithEvents textBox_Logical As System.Windows.Forms.TextBox
    Public WithEvents textBox_Real As System.Windows.Forms.TextBox
    Public WithEvents textBox_Center1 As System.Windows.Forms.TextBox
    Public WithEvents textBox_Center2 As System.Windows.Forms.TextBox
    Public WithEvents btn_MoveCircle As System.Windows.Forms.Button
    Public WithEvents checkBox_CCW As System.Windows.Forms.CheckBox
    Public WithEvents textBox_Speed As System.Windows.Forms.TextBox
    Public WithEvents btn_OpenBoard As System.Windows.Forms.Button
    Public WithEvents btn_Stop As System.Windows.Forms.Button
    Public WithEvents textBox_Position As System.Windows.Forms.TextBox
    Public WithEvents btn_MoveIns As System.Windows.Forms.Button
    Public WithEvents checkBox_AxisX As System.Windows.Forms.CheckBox
    Public WithEvents checkBox_AxisY As System.Windows.Forms.CheckBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents checkBox_AxisZ As System.Windows.Forms.CheckBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents _Label5_7 As System.Windows.Forms.Label
    Public WithEvents _Label5_8 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents checkBox_AxisU As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _Label5_5 As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents textBox_SV As System.Windows.Forms.TextBox
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents btn_ServoOn As System.Windows.Forms.Button
    Public WithEvents Comb_BoardSel As System.Windows.Forms.ComboBox
    Public WithEvents btn_CloseBoard As System.Windows.Forms.Button
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents textBox_AK As System.Windows.Forms.TextBox
    Public WithEvents textBox_AC As System.Windows.Forms.TextBox
    Public WithEvents textBox_DV As System.Windows.Forms.TextBox
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btn_ServoOn = New System.Windows.Forms.Button
        Me.Comb_BoardSel = New System.Windows.Forms.ComboBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.btn_CloseBoard = New System.Windows.Forms.Button
        Me.textBox_Speed = New System.Windows.Forms.TextBox
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.checkBox_CCW = New System.Windows.Forms.CheckBox
        Me.btn_MoveCircle = New System.Windows.Forms.Button
        Me.textBox_Center2 = New System.Windows.Forms.TextBox
        Me.textBox_Center1 = New System.Windows.Forms.TextBox
        Me._Label5_6 = New System.Windows.Forms.Label
        Me._Label5_4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.textBox_AK = New System.Windows.Forms.TextBox
        Me.textBox_AC = New System.Windows.Forms.TextBox
        Me.textBox_DV = New System.Windows.Forms.TextBox
        Me.textBox_SV = New System.Windows.Forms.TextBox
        Me._Label5_3 = New System.Windows.Forms.Label
        Me._Label5_2 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.checkBox_AxisU = New System.Windows.Forms.CheckBox
        Me.checkBox_AxisZ = New System.Windows.Forms.CheckBox
        Me.checkBox_AxisY = New System.Windows.Forms.CheckBox
        Me.checkBox_AxisX = New System.Windows.Forms.CheckBox
        Me.btn_MoveIns = New System.Windows.Forms.Button
        Me.textBox_Position = New System.Windows.Forms.TextBox
        Me.btn_Stop = New System.Windows.Forms.Button
        Me.textBox_Real = New System.Windows.Forms.TextBox
        Me.textBox_Logical = New System.Windows.Forms.TextBox
        Me.textBox_Accel = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btn_OpenBoard = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._Label5_5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.textBox_Error = New System.Windows.Forms.TextBox
        Me.textBox_Drving = New System.Windows.Forms.TextBox
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.radioBtn_UAxis = New System.Windows.Forms.RadioButton
        Me.radioBtn_ZAxis = New System.Windows.Forms.RadioButton
        Me.radioBtn_YAxis = New System.Windows.Forms.RadioButton
        Me.radioBtn_XAxis = New System.Windows.Forms.RadioButton
        Me._Label5_8 = New System.Windows.Forms.Label
        Me._Label5_7 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_ServoOn
        '
        Me.btn_ServoOn.BackColor = System.Drawing.SystemColors.Control
        Me.btn_ServoOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_ServoOn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ServoOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_ServoOn.Location = New System.Drawing.Point(336, 64)
        Me.btn_ServoOn.Name = "btn_ServoOn"
        Me.btn_ServoOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_ServoOn.Size = New System.Drawing.Size(73, 25)
        Me.btn_ServoOn.TabIndex = 58
        Me.btn_ServoOn.Text = "Servo On"
        '
        'Comb_BoardSel
        '
        Me.Comb_BoardSel.BackColor = System.Drawing.SystemColors.Window
        Me.Comb_BoardSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comb_BoardSel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comb_BoardSel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comb_BoardSel.Items.AddRange(New Object() {"Board 0", "Board 1", "Board 2", "Board 3", "Board 4", "Board 5", "Board 6", "Board 7", "Board 8", "Board 9", "Board 10", "Board 11", "Board 12", "Board 13", "Board 14", "Board 15", "None"})
        Me.Comb_BoardSel.Location = New System.Drawing.Point(336, 24)
        Me.Comb_BoardSel.Name = "Comb_BoardSel"
        Me.Comb_BoardSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comb_BoardSel.Size = New System.Drawing.Size(73, 22)
        Me.Comb_BoardSel.TabIndex = 44
        Me.Comb_BoardSel.Text = "None"
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 14
        Me.List1.Items.AddRange(New Object() {"Note:", "1. Move Ins-->Discrete Relation Move; Move Circle-->Move a whole circle with CW or CCW.", "2. Status-->Get the real time status for specified axis.", "   Driving: 0-> leisure, 1->in driving; Error: 0->no error, 1->error occur."})
        Me.List1.Location = New System.Drawing.Point(16, 376)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(504, 60)
        Me.List1.TabIndex = 42
        '
        'btn_CloseBoard
        '
        Me.btn_CloseBoard.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CloseBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_CloseBoard.Enabled = False
        Me.btn_CloseBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CloseBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CloseBoard.Location = New System.Drawing.Point(433, 64)
        Me.btn_CloseBoard.Name = "btn_CloseBoard"
        Me.btn_CloseBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_CloseBoard.Size = New System.Drawing.Size(76, 24)
        Me.btn_CloseBoard.TabIndex = 41
        Me.btn_CloseBoard.Text = "Close Board"
        '
        'textBox_Speed
        '
        Me.textBox_Speed.AcceptsReturn = True
        Me.textBox_Speed.AutoSize = False
        Me.textBox_Speed.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Speed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Speed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Speed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Speed.Location = New System.Drawing.Point(72, 67)
        Me.textBox_Speed.MaxLength = 0
        Me.textBox_Speed.Name = "textBox_Speed"
        Me.textBox_Speed.ReadOnly = True
        Me.textBox_Speed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Speed.Size = New System.Drawing.Size(48, 19)
        Me.textBox_Speed.TabIndex = 3
        Me.textBox_Speed.Text = "0"
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.checkBox_CCW)
        Me.Frame6.Controls.Add(Me.btn_MoveCircle)
        Me.Frame6.Controls.Add(Me.textBox_Center2)
        Me.Frame6.Controls.Add(Me.textBox_Center1)
        Me.Frame6.Controls.Add(Me._Label5_6)
        Me.Frame6.Controls.Add(Me._Label5_4)
        Me.Frame6.Controls.Add(Me.Label14)
        Me.Frame6.Controls.Add(Me.Label13)
        Me.Frame6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(215, 144)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(304, 88)
        Me.Frame6.TabIndex = 20
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Move Circle"
        '
        'checkBox_CCW
        '
        Me.checkBox_CCW.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_CCW.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_CCW.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_CCW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_CCW.Location = New System.Drawing.Point(196, 22)
        Me.checkBox_CCW.Name = "checkBox_CCW"
        Me.checkBox_CCW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_CCW.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_CCW.TabIndex = 26
        Me.checkBox_CCW.Text = "CCW"
        '
        'btn_MoveCircle
        '
        Me.btn_MoveCircle.BackColor = System.Drawing.SystemColors.Control
        Me.btn_MoveCircle.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_MoveCircle.Enabled = False
        Me.btn_MoveCircle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MoveCircle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_MoveCircle.Location = New System.Drawing.Point(194, 48)
        Me.btn_MoveCircle.Name = "btn_MoveCircle"
        Me.btn_MoveCircle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_MoveCircle.Size = New System.Drawing.Size(73, 24)
        Me.btn_MoveCircle.TabIndex = 25
        Me.btn_MoveCircle.Text = "Move Circle"
        '
        'textBox_Center2
        '
        Me.textBox_Center2.AcceptsReturn = True
        Me.textBox_Center2.AutoSize = False
        Me.textBox_Center2.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Center2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Center2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Center2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Center2.Location = New System.Drawing.Point(64, 51)
        Me.textBox_Center2.MaxLength = 0
        Me.textBox_Center2.Name = "textBox_Center2"
        Me.textBox_Center2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Center2.Size = New System.Drawing.Size(56, 19)
        Me.textBox_Center2.TabIndex = 24
        Me.textBox_Center2.Text = "3000"
        '
        'textBox_Center1
        '
        Me.textBox_Center1.AcceptsReturn = True
        Me.textBox_Center1.AutoSize = False
        Me.textBox_Center1.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Center1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Center1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Center1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Center1.Location = New System.Drawing.Point(64, 22)
        Me.textBox_Center1.MaxLength = 0
        Me.textBox_Center1.Name = "textBox_Center1"
        Me.textBox_Center1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Center1.Size = New System.Drawing.Size(56, 19)
        Me.textBox_Center1.TabIndex = 22
        Me.textBox_Center1.Text = "3000"
        '
        '_Label5_6
        '
        Me._Label5_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_6.Location = New System.Drawing.Point(122, 51)
        Me._Label5_6.Name = "_Label5_6"
        Me._Label5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_6.Size = New System.Drawing.Size(40, 17)
        Me._Label5_6.TabIndex = 51
        Me._Label5_6.Text = "[pulse]"
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_4.Location = New System.Drawing.Point(122, 22)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(40, 17)
        Me._Label5_4.TabIndex = 49
        Me._Label5_4.Text = "[pulse]"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(13, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(48, 17)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Center2"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(14, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(48, 17)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Center1"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.textBox_AK)
        Me.Frame5.Controls.Add(Me.textBox_AC)
        Me.Frame5.Controls.Add(Me.textBox_DV)
        Me.Frame5.Controls.Add(Me.textBox_SV)
        Me.Frame5.Controls.Add(Me._Label5_3)
        Me.Frame5.Controls.Add(Me._Label5_2)
        Me.Frame5.Controls.Add(Me._Label5_1)
        Me.Frame5.Controls.Add(Me._Label5_0)
        Me.Frame5.Controls.Add(Me.Label12)
        Me.Frame5.Controls.Add(Me.Label11)
        Me.Frame5.Controls.Add(Me.Label7)
        Me.Frame5.Controls.Add(Me.Label3)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(160, 16)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(145, 120)
        Me.Frame5.TabIndex = 11
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Parameter Setting"
        '
        'textBox_AK
        '
        Me.textBox_AK.AcceptsReturn = True
        Me.textBox_AK.AutoSize = False
        Me.textBox_AK.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_AK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_AK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_AK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_AK.Location = New System.Drawing.Point(40, 88)
        Me.textBox_AK.MaxLength = 0
        Me.textBox_AK.Name = "textBox_AK"
        Me.textBox_AK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_AK.Size = New System.Drawing.Size(57, 19)
        Me.textBox_AK.TabIndex = 19
        Me.textBox_AK.Text = "10000000"
        '
        'textBox_AC
        '
        Me.textBox_AC.AcceptsReturn = True
        Me.textBox_AC.AutoSize = False
        Me.textBox_AC.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_AC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_AC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_AC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_AC.Location = New System.Drawing.Point(40, 64)
        Me.textBox_AC.MaxLength = 0
        Me.textBox_AC.Name = "textBox_AC"
        Me.textBox_AC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_AC.Size = New System.Drawing.Size(57, 19)
        Me.textBox_AC.TabIndex = 18
        Me.textBox_AC.Text = "60000"
        '
        'textBox_DV
        '
        Me.textBox_DV.AcceptsReturn = True
        Me.textBox_DV.AutoSize = False
        Me.textBox_DV.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_DV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_DV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_DV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_DV.Location = New System.Drawing.Point(40, 40)
        Me.textBox_DV.MaxLength = 0
        Me.textBox_DV.Name = "textBox_DV"
        Me.textBox_DV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_DV.Size = New System.Drawing.Size(57, 19)
        Me.textBox_DV.TabIndex = 17
        Me.textBox_DV.Text = "8000"
        '
        'textBox_SV
        '
        Me.textBox_SV.AcceptsReturn = True
        Me.textBox_SV.AutoSize = False
        Me.textBox_SV.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_SV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_SV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_SV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_SV.Location = New System.Drawing.Point(40, 16)
        Me.textBox_SV.MaxLength = 0
        Me.textBox_SV.Name = "textBox_SV"
        Me.textBox_SV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_SV.Size = New System.Drawing.Size(57, 19)
        Me.textBox_SV.TabIndex = 16
        Me.textBox_SV.Text = "1000"
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_3.Location = New System.Drawing.Point(104, 88)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(32, 17)
        Me._Label5_3.TabIndex = 48
        Me._Label5_3.Text = "[pps]"
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_2.Location = New System.Drawing.Point(104, 64)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(32, 17)
        Me._Label5_2.TabIndex = 47
        Me._Label5_2.Text = "[pps]"
        '
        '_Label5_1
        '
        Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_1.Location = New System.Drawing.Point(104, 40)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(32, 17)
        Me._Label5_1.TabIndex = 46
        Me._Label5_1.Text = "[pps]"
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_0.Location = New System.Drawing.Point(104, 16)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(32, 17)
        Me._Label5_0.TabIndex = 45
        Me._Label5_0.Text = "[pps]"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(25, 17)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "AK"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(25, 17)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "AC"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "DV"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(25, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "SV"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.checkBox_AxisU)
        Me.Frame4.Controls.Add(Me.checkBox_AxisZ)
        Me.Frame4.Controls.Add(Me.checkBox_AxisY)
        Me.Frame4.Controls.Add(Me.checkBox_AxisX)
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 16)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(145, 120)
        Me.Frame4.TabIndex = 10
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Axis Setting"
        '
        'checkBox_AxisU
        '
        Me.checkBox_AxisU.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_AxisU.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_AxisU.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_AxisU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_AxisU.Location = New System.Drawing.Point(80, 80)
        Me.checkBox_AxisU.Name = "checkBox_AxisU"
        Me.checkBox_AxisU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_AxisU.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_AxisU.TabIndex = 57
        Me.checkBox_AxisU.Text = "U axis"
        '
        'checkBox_AxisZ
        '
        Me.checkBox_AxisZ.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_AxisZ.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_AxisZ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_AxisZ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_AxisZ.Location = New System.Drawing.Point(16, 80)
        Me.checkBox_AxisZ.Name = "checkBox_AxisZ"
        Me.checkBox_AxisZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_AxisZ.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_AxisZ.TabIndex = 56
        Me.checkBox_AxisZ.Text = "Z axis"
        '
        'checkBox_AxisY
        '
        Me.checkBox_AxisY.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_AxisY.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_AxisY.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_AxisY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_AxisY.Location = New System.Drawing.Point(80, 32)
        Me.checkBox_AxisY.Name = "checkBox_AxisY"
        Me.checkBox_AxisY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_AxisY.Size = New System.Drawing.Size(57, 17)
        Me.checkBox_AxisY.TabIndex = 55
        Me.checkBox_AxisY.Text = "Y axis"
        '
        'checkBox_AxisX
        '
        Me.checkBox_AxisX.BackColor = System.Drawing.SystemColors.Control
        Me.checkBox_AxisX.Checked = True
        Me.checkBox_AxisX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBox_AxisX.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkBox_AxisX.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkBox_AxisX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkBox_AxisX.Location = New System.Drawing.Point(16, 32)
        Me.checkBox_AxisX.Name = "checkBox_AxisX"
        Me.checkBox_AxisX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkBox_AxisX.Size = New System.Drawing.Size(56, 17)
        Me.checkBox_AxisX.TabIndex = 54
        Me.checkBox_AxisX.Text = "X axis"
        '
        'btn_MoveIns
        '
        Me.btn_MoveIns.BackColor = System.Drawing.SystemColors.Control
        Me.btn_MoveIns.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_MoveIns.Enabled = False
        Me.btn_MoveIns.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MoveIns.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_MoveIns.Location = New System.Drawing.Point(72, 200)
        Me.btn_MoveIns.Name = "btn_MoveIns"
        Me.btn_MoveIns.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_MoveIns.Size = New System.Drawing.Size(57, 24)
        Me.btn_MoveIns.TabIndex = 1
        Me.btn_MoveIns.Text = "Move Ins"
        '
        'textBox_Position
        '
        Me.textBox_Position.AcceptsReturn = True
        Me.textBox_Position.AutoSize = False
        Me.textBox_Position.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Position.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Position.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Position.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Position.Location = New System.Drawing.Point(72, 176)
        Me.textBox_Position.MaxLength = 0
        Me.textBox_Position.Name = "textBox_Position"
        Me.textBox_Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Position.Size = New System.Drawing.Size(57, 19)
        Me.textBox_Position.TabIndex = 2
        Me.textBox_Position.Text = "2000"
        '
        'btn_Stop
        '
        Me.btn_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Stop.Enabled = False
        Me.btn_Stop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Stop.Location = New System.Drawing.Point(336, 104)
        Me.btn_Stop.Name = "btn_Stop"
        Me.btn_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Stop.Size = New System.Drawing.Size(73, 25)
        Me.btn_Stop.TabIndex = 7
        Me.btn_Stop.Text = "Stop"
        '
        'textBox_Real
        '
        Me.textBox_Real.AcceptsReturn = True
        Me.textBox_Real.AutoSize = False
        Me.textBox_Real.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Real.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Real.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Real.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Real.Location = New System.Drawing.Point(72, 92)
        Me.textBox_Real.MaxLength = 0
        Me.textBox_Real.Name = "textBox_Real"
        Me.textBox_Real.ReadOnly = True
        Me.textBox_Real.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Real.Size = New System.Drawing.Size(64, 19)
        Me.textBox_Real.TabIndex = 6
        Me.textBox_Real.Text = "0"
        '
        'textBox_Logical
        '
        Me.textBox_Logical.AcceptsReturn = True
        Me.textBox_Logical.AutoSize = False
        Me.textBox_Logical.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Logical.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Logical.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Logical.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Logical.Location = New System.Drawing.Point(242, 92)
        Me.textBox_Logical.MaxLength = 0
        Me.textBox_Logical.Name = "textBox_Logical"
        Me.textBox_Logical.ReadOnly = True
        Me.textBox_Logical.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Logical.Size = New System.Drawing.Size(49, 19)
        Me.textBox_Logical.TabIndex = 5
        Me.textBox_Logical.Text = "0"
        '
        'textBox_Accel
        '
        Me.textBox_Accel.AcceptsReturn = True
        Me.textBox_Accel.AutoSize = False
        Me.textBox_Accel.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Accel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Accel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Accel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Accel.Location = New System.Drawing.Point(242, 67)
        Me.textBox_Accel.MaxLength = 0
        Me.textBox_Accel.Name = "textBox_Accel"
        Me.textBox_Accel.ReadOnly = True
        Me.textBox_Accel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Accel.Size = New System.Drawing.Size(63, 19)
        Me.textBox_Accel.TabIndex = 4
        Me.textBox_Accel.Text = "0"
        '
        'btn_OpenBoard
        '
        Me.btn_OpenBoard.BackColor = System.Drawing.SystemColors.Control
        Me.btn_OpenBoard.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_OpenBoard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OpenBoard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_OpenBoard.Location = New System.Drawing.Point(433, 24)
        Me.btn_OpenBoard.Name = "btn_OpenBoard"
        Me.btn_OpenBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_OpenBoard.Size = New System.Drawing.Size(76, 24)
        Me.btn_OpenBoard.TabIndex = 0
        Me.btn_OpenBoard.Text = "Open Board"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me._Label5_5)
        Me.Frame3.Controls.Add(Me.Label1)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 144)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(184, 88)
        Me.Frame3.TabIndex = 8
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Move Ins (single axis)"
        '
        '_Label5_5
        '
        Me._Label5_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_5.Location = New System.Drawing.Point(128, 33)
        Me._Label5_5.Name = "_Label5_5"
        Me._Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_5.Size = New System.Drawing.Size(40, 17)
        Me._Label5_5.TabIndex = 50
        Me._Label5_5.Text = "[pulse]"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Position"
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.textBox_Error)
        Me.Frame7.Controls.Add(Me.textBox_Drving)
        Me.Frame7.Controls.Add(Me.Frame8)
        Me.Frame7.Controls.Add(Me._Label5_8)
        Me.Frame7.Controls.Add(Me._Label5_7)
        Me.Frame7.Controls.Add(Me.Label20)
        Me.Frame7.Controls.Add(Me.Label19)
        Me.Frame7.Controls.Add(Me.Label18)
        Me.Frame7.Controls.Add(Me.Label17)
        Me.Frame7.Controls.Add(Me.Label16)
        Me.Frame7.Controls.Add(Me.Label15)
        Me.Frame7.Controls.Add(Me.textBox_Logical)
        Me.Frame7.Controls.Add(Me.textBox_Accel)
        Me.Frame7.Controls.Add(Me.textBox_Real)
        Me.Frame7.Controls.Add(Me.textBox_Speed)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(8, 240)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(512, 121)
        Me.Frame7.TabIndex = 27
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Status"
        '
        'textBox_Error
        '
        Me.textBox_Error.AcceptsReturn = True
        Me.textBox_Error.AutoSize = False
        Me.textBox_Error.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Error.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Error.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Error.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Error.Location = New System.Drawing.Point(432, 92)
        Me.textBox_Error.MaxLength = 0
        Me.textBox_Error.Name = "textBox_Error"
        Me.textBox_Error.ReadOnly = True
        Me.textBox_Error.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Error.Size = New System.Drawing.Size(56, 19)
        Me.textBox_Error.TabIndex = 38
        Me.textBox_Error.Text = "0"
        '
        'textBox_Drving
        '
        Me.textBox_Drving.AcceptsReturn = True
        Me.textBox_Drving.AutoSize = False
        Me.textBox_Drving.BackColor = System.Drawing.SystemColors.Window
        Me.textBox_Drving.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textBox_Drving.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox_Drving.ForeColor = System.Drawing.SystemColors.WindowText
        Me.textBox_Drving.Location = New System.Drawing.Point(432, 67)
        Me.textBox_Drving.MaxLength = 0
        Me.textBox_Drving.Name = "textBox_Drving"
        Me.textBox_Drving.ReadOnly = True
        Me.textBox_Drving.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textBox_Drving.Size = New System.Drawing.Size(56, 19)
        Me.textBox_Drving.TabIndex = 37
        Me.textBox_Drving.Text = "0"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.radioBtn_UAxis)
        Me.Frame8.Controls.Add(Me.radioBtn_ZAxis)
        Me.Frame8.Controls.Add(Me.radioBtn_YAxis)
        Me.Frame8.Controls.Add(Me.radioBtn_XAxis)
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(48, 16)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(432, 41)
        Me.Frame8.TabIndex = 28
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Axis"
        '
        'radioBtn_UAxis
        '
        Me.radioBtn_UAxis.BackColor = System.Drawing.SystemColors.Control
        Me.radioBtn_UAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.radioBtn_UAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBtn_UAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.radioBtn_UAxis.Location = New System.Drawing.Point(360, 16)
        Me.radioBtn_UAxis.Name = "radioBtn_UAxis"
        Me.radioBtn_UAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.radioBtn_UAxis.Size = New System.Drawing.Size(56, 17)
        Me.radioBtn_UAxis.TabIndex = 32
        Me.radioBtn_UAxis.Text = "U-axis"
        '
        'radioBtn_ZAxis
        '
        Me.radioBtn_ZAxis.BackColor = System.Drawing.SystemColors.Control
        Me.radioBtn_ZAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.radioBtn_ZAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBtn_ZAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.radioBtn_ZAxis.Location = New System.Drawing.Point(240, 16)
        Me.radioBtn_ZAxis.Name = "radioBtn_ZAxis"
        Me.radioBtn_ZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.radioBtn_ZAxis.Size = New System.Drawing.Size(56, 17)
        Me.radioBtn_ZAxis.TabIndex = 31
        Me.radioBtn_ZAxis.Text = "Z-axis"
        '
        'radioBtn_YAxis
        '
        Me.radioBtn_YAxis.BackColor = System.Drawing.SystemColors.Control
        Me.radioBtn_YAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.radioBtn_YAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBtn_YAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.radioBtn_YAxis.Location = New System.Drawing.Point(120, 16)
        Me.radioBtn_YAxis.Name = "radioBtn_YAxis"
        Me.radioBtn_YAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.radioBtn_YAxis.Size = New System.Drawing.Size(64, 17)
        Me.radioBtn_YAxis.TabIndex = 30
        Me.radioBtn_YAxis.Text = "Y-axis"
        '
        'radioBtn_XAxis
        '
        Me.radioBtn_XAxis.BackColor = System.Drawing.SystemColors.Control
        Me.radioBtn_XAxis.Checked = True
        Me.radioBtn_XAxis.Cursor = System.Windows.Forms.Cursors.Default
        Me.radioBtn_XAxis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBtn_XAxis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.radioBtn_XAxis.Location = New System.Drawing.Point(24, 16)
        Me.radioBtn_XAxis.Name = "radioBtn_XAxis"
        Me.radioBtn_XAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.radioBtn_XAxis.Size = New System.Drawing.Size(56, 17)
        Me.radioBtn_XAxis.TabIndex = 29
        Me.radioBtn_XAxis.TabStop = True
        Me.radioBtn_XAxis.Text = "X-axis"
        '
        '_Label5_8
        '
        Me._Label5_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_8.Location = New System.Drawing.Point(310, 67)
        Me._Label5_8.Name = "_Label5_8"
        Me._Label5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_8.Size = New System.Drawing.Size(31, 17)
        Me._Label5_8.TabIndex = 53
        Me._Label5_8.Text = "[pps]"
        '
        '_Label5_7
        '
        Me._Label5_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_7.Location = New System.Drawing.Point(122, 68)
        Me._Label5_7.Name = "_Label5_7"
        Me._Label5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_7.Size = New System.Drawing.Size(31, 17)
        Me._Label5_7.TabIndex = 52
        Me._Label5_7.Text = "[pps]"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(386, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(33, 17)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "Error"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(386, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(41, 17)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Driving"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(32, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(41, 17)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Speed"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(24, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(41, 17)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Logical"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(197, 92)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(40, 17)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Real"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(196, 67)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(40, 17)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Accel"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(336, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Select"
        '
        'RegisterFuncDlg
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(546, 447)
        Me.Controls.Add(Me.btn_ServoOn)
        Me.Controls.Add(Me.Comb_BoardSel)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.btn_CloseBoard)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.btn_MoveIns)
        Me.Controls.Add(Me.textBox_Position)
        Me.Controls.Add(Me.btn_Stop)
        Me.Controls.Add(Me.btn_OpenBoard)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Label4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegisterFuncDlg"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "RegisterFunc"
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
