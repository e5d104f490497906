' Drives ContinueDriveDlg through its own controls on the stand-in card, as a user would.
Public Class ContinueDriveDlgTests
    Implements IDisposable

    Private ReadOnly Boxes As New MessageBoxes()
    Private ReadOnly Dlg As New ContinueDriveDlg()

    Public Sub New()
        ' The shared gCurrentBoard is reset, so each test starts with no board recorded.
        gCurrentBoard = 16
        Dlg.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Dlg.btn_CloseBoard.Enabled Then Dlg.btn_CloseBoard.PerformClick()
        Dlg.Dispose()
        Boxes.Dispose()
    End Sub

    Private Sub OpenBoard(Board As Integer)
        ' The index is the board number. -1 means nothing is selected, and 16 is the no-board
        ' entry.
        Dlg.comb_SelectBoard.SelectedIndex = Board
        Dlg.btn_OpenBoard.PerformClick()
    End Sub

    Private Function X() As Integer
        Return CInt(Dlg.textBox_XPosi.Text)
    End Function

    Private Function Y() As Integer
        Return CInt(Dlg.textBox_YPosi.Text)
    End Function

    Private Sub CheckAxes(XAxis As Boolean, YAxis As Boolean)
        Dlg.checkBox_XAxis.Checked = XAxis
        Dlg.checkBox_YAxis.Checked = YAxis
    End Sub

    <Fact>
    Public Sub OpenBoard_EnablesTheDrive_AndNoneOpensNothing()
        ' Both refused opens show the no-board message and leave Start disabled.
        OpenBoard(-1)
        OpenBoard(16)
        Assert.Equal({"None any board selected", "None any board selected"}, Boxes.Texts)
        Assert.False(Dlg.btn_Start.Enabled)

        OpenBoard(0)
        Assert.Equal("Board  0 Open Successfully", Boxes.Texts.Last())
        Assert.True(Dlg.btn_Start.Enabled And Dlg.btn_Stop.Enabled And Dlg.btn_CloseBoard.Enabled)
        Assert.False(Dlg.btn_Exit.Enabled)
        ' Opening a board starts the dialog's polling timer.
        Assert.True(Dlg.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Start_RunsTheSixLinesOnBoard1_ThenReportsTheDriveEnd()
        ' The default paths run on board 1 and end at (6000, 6000).
        OpenBoard(1)
        CheckAxes(True, True)
        Dlg.btn_Start.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() X() = 6000 And Y() = 6000))
        ' The test waits for a second box, then pumps 300 ms more so that any third box would also
        ' be caught. Only the X axis drive-end message may follow the open.
        Assert.True(MessageBoxes.WaitFor(Function() Boxes.Texts.Count = 2))
        MessageBoxes.Pump(300)
        Assert.Equal({"Board  1 Open Successfully", "Receive the X axis Drive End Irq message"}, Boxes.Texts)
    End Sub

    <Fact>
    Public Sub Start_RunsTwoClockwiseHalfCircles_ThenTheLines()
        OpenBoard(0)
        CheckAxes(True, True)
        ' Paths 1 and 2 are both set to index 2. Each has the relative end (2000, 0) and the
        ' centre (1000, 0), which makes a half circle of radius 1000.
        For Each Path In {1, 2}
            Dim Number = CStr(Path)
            CType(Dlg.Controls.Find("comboBox_Path" & Number, True).Single(), ComboBox).SelectedIndex = 2
            Dlg.Controls.Find("textBox_P" & Number & "E1", True).Single().Text = "2000"
            Dlg.Controls.Find("textBox_P" & Number & "E2", True).Single().Text = "0"
            Dlg.Controls.Find("textBox_P" & Number & "C1", True).Single().Text = "1000"
            Dlg.Controls.Find("textBox_P" & Number & "C2", True).Single().Text = "0"
        Next
        Dim HighestY = 0, LowestY = 0
        Dlg.btn_Start.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function()
                                             ' While X is below 4000, the drive is still on the
                                             ' arcs, so the Y extremes of the arcs are tracked.
                                             If X() < 4000 Then HighestY = Math.Max(HighestY, Y()) : LowestY = Math.Min(LowestY, Y())
                                             ' The arcs add (4000, 0), and the other four paths
                                             ' still add (4000, 4000), which gives (8000, 4000).
                                             Return X() = 8000 And Y() = 4000
                                         End Function))
        ' A peak between 500 and 1000 fits radius 1000. A low of 0 shows that both clockwise arcs
        ' stay on the positive Y side.
        Assert.InRange(HighestY, 500, 1000)
        Assert.Equal(0, LowestY)
    End Sub

    <Fact>
    Public Sub Start_TakesNegativeCoordinates()
        OpenBoard(0)
        CheckAxes(True, True)
        ' Path 1 becomes (-3000, -2000). The awaited (2000, 3000) means the other five paths add
        ' (5000, 5000).
        Dlg.textBox_P1E1.Text = "-3000"
        Dlg.textBox_P1E2.Text = "-2000"
        Dlg.btn_Start.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() X() = 2000 And Y() = 3000))
    End Sub

    <Fact>
    Public Sub Start_NeedsTheAxesThePathsUse()
        OpenBoard(0)
        ' With no axes checked, Start is refused with code 6.
        CheckAxes(False, False)
        Dlg.btn_Start.PerformClick()
        Assert.Equal("Error code 6: Axis selection not valid", Boxes.Texts.Last())

        CheckAxes(True, True)
        ' Index 1 on path 1 is refused with code 6 even with X and Y checked. X staying 0 shows
        ' that no part of the drive started.
        Dlg.comboBox_Path1.SelectedIndex = 1
        Dlg.btn_Start.PerformClick()
        Assert.Equal("Error code 6: Axis selection not valid", Boxes.Texts.Last())
        MessageBoxes.Pump(300)
        Assert.Equal(0, X())
    End Sub

    <Fact>
    Public Sub Stop_HaltsTheDrive()
        OpenBoard(0)
        CheckAxes(True, True)
        Dlg.btn_Start.PerformClick()
        Assert.True(MessageBoxes.WaitFor(Function() X() > 1000))
        Dlg.btn_Stop.PerformClick()
        MessageBoxes.Pump(200)
        Dim Held = X()
        MessageBoxes.Pump(400)
        Assert.Equal(Held, X())
        ' The held X below 6000 shows that the stop came before the path's end.
        Assert.True(Held < 6000)
    End Sub

    <Fact>
    Public Sub CloseBoard_ClosesTheCardAndFreesItsBuffer_ThenExitClosesTheForm()
        OpenBoard(1)
        ' Closing board 1 must give exactly the open and close messages.
        Dlg.btn_CloseBoard.PerformClick()
        Assert.Equal({"Board  1 Open Successfully", "Board  1 Close Successfully"}, Boxes.Texts)
        Dim Value As Integer
        ' Reading board 1's register after the close returns 2.
        Assert.Equal(2, P1240MotRdReg(1, 1, &H101, Value))
        Assert.True(Dlg.btn_OpenBoard.Enabled And Dlg.btn_Exit.Enabled)
        ' The board list goes back to the no-board entry, and Exit then disposes the form.
        Assert.Equal(16, Dlg.comb_SelectBoard.SelectedIndex)
        Dlg.btn_Exit.PerformClick()
        Assert.True(Dlg.IsDisposed)
    End Sub

    <Fact>
    Public Sub ServoOn_SetsAndClearsOut6OfTheCheckedAxis()
        OpenBoard(0)
        Dim Out As Integer
        ' On board 0, axis 1, level index 0 sets the bit with value 4 in register &H216, and index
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
