' Drives BasicDriveDlg through its own controls on the stand-in card, as a user would.
Public Class BasicDriveDlgTests
    Implements IDisposable

    ''' <summary>
    ''' This field is declared before Dlg, so the collector already exists when the dialog is built.
    ''' It records every message box text the dialog shows during the test.
    ''' </summary>
    Private ReadOnly Boxes As New MessageBoxes()
    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test gets a fresh dialog
    ''' and a fresh list of texts.
    ''' </summary>
    Private ReadOnly Dlg As New BasicDriveDlg()

    Public Sub New()
        ' The form is shown so that its controls exist and its timer ticks while the tests pump
        ' messages.
        Dlg.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' An open board is closed here so that the next test can open board 0 again. gCurrentBoard
        ' is module-wide state shared by every test.
        If Dlg.btn_CloseBoard.Enabled Then Dlg.btn_CloseBoard.PerformClick()
        Dlg.Dispose()
        Boxes.Dispose()
    End Sub

    Private Sub OpenBoard0()
        ' Index 0 of the board list is board 0, and index 16 is the entry that selects no board.
        Dlg.Comb_BoardSel.SelectedIndex = 0
        Dlg.btn_OpenBoard.PerformClick()
    End Sub

    Private Function Positions() As Integer()
        ' Reads the X, Y, Z and U position boxes that the dialog's timer refreshes. CInt throws if
        ' a box is not numeric.
        Return {CInt(Dlg.textBox_XAxis.Text), CInt(Dlg.textBox_YAxis.Text), CInt(Dlg.textBox_ZAxis.Text), CInt(Dlg.textBox_UAxis.Text)}
    End Function

    ''' <summary>
    ''' Only X and Y are set, and the Z and U boxes keep whatever state they had.
    ''' </summary>
    Private Sub CheckAxes(X As Boolean, Y As Boolean)
        Dlg.checkBox_XAxis.Checked = X
        Dlg.checkBox_YAxis.Checked = Y
    End Sub

    <Fact>
    Public Sub OpenBoard_ShowsTheParametersReadBackAndEnablesTheMoves()
        OpenBoard0()
        ' The expected text has two spaces after "Board"; the assertion matches this exact text.
        Assert.Contains("Board  0 Open Successfully", Boxes.Texts)
        ' After the open, the dialog reads back a start speed of 1000 and a drive speed of 6000 on
        ' all four axes.
        Assert.Equal({"1000", "1000", "1000", "1000", "6000", "6000", "6000", "6000"},
                     {Dlg.textBox_XSV.Text, Dlg.textBox_YSV.Text, Dlg.textBox_ZSV.Text, Dlg.textBox_USV.Text,
                      Dlg.textBox_XDV.Text, Dlg.textBox_YDV.Text, Dlg.textBox_ZDV.Text, Dlg.textBox_UDV.Text})
        Assert.True(Dlg.btn_CloseBoard.Enabled And Dlg.btn_Stop.Enabled And Dlg.btn_Move.Enabled And
                    Dlg.btn_CWLine.Enabled And Dlg.btn_CCWLine.Enabled And Dlg.btn_CWArc.Enabled And Dlg.btn_CCWArc.Enabled)
        ' Exit stays disabled while a board is open.
        Assert.False(Dlg.btn_Exit.Enabled)
        Assert.Equal(0, gCurrentBoard)
    End Sub

    <Fact>
    Public Sub OpenBoard_WithNone_OpensNothing()
        ' Choosing the no-board entry must show only the one message box and leave gCurrentBoard
        ' at 16.
        Dlg.Comb_BoardSel.SelectedIndex = 16
        Dlg.btn_OpenBoard.PerformClick()
        Assert.Equal({"None any board selected"}, Boxes.Texts)
        Assert.False(Dlg.btn_CloseBoard.Enabled)
        Assert.Equal(16, gCurrentBoard)
    End Sub

    <Fact>
    Public Sub CloseBoard_ClosesTheCardAndResetsTheForm()
        OpenBoard0()
        Dlg.btn_CloseBoard.PerformClick()
        Assert.Contains("Board  0 Close Successfully", Boxes.Texts)
        Dim Value As Integer
        ' The return code 2 shows that the card itself was closed, not only the form reset.
        Assert.Equal(2, P1240MotRdReg(0, 1, &H101, Value))
        Assert.Equal(16, Dlg.Comb_BoardSel.SelectedIndex)
        ' The two boxes are joined, so an empty result means that both the first and the last
        ' parameter box were cleared.
        Assert.Equal("", Dlg.textBox_XSV.Text & Dlg.textBox_UDV.Text)
        Assert.True(Dlg.btn_OpenBoard.Enabled And Dlg.btn_Exit.Enabled)
        Assert.False(Dlg.btn_Move.Enabled Or Dlg.btn_Stop.Enabled Or Dlg.btn_CloseBoard.Enabled)
    End Sub

    <Fact>
    Public Sub Exit_AfterCloseBoard_ClosesTheForm()
        OpenBoard0()
        Dlg.btn_CloseBoard.PerformClick()
        Dlg.btn_Exit.PerformClick()
        ' Once the board is closed, Exit disposes the form.
        Assert.True(Dlg.IsDisposed)
    End Sub

    <Fact>
    Public Sub Move_RunsEachAxisItsOwnWay_AndHomeDrivesBackToZero()
        OpenBoard0()
        ' Motion indices 1 and 2 stop X at +10000 and Y at -10000. Indices 3 and 4 keep Z rising
        ' and U falling, which the later checks confirm.
        Dlg.comboBox_AxisXMot.SelectedIndex = 1
        Dlg.comboBox_AxisYMot.SelectedIndex = 2
        Dlg.comboBox_AxisZMot.SelectedIndex = 3
        Dlg.comboBox_AxisUMot.SelectedIndex = 4
        Dlg.btn_Move.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) = 10000 And Positions()(1) = -10000, 2500))
        Dim Running = Positions()
        ' Z and U are already past 10000 in size when X and Y have stopped. Once 300 ms have been
        ' pumped they have moved further, so these two moves keep running.
        Assert.True(Running(2) > 10000 And Running(3) < -10000)
        MessageBoxes.Pump(300)
        Assert.True(Positions()(2) > Running(2) And Positions()(3) < Running(3))

        ' Index 5 drives X and Y back to zero, and index 0 sets no move on Z and U.
        Dlg.comboBox_AxisXMot.SelectedIndex = 5
        Dlg.comboBox_AxisYMot.SelectedIndex = 5
        Dlg.comboBox_AxisZMot.SelectedIndex = 0
        Dlg.comboBox_AxisUMot.SelectedIndex = 0
        Dlg.btn_Move.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) = 0 And Positions()(1) = 0, 2500))
        ' Skip(1) passes over the open message, so this checks that neither Move click raised an
        ' error box.
        Assert.Empty(Boxes.Texts.Skip(1))
    End Sub

    <Fact>
    Public Sub Move_WithEveryAxisOnNone_SaysSo()
        OpenBoard0()
        ' With all four axes set to index 0, Move has nothing to run and says so.
        For Each Motion In {Dlg.comboBox_AxisXMot, Dlg.comboBox_AxisYMot, Dlg.comboBox_AxisZMot, Dlg.comboBox_AxisUMot}
            Motion.SelectedIndex = 0
        Next
        Dlg.btn_Move.PerformClick()
        Assert.Equal("No moving function selected", Boxes.Texts.Last())
    End Sub

    <Fact>
    Public Sub Stop_HaltsTheMovingAxes()
        OpenBoard0()
        Dlg.comboBox_AxisZMot.SelectedIndex = 3
        Dlg.btn_Move.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(2) > 1000))
        Dlg.btn_Stop.PerformClick()
        ' The first pump gives the axis time to come to rest. After that, the position must not
        ' change over the next 400 ms.
        MessageBoxes.Pump(200)
        Dim Held = Positions()(2)
        MessageBoxes.Pump(400)
        Assert.Equal(Held, Positions()(2))
    End Sub

    <Fact>
    Public Sub Lines_MoveTheCheckedAxesTogether_AndNeedAnAxis()
        OpenBoard0()
        ' No axis is checked at this point, so the line is refused with driver code 6.
        Dlg.btn_CWLine.PerformClick()
        Assert.Equal("Error code 6: Axis selection not valid", Boxes.Texts.Last())

        CheckAxes(True, True)
        Dlg.btn_CWLine.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) > 3000))
        ' Halfway along, X and Y are within one pulse of each other, so the two axes run one
        ' straight line together.
        Assert.InRange(Positions()(1) - Positions()(0), -1, 1)
        ' CW Line ends at (10000, 10000), and CCW Line then returns both axes to the origin.
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) = 10000 And Positions()(1) = 10000, 3000))
        Dlg.btn_CCWLine.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) = 0 And Positions()(1) = 0, 3000))
        ' Only the open message and the one code-6 error were shown.
        Assert.Equal(2, Boxes.Texts.Count)
    End Sub

    <Fact>
    Public Sub Arcs_RunHalfCirclesBothWays_OnExactlyTwoAxes()
        OpenBoard0()
        ' With only X checked, an arc is refused with code 6. Arcs need exactly two axes.
        CheckAxes(True, False)
        Dlg.btn_CWArc.PerformClick()
        Assert.Equal("Error code 6: Axis selection not valid", Boxes.Texts.Last())

        CheckAxes(True, True)
        ' The CCW arc starts with X rising while Y goes negative.
        Dlg.btn_CCWArc.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) > 1000))
        Assert.True(Positions()(1) < 0)
        Dlg.btn_Stop.PerformClick()
        Dlg.btn_CloseBoard.PerformClick()

        ' The board is opened again before the CW arc. That arc starts the other way, with Y
        ' rising and X negative, and ends at (20000, 20000) within 9 s.
        OpenBoard0()
        Dlg.btn_CWArc.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(1) > 1000))
        Assert.True(Positions()(0) < 0)
        Assert.True(MessageBoxes.WaitFor(Function() Positions()(0) = 20000 And Positions()(1) = 20000, 9000))
    End Sub

    <Fact>
    Public Sub ServoOn_SetsAndClearsOut6OfTheCheckedAxis()
        Dim Out As Integer
        ' The lambda opens ServoOnDlg, checks X and picks the level index. It then presses OK and
        ' returns how many ServoOnDlg forms are still open.
        Dim ServoOn = Function(Level As Integer) As Integer
                          Dlg.btn_ServoOn.PerformClick()
                          Dim Servo = Application.OpenForms.OfType(Of ServoOnDlg)().Single()
                          Servo.checkBox_XAxis.Checked = True
                          Servo.combo_XAxis.SelectedIndex = Level
                          Servo.btn_Ok.PerformClick()
                          Return Application.OpenForms.OfType(Of ServoOnDlg)().Count()
                      End Function
        ' Even with no board open, OK closes the servo dialog.
        Assert.Equal(0, ServoOn(0))

        OpenBoard0()
        ServoOn(0)
        ' On board 0, axis 1, level index 0 sets the bit with value 4 in register &H216, and index
        ' 1 clears it.
        P1240MotRdReg(0, 1, &H216, Out)
        Assert.Equal(4, Out And 4)
        ServoOn(1)
        P1240MotRdReg(0, 1, &H216, Out)
        Assert.Equal(0, Out And 4)
    End Sub
End Class
