''' <summary>
''' A modal form that, for each checked axis, reads a register on the current board and writes it
''' back through P1240MotDO with bit 2 set or cleared according to that axis's combo box. The axes
''' run in X, Y, Z, U order, using axis codes 1, 2, 4 and 8 and sharing the board index
''' gCurrentBoard. Each axis is read, changed and written before the next one starts.
''' </summary>
Public Class ServoOnDlg
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ok.Click

        Dim Err As Integer
        ' One slot per axis, indices 0 to 3 for X, Y, Z and U.
        Dim RegValue(3) As Integer

        ' When gCurrentBoard equals 16, the form closes without any read or write.
        If (gCurrentBoard = 16) Then
            Me.Close()
            Exit Sub
        End If

        If (checkBox_XAxis.Checked) Then
            ' A read failure exits before Me.Close, so the form stays open and no later axis is
            ' processed.
            Err = P1240MotRdReg(gCurrentBoard, 1, 534, RegValue(0))
            If (Err <> 0) Then
                Call ShowError(Err)
                Exit Sub
            End If
            ' Choosing the first combo entry sets bit 2, for example 0x1B Or 4 = 0x1F.
            If (combo_XAxis.SelectedIndex = 0) Then
                RegValue(0) = RegValue(0) Or 4
            Else
                ' Mask 251 clears only bit 2 and keeps the other output bits: 0x1F And 251 = 0x1B.
                RegValue(0) = RegValue(0) And 251
            End If

            ' CByte throws if the value exceeds 255. A failed write is reported, but the
            ' remaining axes still run.
            Err = P1240MotDO(gCurrentBoard, 1, CByte(RegValue(0)))
            If (Err <> 0) Then
                Call ShowError(Err)
            End If

        End If

        If (checkBox_YAxis.Checked) Then
            ' If this read fails, the X write that already ran is not undone.
            Err = P1240MotRdReg(gCurrentBoard, 2, 534, RegValue(1))
            If (Err <> 0) Then
                Call ShowError(Err)
                Exit Sub
            End If
            If (combo_YAxis.SelectedIndex = 0) Then
                RegValue(1) = RegValue(1) Or 4
            Else
                RegValue(1) = RegValue(1) And 251
            End If

            Err = P1240MotDO(gCurrentBoard, 2, CByte(RegValue(1)))
            If (Err <> 0) Then
                Call ShowError(Err)
            End If

        End If

        If (checkBox_ZAxis.Checked) Then
            Err = P1240MotRdReg(gCurrentBoard, 4, 534, RegValue(2))
            If (Err <> 0) Then
                Call ShowError(Err)
                Exit Sub
            End If
            If (combo_ZAxis.SelectedIndex = 0) Then
                RegValue(2) = RegValue(2) Or 4
            Else
                RegValue(2) = RegValue(2) And 251
            End If

            Err = P1240MotDO(gCurrentBoard, 4, CByte(RegValue(2)))
            If (Err <> 0) Then
                Call ShowError(Err)
            End If
        End If

        If (checkBox_UAxis.Checked) Then
            Err = P1240MotRdReg(gCurrentBoard, 8, 534, RegValue(3))
            If (Err <> 0) Then
                Call ShowError(Err)
                Exit Sub
            End If
            If (combo_UAxis.SelectedIndex = 0) Then
                RegValue(3) = RegValue(3) Or 4
            Else
                RegValue(3) = RegValue(3) And 251
            End If

            Err = P1240MotDO(gCurrentBoard, 8, CByte(RegValue(3)))
            If (Err <> 0) Then
                Call ShowError(Err)
            End If
        End If

        ' The form closes here even when some writes reported errors.
        Me.Close()

    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click

        ' Cancel closes the form without reading or writing anything.
        Me.Close()

    End Sub
End Class
