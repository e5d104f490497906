' Drives RegisterFuncDlg through its own controls on the stand-in card, as a user would.
Public Class RegisterFuncDlgTests
    Implements IDisposable

    ''' <summary>
    ''' This field comes before the dialog, so every message box the dialog shows during the test is
    ''' collected.
    ''' </summary>
    Private ReadOnly Boxes As New MessageBoxes()
    Private ReadOnly Dlg As New RegisterFuncDlg()

    Public Sub New()
        ' gCurrentBoard is module state, so it is reset to the no-board value before each dialog
        ' is shown. This keeps a board number left by an earlier test from carrying over.
        gCurrentBoard = 16
        Dlg.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Dlg.btn_CloseBoard.Enabled Then Dlg.btn_CloseBoard.PerformClick()
        Dlg.Dispose()
        Boxes.Dispose()
    End Sub

    Private Sub OpenBoard0()
        Dlg.Comb_BoardSel.SelectedIndex = 0
        Dlg.btn_OpenBoard.PerformClick()
    End Sub

    Private Function Logical() As Integer
        ' The logical position box is refreshed by the dialog's polling. CInt throws if it holds
        ' text.
        Return CInt(Dlg.textBox_Logical.Text)
    End Function

    <Fact>
    Public Sub OpenBoard_EnablesTheMoves_AndNoneOpensNothing()
        ' Index -1 (nothing selected) and index 16 must both give the no-board message. The list
        ' is cleared each round so that First sees only that round's box.
        For Each Index In {-1, 16}
            Dlg.Comb_BoardSel.SelectedIndex = Index
            Dlg.btn_OpenBoard.PerformClick()
            Assert.Equal("None any board selected", Boxes.Texts.First())
            Boxes.Texts.Clear()
        Next
        ' Neither refused open enabled the moves.
        Assert.False(Dlg.btn_MoveIns.Enabled)

        OpenBoard0()
        Assert.Equal({"Board  0 Open Successfully"}, Boxes.Texts)
        Assert.True(Dlg.btn_MoveIns.Enabled And Dlg.btn_MoveCircle.Enabled And Dlg.btn_Stop.Enabled And Dlg.btn_CloseBoard.Enabled)
    End Sub

    <Fact>
    Public Sub MoveIns_DrivesXAtTheGivenSpeedToThePosition()
        OpenBoard0()
        ' Seen keeps each "driving/speed" pair observed while polling. A pair of "1/8000" means
        ' that the axis was once seen driving at 8000.
        Dim Seen As New HashSet(Of String)
        Dlg.btn_MoveIns.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function()
                                             Seen.Add(Dlg.textBox_Drving.Text & "/" & Dlg.textBox_Speed.Text)
                                             ' The wait ends when the driving flag reads 0 and the
                                             ' logical position reads 2000.
                                             Return Dlg.textBox_Drving.Text = "0" And Logical() = 2000
                                         End Function))
        Assert.Contains("1/8000", Seen)
        ' Once stopped, the real position matches the logical target of 2000.
        Assert.Equal("2000", Dlg.textBox_Real.Text)
        Assert.Equal({"Board  0 Open Successfully"}, Boxes.Texts)
    End Sub

    <Fact>
    Public Sub MoveIns_RefusesTwoAxes_Text_AndASpeedOutOfRange()
        OpenBoard0()
        ' X works alone, but checking Y as well makes MoveIns fail with code 6.
        Dlg.checkBox_AxisY.Checked = True
        Dlg.btn_MoveIns.PerformClick()
        Assert.Equal("Error code 6: Axis selection not valid", Boxes.Texts.Last())
        Dlg.checkBox_AxisY.Checked = False

        ' Text in the speed box is caught before any driver call: the box names the problem, takes
        ' the focus, and X stays at 0.
        Dlg.textBox_DV.Text = "abc"
        Dlg.btn_MoveIns.PerformClick()
        Assert.Equal("Please input an Integer", Boxes.Texts.Last())
        Assert.Same(Dlg.textBox_DV, Dlg.ActiveControl)
        MessageBoxes.Pump(300)
        Assert.Equal(0, Logical())

        Dlg.textBox_DV.Text = "8000"
        ' A negative acceleration gets the same message, with the focus on that box.
        Dlg.textBox_AC.Text = "-1"
        Dlg.btn_MoveIns.PerformClick()
        Assert.Equal("Please input an Integer", Boxes.Texts.Last())
        Assert.Same(Dlg.textBox_AC, Dlg.ActiveControl)
        Dlg.textBox_AC.Text = "60000"

        ' 9000 parses as a valid integer, but the driver refuses it with code 7. Contains is used
        ' because other boxes may follow.
        Dlg.textBox_DV.Text = "9000"
        Dlg.btn_MoveIns.PerformClick()
        Assert.Contains("Error code 7: Parameter not valid", Boxes.Texts)
    End Sub

    <Fact>
    Public Sub Status_ShowsTheAxisOfTheCheckedRadioButton()
        OpenBoard0()
        Dlg.btn_MoveIns.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Logical() = 2000))
        ' The radio buttons only choose which axis the status boxes show. Y never moved, so it
        ' reads 0, and switching back shows X at 2000 again.
        Dlg.radioBtn_YAxis.Checked = True
        Assert.True(MessageBoxes.WaitFor(Function() Logical() = 0 And Dlg.textBox_Real.Text = "0", 500))
        Dlg.radioBtn_XAxis.Checked = True
        Assert.True(MessageBoxes.WaitFor(Function() Logical() = 2000, 500))
    End Sub

    <Fact>
    Public Sub MoveCircle_RunsAWholeCircle_ClockwiseUnlessCCWIsChecked()
        OpenBoard0()
        Dlg.checkBox_AxisY.Checked = True
        ' From (0, 0) about (3000, 3000), X first falls going clockwise and first rises the other way.
        Dlg.btn_MoveCircle.PerformClick()
        ' The wait lasts until X has moved more than 500, so that its sign gives the direction.
        Assert.True(MessageBoxes.WaitFor(Function() Math.Abs(Logical()) > 500))
        Assert.True(Logical() < 0)
        ' A whole circle brings X back to 0 with the driving flag clear.
        Assert.True(MessageBoxes.WaitFor(Function() Logical() = 0 And Dlg.textBox_Drving.Text = "0"))

        Dlg.checkBox_CCW.Checked = True
        Dlg.btn_MoveCircle.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Math.Abs(Logical()) > 500))
        Assert.True(Logical() > 0)
        ' Stop ends the CCW circle before the next step.
        Dlg.btn_Stop.PerformClick()

        ' With Y unchecked, the circle has one axis and is refused with code 6.
        Dlg.checkBox_AxisY.Checked = False
        Dlg.btn_MoveCircle.PerformClick()
        Assert.Equal("Error code 6: Axis selection not valid", Boxes.Texts.Last())
    End Sub

    <Fact>
    Public Sub Stop_HaltsTheAxisAndThePolling()
        OpenBoard0()
        ' The target is far away, so the axis is still moving when Stop is pressed.
        Dlg.textBox_Position.Text = "100000"
        Dlg.btn_MoveIns.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() Logical() > 1000))
        Dlg.btn_Stop.PerformClick()
        ' Stop also turns off the polling timer.
        Assert.False(Dlg.Timer1.Enabled)
        Dim Before, After As Integer
        ' The theoretical register is read straight from the card twice, 300 ms apart. Equal
        ' values show that the axis has halted even though the form no longer polls.
        P1240GetTheorecticalRegister(0, 1, Before)
        MessageBoxes.Pump(300)
        P1240GetTheorecticalRegister(0, 1, After)
        Assert.Equal(Before, After)
        Assert.Equal({"Board  0 Open Successfully"}, Boxes.Texts)
    End Sub

    <Fact>
    Public Sub CloseBoard_ClosesTheCardAndResetsTheButtons()
        OpenBoard0()
        Dlg.btn_CloseBoard.PerformClick()
        Assert.Equal("Board  0 Close Successfully", Boxes.Texts.Last())
        Dim Value As Integer
        ' Once the board is closed, reading its register gives code 2.
        Assert.Equal(2, P1240MotRdReg(0, 1, &H101, Value))
        Assert.Equal(16, Dlg.Comb_BoardSel.SelectedIndex)
        Assert.True(Dlg.btn_OpenBoard.Enabled)
        Assert.False(Dlg.btn_MoveIns.Enabled Or Dlg.btn_MoveCircle.Enabled Or Dlg.btn_Stop.Enabled Or Dlg.btn_CloseBoard.Enabled)
    End Sub

    <Fact>
    Public Sub ServoOn_SetsAndClearsOut6OfTheCheckedAxis()
        OpenBoard0()
        Dim Out As Integer
        ' Level index 0 sets the bit with value 4 in register &H216 of board 0, axis 1, and index
        ' 1 clears it.
        For Each Level In {0, 1}
            Dlg.btn_ServoOn.PerformClick()
            Dim Servo = Application.OpenForms.OfType(Of ServoOnDlg)().Single()
            Servo.checkBox_XAxis.Checked = True
            Servo.combo_XAxis.SelectedIndex = Level
            Servo.btn_Ok.PerformClick()
            P1240MotRdReg(0, 1, &H216, Out)
            Assert.Equal(If(Level = 0, 4, 0), Out And 4)
        Next
    End Sub
End Class
