' Drives a four-axis motion board through the P1240Mot* calls. The open handler opens the board
' picked in the combo box, loads one set of speed and acceleration limits, reads back the SV and
' DV registers and starts a timer; the close and exit handlers release the board. While the timer
' runs, it polls logical positions and DV registers, and the move, line and arc buttons issue
' fixed-distance motions on the axes chosen in the combo boxes or check boxes. CurrentBoard and
' gCurrentBoard share the selected board index, where 16 means no board, and each board call
' writes its result into the shared ErrCode field.
Option Strict Off
Option Explicit On

Public Class BasicDriveDlg
    Inherits System.Windows.Forms.Form
    ' ***********************************************************************************
    ' This example program demostrates the basic board initialization, servo on/off,
    ' deceleration stop, multi-axis motion without interpolation, motion parameters setting
    ' and monitor functions. This program is developed
    ' for the PCI-1240 DSP-based system
    ' ***********************************************************************************
    Dim CurrentBoard As Byte
    ''' <summary>
    ''' Holds the result of the latest board call or MsgBox; a board call returns zero on success,
    ''' and the next call overwrites it, so it must be tested straight after the call that set it.
    ''' </summary>
    Dim ErrCode As Integer
    Dim ErrMsg As String

    ''' <summary>
    ''' Four-slot buffers indexed 0 to 3 for X, Y, Z and U, whose elements are passed to
    ''' P1240MotRdMutiReg and then shown: LogicalPos on each tick, RegSV at open, and RegDV at open
    ''' and on each tick.
    ''' </summary>
    Dim LogicalPos(3) As Integer
    Dim RegSV(3) As Integer
    Dim RegDV(3) As Integer

    ' Use for avoiding card close fail.      
    Dim isDeviceOpened As Boolean

    Private Sub BasicDriveDlg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Both indices start at 16, outside the 0 to 15 range treated as a real board, so the
        ' close handler returns early until a board has been opened.
        gCurrentBoard = 16
        CurrentBoard = 16

    End Sub

    Private Sub btn_OpenBoard_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_OpenBoard.Click
        ' Open board
        If Comb_BoardSel.SelectedIndex < 0 Then
            ' With no selection, 16 is used, so the range check below falls through to the
            ' no-board message instead of opening anything.
            CurrentBoard = 16
        Else
            CurrentBoard = CByte(Comb_BoardSel.SelectedIndex)
        End If
        ' Initial the board except board "None"
        If CurrentBoard >= 0 And CurrentBoard < 16 Then
            gCurrentBoard = CurrentBoard
            ' The open comes first; if it fails the handler leaves before any button is enabled or
            ' isDeviceOpened is set, so the form stays in its closed state.
            ErrCode = P1240MotDevOpen(CurrentBoard)
            If ErrCode <> 0 Then
                ShowError(ErrCode)
                Exit Sub
            End If
            ErrMsg = "Board " & Str(CurrentBoard) & " Open Successfully"
            ErrCode = MsgBox(ErrMsg, 0, "PCI-1240 Message")
            ' Lets the exit handler close the board only after an open that succeeded.
            isDeviceOpened = True

            ' Change controlbox's enable
            btn_CloseBoard.Enabled = True
            btn_CCWLine.Enabled = True
            btn_CWLine.Enabled = True
            btn_CCWArc.Enabled = True
            btn_CWArc.Enabled = True
            btn_Stop.Enabled = True
            Comb_BoardSel.Enabled = False
            btn_OpenBoard.Enabled = False
            btn_CloseBoard.Enabled = True
            btn_Exit.Enabled = False
            ' Polling starts only here, against an opened board; the close handler stops the timer
            ' before releasing the board.
            timer.Enabled = True
            btn_Move.Enabled = True

            Dim dwMaxSV As Integer
            Dim dwMaxDV As Integer
            Dim dwMaxAC As Integer
            Dim dwMaxDec As Integer
            Dim dwSacRate As Integer

            ' Initial the board - Axis parameters setting
            dwMaxSV = 1000
            dwMaxDV = 6000
            dwMaxAC = 48000
            dwMaxDec = 96000
            dwSacRate = 10000

            ' Set axes parameter
            ErrCode = P1240MotAxisParaSet(CurrentBoard, &H0, &H0, _
                                          dwMaxSV, dwMaxDV, dwSacRate, _
                                          dwMaxAC, dwMaxDec)
            If ErrCode <> 0 Then
                ShowError(ErrCode)
            End If

            ' Same limits again with axis mask &HF; a failure in either call is shown but does not
            ' undo the open, so the board stays open with its buttons enabled.
            ErrCode = P1240MotAxisParaSet(CurrentBoard, &HF, &H0, _
                                          dwMaxSV, dwMaxDV, dwSacRate, _
                                          dwMaxAC, dwMaxDec)
            If ErrCode <> 0 Then
                ShowError(ErrCode)
            End If

            ' Read parameters and show the parameters

            ' Read multi registers from the board, "SV" and "DV" registers
            ' Axes X, Y, Z, U SV '
            ErrCode = P1240MotRdMutiReg(CurrentBoard, &HF, &H301, RegSV(0), RegSV(1), RegSV(2), RegSV(3))
            ' The text boxes change only when the read returns zero; on failure they keep their
            ' earlier text.
            If ErrCode = 0 Then
                textBox_XSV.Text = RegSV(0).ToString
                textBox_YSV.Text = RegSV(1).ToString
                textBox_ZSV.Text = RegSV(2).ToString
                textBox_USV.Text = RegSV(3).ToString
            End If

            ' Axes X, Y, Z, U DV '
            ErrCode = P1240MotRdMutiReg(CurrentBoard, &HF, &H302, RegDV(0), RegDV(1), RegDV(2), RegDV(3))
            If ErrCode = 0 Then
                textBox_XDV.Text = RegDV(0).ToString
                textBox_YDV.Text = RegDV(1).ToString
                textBox_ZDV.Text = RegDV(2).ToString
                textBox_UDV.Text = RegDV(3).ToString
            End If
        Else   '    IF CurrentBoard >= 0 And CurrentBoard < 16 THEN
            ErrMsg = "None any board selected"
            ErrCode = MsgBox(ErrMsg, 0, "PCI-1240 Message")
        End If

    End Sub

    Private Sub btn_CloseBoard_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_CloseBoard.Click
        ' Close the board selected
        If CurrentBoard > 15 Then
            Exit Sub
        End If

        ' Close board
        timer.Enabled = False
        ErrCode = P1240MotDevClose(CurrentBoard)
        If ErrCode <> 0 Then
            ErrMsg = "Board " & Str(CurrentBoard) & " Close failed"
            ErrCode = MsgBox(ErrMsg, 0, "PCI-1240 Message")
            timer.Enabled = True
            Exit Sub
        Else
            ErrMsg = "Board " & Str(CurrentBoard) & " Close Successfully"
            ErrCode = MsgBox(ErrMsg, 0, "PCI-1240 Message")
        End If
        ' Back to 16 so the shared index again marks no board.
        gCurrentBoard = 16

        ' Change controlbox's enable
        btn_CloseBoard.Enabled = False
        btn_CCWLine.Enabled = False
        btn_CWLine.Enabled = False
        btn_CCWArc.Enabled = False
        btn_CWArc.Enabled = False
        btn_Stop.Enabled = False
        Comb_BoardSel.Enabled = True
        btn_OpenBoard.Enabled = True
        btn_CloseBoard.Enabled = False
        btn_Exit.Enabled = True
        btn_Move.Enabled = False
        Comb_BoardSel.SelectedIndex = 16
        ' Cleared only after a successful close, so a later exit does not close the board a second
        ' time.
        isDeviceOpened = False
        textBox_XSV.Text = ""
        textBox_YSV.Text = ""
        textBox_ZSV.Text = ""
        textBox_USV.Text = ""
        textBox_XDV.Text = ""
        textBox_YDV.Text = ""
        textBox_ZDV.Text = ""
        textBox_UDV.Text = ""

    End Sub

    Private Sub btn_Exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Exit.Click
        'Close the board
        If isDeviceOpened Then
            ' The result is not checked; the form closes whether or not the board close succeeds.
            ErrCode = P1240MotDevClose(CurrentBoard)
        End If

        ' End the program
        Me.Close()
    End Sub

    Private Sub btn_Stop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Stop.Click
        ' Emergency stop the selected board 
        ErrCode = P1240MotStop(CurrentBoard, &HF, &H0)

    End Sub

    Private Sub btn_ServoOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_ServoOn.Click
        ' Show Servo On/Off dialog
        Dim ServoOnOffDlgINST As New ServoOnDlg()
        ' A new dialog instance is created on each click, so several can be open at once.
        ServoOnOffDlgINST.Show()
    End Sub

    Private Sub timer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles timer.Tick
        ' Read the logical positions of axes X, Y, Z, U
        ErrCode = P1240MotRdMutiReg(CurrentBoard, &HF, &H101, LogicalPos(0), LogicalPos(1), LogicalPos(2), LogicalPos(3))
        If ErrCode = 0 Then
            textBox_XAxis.Text = LogicalPos(0).ToString
            textBox_YAxis.Text = LogicalPos(1).ToString
            textBox_ZAxis.Text = LogicalPos(2).ToString
            textBox_UAxis.Text = LogicalPos(3).ToString
        End If

        ' Read multi registers from the board, "DV" registers
        ' Axes X, Y, Z, U DV '
        ErrCode = P1240MotRdMutiReg(CurrentBoard, &HF, &H302, RegDV(0), RegDV(1), RegDV(2), RegDV(3))
        If ErrCode = 0 Then
            textBox_XDV.Text = RegDV(0).ToString
            textBox_YDV.Text = RegDV(1).ToString
            textBox_ZDV.Text = RegDV(2).ToString
            textBox_UDV.Text = RegDV(3).ToString
        End If
    End Sub

    ' Single axis motion (2 pulse output mode)
    Private Sub btn_Move_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Move.Click
        ' Each slot holds a combo's SelectedIndex: 0 means no motion, 1 to 5 pick CW
        ' point-to-point, CCW point-to-point, CW continuous, CCW continuous or home, and any other
        ' value, including -1 for no selection, does nothing. The axis argument is a single bit:
        ' X=1, Y=2, Z=4, U=8.
        Dim byCurItem(3) As Integer

        ' X axis
        byCurItem(0) = comboBox_AxisXMot.SelectedIndex
        ' The axes are commanded one after another as separate calls, not interpolated together;
        ' an error on one axis shows a message and the next axis is still commanded.
        Select Case byCurItem(0)
            Case 0
            Case 1
                CWPtP(1)
            Case 2
                CCWPtP(1)
            Case 3
                CWCont(1)
            Case 4
                CCWCont(1)
            Case 5
                Home(1)
        End Select

        ' Y axis
        byCurItem(1) = comboBox_AxisYMot.SelectedIndex
        Select Case byCurItem(1)
            Case 0
            Case 1
                CWPtP(2)
            Case 2
                CCWPtP(2)
            Case 3
                CWCont(2)
            Case 4
                CCWCont(2)
            Case 5
                Home(2)
        End Select

        ' Z axis
        byCurItem(2) = comboBox_AxisZMot.SelectedIndex
        Select Case byCurItem(2)
            Case 0
            Case 1
                CWPtP(4)
            Case 2
                CCWPtP(4)
            Case 3
                CWCont(4)
            Case 4
                CCWCont(4)
            Case 5
                Home(4)
        End Select

        ' U axis
        byCurItem(3) = comboBox_AxisUMot.SelectedIndex
        Select Case byCurItem(3)
            Case 0
            Case 1
                CWPtP(8)
            Case 2
                CCWPtP(8)
            Case 3
                CWCont(8)
            Case 4
                CCWCont(8)
            Case 5
                Home(8)
        End Select

        ' The message appears only when all four indices are exactly 0, so a combo left at -1
        ' counts as no motion but suppresses this message.
        If (byCurItem(0) = 0 And byCurItem(1) = 0 And byCurItem(2) = 0 And byCurItem(3) = 0) Then
            ErrCode = MsgBox("No moving function selected", 0, "PCI-1240 Message")
        End If
    End Sub

    ' CW point to point
    Public Sub CWPtP(ByVal byAxis As Byte)
        Dim byMode As Byte
        Dim lOffset1, lOffset2, lOffset3, lOffset4 As Long

        byMode = 0

        ' Each of the four offset arguments is set to 10000, so the same offset is supplied
        ' whichever axis bit byAxis carries.
        lOffset1 = 10000
        lOffset2 = 10000
        lOffset3 = 10000
        lOffset4 = 10000
        ErrCode = P1240MotPtp(CurrentBoard, byAxis, byMode, lOffset1, lOffset2, lOffset3, lOffset4)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' CCW point to point
    Public Sub CCWPtP(ByVal byAxis As Byte)
        Dim byMode As Byte
        Dim lOffset1, lOffset2, lOffset3, lOffset4 As Long

        byMode = 0

        ' Mirrors CWPtP with every offset negated to -10000; the sign is the only difference.
        lOffset1 = -10000
        lOffset2 = -10000
        lOffset3 = -10000
        lOffset4 = -10000
        ErrCode = P1240MotPtp(CurrentBoard, byAxis, byMode, lOffset1, lOffset2, lOffset3, lOffset4)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' Clockwise continuous move 
    Public Sub CWCont(ByVal byAxis As Byte)
        Dim byDirect As Byte

        ' The direction byte is the only difference from CCWCont, which passes 1.
        byDirect = &H0  ' CW direction

        ErrCode = P1240MotCmove(CurrentBoard, byAxis, byDirect)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' Counter clockwise continuous move 
    Public Sub CCWCont(ByVal byAxis As Byte)
        Dim byDirect As Byte

        byDirect = &H1  ' CCW direction

        ErrCode = P1240MotCmove(CurrentBoard, byAxis, byDirect)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' Home
    Public Sub Home(ByVal byAxis As Byte)
        ' Homing takes only the board and the axis bit; any nonzero result goes to ShowError.
        ErrCode = P1240MotHome(CurrentBoard, byAxis)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' CCW Line
    Private Sub btn_CCWLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_CCWLine.Click
        Dim byMode As Byte
        Dim byAxisArray As Byte
        Dim lOffset1, lOffset2, lOffset3, lOffset4 As Integer

        ' Selected axes 
        If checkBox_XAxis.Checked Then
            ' byAxisArray starts at 0 and gains one bit per checked box, e.g. X and Z checked
            ' gives 1 Or 4 = 5; with nothing checked, mask 0 is passed on unchanged.
            byAxisArray = byAxisArray Or &H1
        End If
        If checkBox_YAxis.Checked Then
            byAxisArray = byAxisArray Or &H2
        End If
        If checkBox_ZAxis.Checked Then
            byAxisArray = byAxisArray Or &H4
        End If
        If checkBox_UAxis.Checked Then
            byAxisArray = byAxisArray Or &H8
        End If

        byMode = 0

        ' CCW
        lOffset1 = -10000
        lOffset2 = -10000
        lOffset3 = -10000
        lOffset4 = -10000
        ErrCode = P1240MotLine(CurrentBoard, byAxisArray, byMode, lOffset1, lOffset2, lOffset3, lOffset4)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' CW Line
    Private Sub btn_CWLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_CWLine.Click
        Dim byMode As Byte
        Dim byAxisArray As Byte
        Dim lOffset1, lOffset2, lOffset3, lOffset4 As Integer

        ' Selected axes 
        If checkBox_XAxis.Checked Then
            ' Same mask building as the CCW line handler; only the sign of the offsets differs.
            byAxisArray = byAxisArray Or &H1
        End If
        If checkBox_YAxis.Checked Then
            byAxisArray = byAxisArray Or &H2
        End If
        If checkBox_ZAxis.Checked Then
            byAxisArray = byAxisArray Or &H4
        End If
        If checkBox_UAxis.Checked Then
            byAxisArray = byAxisArray Or &H8
        End If

        byMode = 0

        ' CW
        lOffset1 = 10000
        lOffset2 = 10000
        lOffset3 = 10000
        lOffset4 = 10000
        ErrCode = P1240MotLine(CurrentBoard, byAxisArray, byMode, lOffset1, lOffset2, lOffset3, lOffset4)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' CCW Arc 
    Private Sub btn_CCWArc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_CCWArc.Click
        Dim dTheta As Double
        Dim byMode As Byte
        Dim lCenter1, lCenter2 As Integer
        Dim byAxisArray As Byte

        ' Selected axes 
        If checkBox_XAxis.Checked Then
            ' The arc uses the same check-box mask as the line handlers.
            byAxisArray = byAxisArray Or &H1
        End If
        If checkBox_YAxis.Checked Then
            byAxisArray = byAxisArray Or &H2
        End If
        If checkBox_ZAxis.Checked Then
            byAxisArray = byAxisArray Or &H4
        End If
        If checkBox_UAxis.Checked Then
            byAxisArray = byAxisArray Or &H8
        End If

        byMode = 0

        ' Set CENTER offset form current position, CCW
        lCenter1 = 10000
        lCenter2 = 10000
        dTheta = -180.0

        ErrCode = P1240MotArcTheta(CurrentBoard, byAxisArray, byMode, lCenter1, lCenter2, dTheta)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub

    ' CW Arc
    Private Sub btn_CWArc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_CWArc.Click
        Dim dTheta As Double
        Dim byMode As Byte
        Dim lCenter1, lCenter2 As Integer
        Dim byAxisArray As Byte

        ' Selected axes 
        If checkBox_XAxis.Checked Then
            ' Same mask building as the CCW arc handler.
            byAxisArray = byAxisArray Or &H1
        End If
        If checkBox_YAxis.Checked Then
            byAxisArray = byAxisArray Or &H2
        End If
        If checkBox_ZAxis.Checked Then
            byAxisArray = byAxisArray Or &H4
        End If
        If checkBox_UAxis.Checked Then
            byAxisArray = byAxisArray Or &H8
        End If

        byMode = 0
        ' CW
        lCenter1 = 10000
        lCenter2 = 10000
        ' Same center as the CCW arc with theta negated to +180.
        dTheta = 180.0

        ErrCode = P1240MotArcTheta(CurrentBoard, byAxisArray, byMode, lCenter1, lCenter2, dTheta)
        If ErrCode <> 0 Then
            ShowError(ErrCode)
        End If
    End Sub
End Class
