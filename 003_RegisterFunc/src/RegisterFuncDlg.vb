'*
'* DESCRITPION: VB example for PCI-1240, Used Register operation function.
'*    Used this function to manupulate PCI-1240 by reg operation.
'*
Option Explicit On
''' <summary>
''' This form drives one PCI-1240 card through register-level calls. A move needs an opened board,
''' and Timer1 polls the axis held in getaxis.
''' </summary>
Public Class RegisterFuncDlg
    Inherits System.Windows.Forms.Form
    ' The Currend board wil be selected by the Comb_BoardSel control array. 
    ' The maximum borad can be regonized depend on the parameter specufied 
    ' under the Control Pannel.
    '
    Dim CurrentBoard As Byte  '  The Selected Board Number.
    Dim ret As Integer        '  The return value from the control
    ''' <summary>
    ''' axis is the bit mask built from the Axis Setting check boxes for each move.
    ''' </summary>
    Dim axis As Byte
    ''' <summary>
    ''' getaxis is a single axis bit (1, 2, 4 or 8) chosen by the Status radio buttons.
    ''' </summary>
    Dim getaxis As Byte
    Dim i As Integer
    Dim isDeviceOpened As Boolean
    Dim isIpoMotion As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub RegisterFuncDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btn_OpenBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OpenBoard.Click
        Dim MaxVel, Acc, Dec, Jar As Integer
        Dim lRet As Long
        Dim lsErrStrMsg As String

        ' No selection (-1) counts as the "None" entry.
        CurrentBoard = If(Me.Comb_BoardSel.SelectedIndex < 0, 16, Me.Comb_BoardSel.SelectedIndex)
        ' Indexes 0 to 15 are boards. Index 16 is the "None" entry, which opens nothing.
        If (CurrentBoard >= 0) And (CurrentBoard < 16) Then
            lRet = P1240MotDevOpen(CurrentBoard)
            If lRet <> 0 Then
                ShowError(lRet)
                Exit Sub
            Else

                ' Str puts a leading space before a non-negative number, so the text reads "Board
                ' 3 ...".
                lsErrStrMsg = "Board " & Str(CurrentBoard) & " Open Successfully"
                lRet = MsgBox(lsErrStrMsg, 0, "PCI-1240 Message")

                isDeviceOpened = True

                btn_Stop.Enabled = True
                btn_CloseBoard.Enabled = True
                btn_MoveIns.Enabled = True
                btn_MoveCircle.Enabled = True

                btn_OpenBoard.Enabled = False

                ' Make the selected board to be the Current board
                ' in order to get new board parameter
                ' =========================================================
                gCurrentBoard = CurrentBoard

            End If
        Else
            lsErrStrMsg = "None any board selected"
            lRet = MsgBox(lsErrStrMsg, 0, "PCI-1240 Message")
            Exit Sub
        End If

        'before move , setup the parameters.
        MaxVel = 1000
        Acc = 6000
        Jar = 48000
        Dec = 96000
        Dim Lvl As Integer
        Lvl = 8000

        ' These calls run only on the board just opened.
        lRet = P1240MotAxisParaSet(CurrentBoard, 0, 0, MaxVel, Acc, Lvl, Jar, Dec)

        If lRet <> 0 Then
            ShowError(lRet)
        End If

        ' 15 sets all four axis bits (X=1, Y=2, Z=4, U=8).
        lRet = P1240MotAxisParaSet(CurrentBoard, 15, 0, MaxVel, Acc, Lvl, Jar, Dec)
        If lRet <> 0 Then
            ShowError(lRet)
        End If

    End Sub

    Private Sub btn_CloseBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CloseBoard.Click
        ' Polling stops before closing so that no tick reads a card that is being closed. It is
        ' switched back on if the close fails.
        Timer1.Enabled = False

        Dim lRet As Integer
        lRet = P1240MotDevClose(CurrentBoard)
        Dim lsErrStrMsg As String

        If lRet <> 0 Then
            lsErrStrMsg = "Board " & Str(CurrentBoard) & " Close failed"
            lRet = MsgBox(lsErrStrMsg, 0, "PCI-1240 Message")
            Timer1.Enabled = True

            Exit Sub
        Else
            lsErrStrMsg = "Board " & Str(CurrentBoard) & " Close Successfully"
            lRet = MsgBox(lsErrStrMsg, 0, "PCI-1240 Message")
            isDeviceOpened = False

            Comb_BoardSel.Enabled = True
            btn_OpenBoard.Enabled = True
            btn_Stop.Enabled = False
            btn_CloseBoard.Enabled = False
            btn_MoveIns.Enabled = False
            btn_MoveCircle.Enabled = False

            Timer1.Enabled = False

            ' Set the gCurrentBoard to the InValid board number.
            ' So the UI may reget new parameters if you open new board.
            '=================================================================
            CurrentBoard = 16
            Comb_BoardSel.SelectedIndex = 16
            gCurrentBoard = 16

        End If
    End Sub

    Private Sub btn_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Stop.Click

        Timer1.Enabled = False
        ' Both 15 arguments cover all four axis bits. Polling stops first so the status boxes keep
        ' their last values.
        ShowError(P1240MotStop(CurrentBoard, 15, 15))

    End Sub

    ''' <summary>
    ''' Each click creates and shows a new modeless ServoOnDlg.
    ''' </summary>
    Private Sub btn_ServoOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ServoOn.Click
        Dim ServoToolDLG As ServoOnDlg
        ServoToolDLG = New ServoOnDlg
        ServoToolDLG.Show()
    End Sub

    Private Sub btn_MoveIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MoveIns.Click
        If (Not (CheckInput())) Then
            Exit Sub
        End If
        axis = 0
        If (checkBox_AxisX.Checked = True) Then
            axis = &H1
        End If
        If (checkBox_AxisY.Checked = True) Then
            axis = axis Or &H2
        End If
        If (checkBox_AxisZ.Checked = True) Then
            axis = axis Or &H4
        End If
        If (checkBox_AxisU.Checked = True) Then
            axis = axis Or &H8
        End If

        ' Move Ins accepts exactly one axis bit. No axis or several axes are reported through
        ' ShowError(6) and nothing moves.
        If (axis <> &H1) And (axis <> &H2) And (axis <> &H4) And (axis <> &H8) Then
            ShowError(6)
        Else
            ' Setup the low speed for the axis.
            ' The StartSpeed can only be set before first move after open board
            ' or after MotStop or after axis moving end.
            ' Every bit of the axis parameter stands for one axis, so the axis can
            ' combine multi-axis like 0x3 stands for x and y axis.
            ShowError(P1240SetStartSpeed(CurrentBoard, axis, UInteger.Parse(textBox_SV.Text)))
            '
            ' Setup the velocity for the axis.
            ' The Velocity value can be update in the middle of a driving.
            ShowError(P1240SetDrivingSpeed(CurrentBoard, axis, UInteger.Parse(textBox_DV.Text)))
            '
            ' Setup the Acceleration value for the axis.
            ' The Acceleration value can be update in the middle of driving.
            ShowError(P1240SetAcceleration(CurrentBoard, axis, UInteger.Parse(textBox_AC.Text)))
            '
            ' Setup the Jerk value for the axis.
            ' The Jerk value can be update in the middle of driving.
            ShowError(P1240SetJerk(CurrentBoard, axis, UInteger.Parse(textBox_AK.Text)))
            '
            ' Move distance count pulse from current position.
            ' When the distance is positive value, then move
            ' the axis forward else move the axis reverse.
            ShowError(P1240MoveIns(CurrentBoard, axis, Integer.Parse(textBox_Position.Text)))
            '
            isIpoMotion = False
        End If
        ' Polling starts even when the axis check above rejected the move.
        Timer1.Enabled = True
        '
    End Sub

    Private Sub btn_MoveCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MoveCircle.Click
        If (Not (CheckInput())) Then
            Exit Sub
        End If
        axis = 0
        If (checkBox_AxisX.Checked = True) Then
            axis = &H1
        End If
        If (checkBox_AxisY.Checked = True) Then
            axis = axis Or &H2
        End If
        If (checkBox_AxisZ.Checked = True) Then
            axis = axis Or &H4
        End If
        If (checkBox_AxisU.Checked = True) Then
            axis = axis Or &H8
        End If

        ' The Start speed has same speed for all axises, so here 
        ' default Velocity for X-axis can be set for IPO motion.
        '################################################################
        ShowError(P1240SetStartSpeed(CurrentBoard, 0, UInteger.Parse(textBox_SV.Text)))

        ShowError(P1240SetDrivingSpeed(CurrentBoard, 0, UInteger.Parse(textBox_DV.Text)))

        ShowError(P1240SetAcceleration(CurrentBoard, 0, UInteger.Parse(textBox_AC.Text)))

        ShowError(P1240SetJerk(CurrentBoard, 0, UInteger.Parse(textBox_AK.Text)))

        ' The deceleration reuses the AC box value, so it always equals the acceleration.
        ShowError(P1240SetDeceleration(CurrentBoard, 0, UInteger.Parse(textBox_AC.Text), 0))

        ShowError(P1240MoveCircle(CurrentBoard, axis, If(checkBox_CCW.Checked, 1, 0), Integer.Parse(textBox_Center1.Text), Integer.Parse(textBox_Center2.Text)))

        ' This flag makes Timer1_Tick read speed and acceleration from registers &H105 and &H106
        ' instead of scaling them.
        isIpoMotion = True
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim lState, lError, lCurrentSpeed, lCurrentAccel, lRegData As Integer
        lState = 0
        lError = 0
        lCurrentSpeed = 0
        lCurrentAccel = 0
        lRegData = 0

        ' If using register command, please call the reading back
        ' as follow:
        ' the DT(Data bit) include two type information: 
        ' the DT(Data bit) = (register Type address) or (current axis)
        ' register Type address is high byte, current axis is low byte.
        '
        ' about Register type address, please reference PCI1240 manual and hardware register address
        ' Also Can reference DLL function item
        '
        ' current axis definition:
        ' x-axis=01,y-axis=02,z-axis=04,u-axis=08. 
        ' The axis parameter can be coded by follow rule:
        ' Every bit stands for one axis,so the axis can combine
        ' multi-axis like 0x3 stands for x-axis and y-axis
        ShowError(P1240MotRdReg(CurrentBoard, getaxis, &H300, lRegData))
        ShowError(P1240GetDriverState(CurrentBoard, getaxis, lState))
        ' Option Strict is off, so the Integer is converted to text implicitly.
        textBox_Drving.Text = lState

        ShowError(P1240GetError(CurrentBoard, getaxis, lError))

        textBox_Error.Text = lError

        ' !! Can not be read for PCI-1240.
        ShowError(P1240GetSpeed(CurrentBoard, getaxis, lCurrentSpeed))
        ' VB "/" divides as Double and the product is rounded back into an Integer. For example,
        ' raw 8 with lRegData 8000 gives a factor of 1000, so 8000 is shown. With lRegData 0 (the
        ' read failed) the factor would be infinite, so the raw value is kept.
        If lRegData <> 0 Then lCurrentSpeed = lCurrentSpeed * (8000000 / lRegData)
        If isIpoMotion Then
            ' During an interpolated move, the raw register value replaces the scaled speed
            ' computed above.
            ShowError(P1240MotRdReg(CurrentBoard, getaxis, &H105, lCurrentSpeed))
        End If
        textBox_Speed.Text = lCurrentSpeed

        ' Note: Now use the same function but different accel unit.
        ShowError(P1240GetAcel(CurrentBoard, getaxis, lCurrentAccel))
        ' The raw acceleration is scaled by 125 and then by the same clock factor. For example,
        ' raw 48 with lRegData 8000 gives 48*125 = 6000, then 6000*1000 = 6,000,000. The
        ' multiplication by 125 is checked Integer arithmetic, so raw values above about 17
        ' million overflow.
        lCurrentAccel = lCurrentAccel * 125
        If lRegData <> 0 Then lCurrentAccel = lCurrentAccel * (8000000 / lRegData)
        If isIpoMotion Then
            ShowError(P1240MotRdReg(CurrentBoard, getaxis, &H106, lCurrentAccel))
        End If
        textBox_Accel.Text = lCurrentAccel

        'For the PCI-1240, the updation for the current position
        ' will need much time, so you may use theoretical counter
        ' register value instead of current position value.
        ShowError(P1240GetPracticalRegister(CurrentBoard, getaxis, lState))
        textBox_Real.Text = lState

        ShowError(P1240GetTheorecticalRegister(CurrentBoard, getaxis, lState))
        textBox_Logical.Text = lState
    End Sub

    ''' <summary>
    ''' The values 1, 2, 4 and 8 match the bits used to build axis in the move handlers.
    ''' </summary>
    Private Sub radioBtn_XAxis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBtn_XAxis.CheckedChanged
        getaxis = 1
    End Sub

    Private Sub radioBtn_YAxis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBtn_YAxis.CheckedChanged
        getaxis = 2
    End Sub

    Private Sub radioBtn_ZAxis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBtn_ZAxis.CheckedChanged
        getaxis = 4
    End Sub

    Private Sub radioBtn_UAxis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBtn_UAxis.CheckedChanged
        getaxis = 8
    End Sub

    'Check user input for every text input box
    Private Function CheckInput() As Boolean
        ' All seven boxes are checked on every move, the circle centres included. The four speed
        ' boxes take no negative value, as the moves parse them unsigned. The first box that fails
        ' receives focus and the check stops there.
        Try
            UInt32.Parse(textBox_SV.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_SV.Focus()
            textBox_SV.SelectAll()
            Return False
        End Try
        Try
            UInt32.Parse(textBox_DV.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_DV.Focus()
            textBox_DV.SelectAll()
            Return False
        End Try
        Try
            UInt32.Parse(textBox_AC.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_AC.Focus()
            textBox_AC.SelectAll()
            Return False
        End Try
        Try
            UInt32.Parse(textBox_AK.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_AK.Focus()
            textBox_AK.SelectAll()
            Return False
        End Try
        Try
            Int32.Parse(textBox_Position.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_Position.Focus()
            textBox_Position.SelectAll()
            Return False
        End Try
        Try
            Int32.Parse(textBox_Center1.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_Center1.Focus()
            textBox_Center1.SelectAll()
            Return False
        End Try
        Try
            Int32.Parse(textBox_Center2.Text)
        Catch ex As Exception
            MessageBox.Show("Please input an Integer", "RegisterFunc")
            textBox_Center2.Focus()
            textBox_Center2.SelectAll()
            Return False
        End Try
        Return True
    End Function

End Class
