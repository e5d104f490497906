' Lets the user set or clear bit 2 of the output register for each chosen axis on the current
' board, then closes the dialog. For each checked axis, the click handler reads register &H216
' through P1240MotRdReg, sets or clears bit 2 according to the combo choice, and writes the byte
' back with P1240MotDO. Axes are handled in X, Y, Z, U order with axis masks 1, 2, 4, 8.
Option Strict Off
Option Explicit On
Public Class ServoOnDlg

	Public Sub New()
		InitializeComponent()
	End Sub
	 
	Private Sub btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ok.Click
		Dim i_Return As Integer
		' One slot per axis, so each axis keeps its own read value.
		Dim ai_Data(3) As Integer
        ' When gCurrentBoard is 16, the dialog closes without touching any axis.
        If gCurrentBoard = 16 Then
            Close()
            Exit Sub
        End If
        If checkBox_XAxis.Checked = True Then
            i_Return = P1240MotRdReg(gCurrentBoard, 1, &H216, ai_Data(0))
            ' A failed read shows the error and leaves the dialog open, skipping every later axis.
            ' A failed write only reports the error and carries on.
            If i_Return <> 0 Then
                ShowError(i_Return)
                Exit Sub
            End If

            ' Index 0 sets bit 2, so a read of &H3 becomes &H7; any other choice turns &H3 back
            ' into &H3.
            If combo_XAxis.SelectedIndex = 0 Then
                ai_Data(0) = ai_Data(0) Or &H4
            Else
                ' &HFB clears only the servo-enable bit 2 and keeps the other output bits.
                ai_Data(0) = ai_Data(0) And &HFB
            End If

            ' CByte throws unless the value lies in 0 to 255.
            i_Return = P1240MotDO(gCurrentBoard, 1, CByte(ai_Data(0)))
            If i_Return <> 0 Then
                ShowError(i_Return)
            End If
        End If

        If checkBox_YAxis.Checked = True Then
            ' Same steps as the X axis, using axis mask 2.
            i_Return = P1240MotRdReg(gCurrentBoard, 2, &H216, ai_Data(1))
            If i_Return <> 0 Then
                ShowError(i_Return)
                Exit Sub
            End If

            If combo_YAxis.SelectedIndex = 0 Then
                ai_Data(1) = ai_Data(1) Or &H4
            Else
                ai_Data(1) = ai_Data(1) And &HFB
            End If

            i_Return = P1240MotDO(gCurrentBoard, 2, CByte(ai_Data(1)))
            If i_Return <> 0 Then
                ShowError(i_Return)
            End If
        End If

        If checkBox_ZAxis.Checked = True Then
            i_Return = P1240MotRdReg(gCurrentBoard, 4, &H216, ai_Data(2))
            If i_Return <> 0 Then
                ShowError(i_Return)
                Exit Sub
            End If

            If combo_ZAxis.SelectedIndex = 0 Then
                ai_Data(2) = ai_Data(2) Or &H4
            Else
                ai_Data(2) = ai_Data(2) And &HFB
            End If

            i_Return = P1240MotDO(gCurrentBoard, 4, CByte(ai_Data(2)))
            If i_Return <> 0 Then
                ShowError(i_Return)
            End If
        End If

        If checkBox_UAxis.Checked = True Then
            i_Return = P1240MotRdReg(gCurrentBoard, 8, &H216, ai_Data(3))
            If i_Return <> 0 Then
                ShowError(i_Return)
                Exit Sub
            End If

            If combo_UAxis.SelectedIndex = 0 Then
                ai_Data(3) = ai_Data(3) Or &H4
            Else
                ai_Data(3) = ai_Data(3) And &HFB
            End If

            i_Return = P1240MotDO(gCurrentBoard, 8, CByte(ai_Data(3)))
            If i_Return <> 0 Then
                ShowError(i_Return)
            End If
        End If

        ' Reached after all checked axes, even if some writes failed.
        Close()
	End Sub
	
	''' <summary>
	''' Closes without reading or writing any register.
	''' </summary>
	Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
		Close()
	End Sub
End Class
