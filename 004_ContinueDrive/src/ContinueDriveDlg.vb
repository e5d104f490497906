Public Class ContinueDriveDlg
    Inherits System.Windows.Forms.Form

    Dim CurrentBoard As Byte
    Dim ErrCode As Integer
    Dim ErrMsg As String

    Dim LogicalPos(3) As Integer
    Dim isDeviceOpened As Boolean
    Private Sub ContinueDriveDlg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btn_OpenBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OpenBoard.Click
        'PCI-1240 Value Initialization
        Dim AxisNum As Byte = 0
        Dim IOSetting As Byte = 0
        Dim Speed As Integer = 1000
        Dim Acc As Integer = 10000
        Dim Dec As Integer = 20000
        Dim PresetPos As Integer = 10000
        Dim PresetNeg As Integer = 20000

        'Open the selected board
        CurrentBoard = If(comb_SelectBoard.SelectedIndex < 0, 16, comb_SelectBoard.SelectedIndex)
        ' Index 16 is the "None" item, and no selection (-1) counts as it, so both fall through to
        ' the message below.
        If CurrentBoard >= 0 And CurrentBoard < 16 Then

            ErrCode = P1240MotDevOpen(CurrentBoard)
            If ErrCode <> 0 Then
                ShowError(ErrCode)
                Exit Sub
            End If

            ErrMsg = "Board " + Str(CurrentBoard) + " Open Successfully"
            ErrCode = MsgBox(ErrMsg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
            isDeviceOpened = True

            ' The opened board is published through gCurrentBoard, and Close Board resets it to
            ' 16.
            gCurrentBoard = CurrentBoard

            'Disable the CurrentBoard select function
            comb_SelectBoard.Enabled = False
            btn_OpenBoard.Enabled = False
            btn_CloseBoard.Enabled = True
            btn_Start.Enabled = True
            btn_Stop.Enabled = True
            ' Exit stays disabled while a board is open, and Close Board enables it again.
            btn_Exit.Enabled = False
            Timer1.Enabled = True

            ' Only axis 0 gets these speed and preset values.
            ErrCode = P1240MotAxisParaSet(CurrentBoard, AxisNum, IOSetting, Speed, Acc, Dec, PresetPos, PresetNeg)
            If (ErrCode <> 0) Then
                ShowError(ErrCode)
            End If

            'Enables the continue drive and clearing the buffer .
            ErrCode = P1240InitialContiBuf(CurrentBoard, 10)
            If ErrCode <> 0 Then
                ShowError(ErrCode)
            End If
        Else
            'Open boards fail
            ErrMsg = "None any board selected"
            ErrCode = MsgBox(ErrMsg, MsgBoxStyle.OkOnly, "PCI-1240 Message")

        End If
    End Sub
    Private Sub btn_CloseBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CloseBoard.Click
        ' The timer stops before closing so that Tick does not read the board while it is being
        ' closed. It is turned back on if the close fails and the board stays open.
        Timer1.Enabled = False
        'Close opened board
        ErrCode = P1240MotDevClose(CurrentBoard)
        If ErrCode <> 0 Then
            ErrMsg = "Board " + Str(CurrentBoard) + " Close failed"
            ErrCode = MsgBox(ErrMsg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
            Timer1.Enabled = True
            Exit Sub
        Else
            ErrMsg = "Board " + Str(CurrentBoard) + " Close Successfully"
            ErrCode = MsgBox(ErrMsg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
            isDeviceOpened = False
        End If

        'Disable Stop button
        btn_Stop.Enabled = False

        'Enable the CurrentBoard select function
        comb_SelectBoard.Enabled = True
        btn_OpenBoard.Enabled = True
        btn_CloseBoard.Enabled = False
        btn_Start.Enabled = False
        btn_Stop.Enabled = False
        Timer1.Enabled = False
        btn_Exit.Enabled = True

        'Board 16 is a pseudo board
        CurrentBoard = 16
        comb_SelectBoard.SelectedIndex = 16

        ErrCode = P1240FreeContiBuf(gCurrentBoard)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If

        gCurrentBoard = 16

    End Sub

    Private Sub btn_ServoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ServoOn.Click
        'Show the ServoOnDlg
        Dim dlg As New ServoOnDlg()
        dlg.Show()

    End Sub
    Private Sub MySetContiData(ByVal End1 As Integer, ByVal End2 As Integer, ByVal End3 As Integer, ByVal Cen1 As Integer, ByVal Cen2 As Integer, ByVal iCmd As Integer, ByVal iCount As Integer)
        Dim ContiDriveBuf As MotMoveBuffer

        ' Each coordinate goes into its 32-bit word as it is, a negative one in two's complement.
        ContiDriveBuf.dwEndPoint_ax1 = CUInt(End1 And &HFFFFFFFFL)
        ContiDriveBuf.dwEndPoint_ax2 = CUInt(End2 And &HFFFFFFFFL)
        ContiDriveBuf.dwEndPoint_ax3 = CUInt(End3 And &HFFFFFFFFL)
        ContiDriveBuf.dwCenPoint_ax1 = CUInt(Cen1 And &HFFFFFFFFL)
        ContiDriveBuf.dwCenPoint_ax2 = CUInt(Cen2 And &HFFFFFFFFL)
        ' iCmd is the combo's SelectedIndex, so these cases follow the item order L2, L3, Acw,
        ' Accw. Any other index leaves wCommand unassigned.
        Select Case iCmd
            Case 0
                ContiDriveBuf.wCommand = 48
            Case 1
                ContiDriveBuf.wCommand = 49
            Case 2
                ContiDriveBuf.wCommand = 50
            Case 3
                ContiDriveBuf.wCommand = 308
        End Select

        'Set the continue drive data on board.
        ErrCode = P1240SetContiData(CurrentBoard, ContiDriveBuf, iCount)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
            Exit Sub
        End If

    End Sub
    Private Sub btn_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Start.Click
        Dim ErrorFlag As Integer = 0

        'Start the Continue drive test here, and all axises be setted
        'are driven in continuous data setted.

        '------------ Continue buffer 0  --
        MySetContiData(Integer.Parse(textBox_P1E1.Text), _
                       Integer.Parse(textBox_P1E2.Text), _
                       Integer.Parse(textBox_P1E3.Text), _
                       Integer.Parse(textBox_P1C1.Text), _
                       Integer.Parse(textBox_P1C2.Text), _
                       comboBox_Path1.SelectedIndex, 1)
        ' The error codes are ORed together so that one failed segment blocks the start. All six
        ' segments are still written. Integer.Parse throws on non-numeric text before any later
        ' segment is sent.
        ErrorFlag = ErrCode Or ErrorFlag

        '------------ Continue buffer 1  --
        MySetContiData(Integer.Parse(textBox_P2E1.Text), _
                       Integer.Parse(textBox_P2E2.Text), _
                       Integer.Parse(textBox_P2E3.Text), _
                       Integer.Parse(textBox_P2C1.Text), _
                       Integer.Parse(textBox_P2C2.Text), _
                       comboBox_Path2.SelectedIndex, 2)
        ErrorFlag = ErrCode Or ErrorFlag

        '------------ Continue buffer 2  --
        MySetContiData(Integer.Parse(textBox_P3E1.Text), _
                       Integer.Parse(textBox_P3E2.Text), _
                       Integer.Parse(textBox_P3E3.Text), _
                       Integer.Parse(textBox_P3C1.Text), _
                       Integer.Parse(textBox_P3C2.Text), _
                       comboBox_Path3.SelectedIndex, 3)
        ErrorFlag = ErrCode Or ErrorFlag

        '------------ Continue buffer 3  --
        MySetContiData(Integer.Parse(textBox_P4E1.Text), _
                       Integer.Parse(textBox_P4E2.Text), _
                       Integer.Parse(textBox_P4E3.Text), _
                       Integer.Parse(textBox_P4C1.Text), _
                       Integer.Parse(textBox_P4C2.Text), _
                       comboBox_Path4.SelectedIndex, 4)
        ErrorFlag = ErrCode Or ErrorFlag

        '------------ Continue buffer 4  --
        MySetContiData(Integer.Parse(textBox_P5E1.Text), _
                       Integer.Parse(textBox_P5E2.Text), _
                       Integer.Parse(textBox_P5E3.Text), _
                       Integer.Parse(textBox_P5C1.Text), _
                       Integer.Parse(textBox_P5C2.Text), _
                       comboBox_Path5.SelectedIndex, 5)
        ErrorFlag = ErrCode Or ErrorFlag

        '------------ Continue buffer 5  --
        MySetContiData(Integer.Parse(textBox_P6E1.Text), _
                       Integer.Parse(textBox_P6E2.Text), _
                       Integer.Parse(textBox_P6E3.Text), _
                       Integer.Parse(textBox_P6C1.Text), _
                       Integer.Parse(textBox_P6C2.Text), _
                       comboBox_Path6.SelectedIndex, 6)
        ErrorFlag = ErrCode Or ErrorFlag


        'If any set the continue data function has fail, then do not
        'drive the board.
        If ErrorFlag <> 0 Then
            Exit Sub
        End If

        '---- Drive the continue buffer content -----------------------------
        Dim bPara As Byte

        ' Axis mask: X = 1, Y = 2, Z = 4, U = 8. For example, X and Y checked gives 3. With
        ' nothing checked, 0 is passed.
        If checkBox_XAxis.Checked = True Then
            bPara = bPara Or 1
        End If
        If checkBox_YAxis.Checked = True Then
            bPara = bPara Or 2
        End If
        If checkBox_ZAxis.Checked = True Then
            bPara = bPara Or 4
        End If
        If checkBox_UAxis.Checked = True Then
            bPara = bPara Or 8
        End If


        ErrCode = P1240StartContiDrive(CurrentBoard, bPara, 0)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
            Exit Sub
        End If


    End Sub

    Private Sub btn_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Stop.Click
        'Stop the drive motion
        ErrCode = P1240MotStop(CurrentBoard, 15, 0)

    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        ' The device is closed only if an open succeeded and no close followed.
        If isDeviceOpened = True Then
            ErrCode = P1240MotDevClose(CurrentBoard)
        End If
        Me.Close()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim StrAxis As String
        Dim AxisID As Integer
        Dim MessageBuf As Integer = 0
        Dim msg As String

        'Read position of all axis and updata the caption
        ErrCode = P1240MotRdMutiReg(CurrentBoard, _
                               15, 257, _
                               LogicalPos(0), LogicalPos(1), LogicalPos(2), LogicalPos(3))
        ' On a failed read the boxes keep their last values.
        If ErrCode = 0 Then
            textBox_XPosi.Text = LogicalPos(0).ToString()
            textBox_YPosi.Text = LogicalPos(1).ToString()
            textBox_ZPosi.Text = LogicalPos(2).ToString()
            textBox_UPosi.Text = LogicalPos(3).ToString()
        End If

        'Check if any irq occurs? If any irq occurs then pcc18 will set
        'the related bit to 1. 
        ErrCode = P1240MotCheckEvent(CurrentBoard, MessageBuf, 0)
        ' Every set bit opens its own modal box, so one tick can show several messages per axis.
        If MessageBuf <> 0 Then
            ' StrAxis is set on every pass, so each message names the axis whose byte is currently
            ' in the low bits.
            For AxisID = 0 To 3   'Because this board has only 4 axis.
                Select Case AxisID
                    Case 0
                        StrAxis = "X"
                    Case 1
                        StrAxis = "Y"
                    Case 2
                        StrAxis = "Z"
                    Case 3
                        StrAxis = "U"
                End Select

                'To check motion end bit is on
                If ((MessageBuf And 1) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis End pulse Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If
                'To check position is larger than CMP(-) bit is on
                If ((MessageBuf And 2) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis P >= C- Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If
                'To check position is smaller than CMP(-) bit is on
                If ((MessageBuf And 4) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis P < C- Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If
                'To check position is larger than CMP(+) bit is on
                If ((MessageBuf And 8) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis P < C+ Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")

                End If
                'To check position is smaller than CMP(+) bit is on
                If ((MessageBuf And 16) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis P >= C+ Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If
                'To check number of pulses issued is over the CNT bit is on
                If ((MessageBuf And 32) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis C-End Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If
                'To check having pulses issued is over the CNT bit is on
                If ((MessageBuf And 64) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis C-STA Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If
                'To check driving interpolation function is completed.
                If ((MessageBuf And 128) <> 0) Then
                    msg = "Receive the " & StrAxis & " axis Drive End Irq message"
                    ErrCode = MsgBox(msg, MsgBoxStyle.OkOnly, "PCI-1240 Message")
                End If

                ' Each axis owns eight bits of MessageBuf, X in the lowest byte, then Y, Z and U.
                ' Dividing by 256 moves the next axis down into bits 0 to 7. For example, 384
                ' shows X Drive End (128), and Int(384 / 256) = 1 then shows Y End pulse.
                MessageBuf = Int(MessageBuf / (2 ^ 8))

            Next

        End If

    End Sub
End Class
