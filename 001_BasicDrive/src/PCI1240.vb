' ***********************************************************************************
' The PCI-1240 driver library calls, the shared board number and the error message box of the
' Visual Basic programs. BasicDrive, RegisterFunc and ContinueDrive all compile this one file.
' ***********************************************************************************
Public Module PCI1240

    ' The opened board; 16 means that no board is open.
    Public gCurrentBoard As Byte = 16

    ' One entry of the continuous-drive buffer.
    Public Structure MotMoveBuffer
        ''' <summary>
        ''' MotMoveBuffer is passed ByRef to P1240SetContiData, so the library receives these six
        ''' fields in the order and sizes declared here; reordering them or changing a type changes
        ''' what the library reads.
        ''' </summary>
        Public wCommand As UShort
        ''' <summary>
        ''' The end points are unsigned 32-bit fields, unlike the signed Integer offsets and centres
        ''' that the single-move calls take.
        ''' </summary>
        Public dwEndPoint_ax1 As UInteger
        Public dwEndPoint_ax2 As UInteger
        Public dwEndPoint_ax3 As UInteger
        Public dwCenPoint_ax1 As UInteger
        Public dwCenPoint_ax2 As UInteger
    End Structure

    ''' <summary>
    ''' Every call here returns an Integer code that ShowError can display, with 0 for done. After
    ''' P1240MotDevClose, the tests expect a register read on the same board to return 2, the "Board
    ''' not opened" code.
    ''' </summary>
    Public Declare Function P1240MotDevOpen Lib "PCI1240.dll" (ByVal board As Byte) As Integer
    Public Declare Function P1240MotDevClose Lib "PCI1240.dll" (ByVal board As Byte) As Integer
    ''' <summary>
    ''' Sets a whole axis profile in one call, with the start, drive and maximum speeds and the
    ''' acceleration and deceleration. The separate Set calls below change these values one at a
    ''' time.
    ''' </summary>
    Public Declare Function P1240MotAxisParaSet Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal mode As UInteger, ByVal startSpeed As UInteger, ByVal driveSpeed As UInteger, ByVal maxDriveSpeed As UInteger, ByVal acceleration As UInteger, ByVal deceleration As UInteger) As Integer
    ''' <summary>
    ''' Reads the same register on up to four axes in one call and fills x, y, z and u through
    ''' ByRef.
    ''' </summary>
    Public Declare Function P1240MotRdMutiReg Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal register As UShort, ByRef x As Integer, ByRef y As Integer, ByRef z As Integer, ByRef u As Integer) As Integer
    ''' <summary>
    ''' The register number is a UShort. The tests read &amp;H101 to check that a board is open and
    ''' &amp;H216 to check the bit that the servo dialog sets.
    ''' </summary>
    Public Declare Function P1240MotRdReg Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal register As UShort, ByRef value As Integer) As Integer
    Public Declare Function P1240MotDO Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal data As Byte) As Integer
    Public Declare Function P1240MotStop Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal mode As Byte) As Integer
    ''' <summary>
    ''' Takes one offset per axis, whichever axes the axis byte selects.
    ''' </summary>
    Public Declare Function P1240MotPtp Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal mode As Byte, ByVal offset1 As Integer, ByVal offset2 As Integer, ByVal offset3 As Integer, ByVal offset4 As Integer) As Integer
    Public Declare Function P1240MotCmove Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal direction As Byte) As Integer
    Public Declare Function P1240MotHome Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte) As Integer
    Public Declare Function P1240MotLine Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal mode As Byte, ByVal offset1 As Integer, ByVal offset2 As Integer, ByVal offset3 As Integer, ByVal offset4 As Integer) As Integer
    ''' <summary>
    ''' Unlike the other moves, the arc's sweep is given as a Double angle together with two integer
    ''' centre coordinates.
    ''' </summary>
    Public Declare Function P1240MotArcTheta Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal mode As Byte, ByVal center1 As Integer, ByVal center2 As Integer, ByVal theta As Double) As Integer
    Public Declare Function P1240MoveIns Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal distance As Integer) As Integer
    Public Declare Function P1240MoveCircle Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal direction As Byte, ByVal center1 As Integer, ByVal center2 As Integer) As Integer
    Public Declare Function P1240SetStartSpeed Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal speed As UInteger) As Integer
    Public Declare Function P1240SetDrivingSpeed Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal speed As UInteger) As Integer
    Public Declare Function P1240SetAcceleration Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal acceleration As UInteger) As Integer
    Public Declare Function P1240SetJerk Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal jerk As UInteger) As Integer
    ''' <summary>
    ''' Unlike the other Set calls, the deceleration setter takes an extra mode byte.
    ''' </summary>
    Public Declare Function P1240SetDeceleration Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal deceleration As UInteger, ByVal mode As Byte) As Integer
    ''' <summary>
    ''' Each Get call writes its result into the ByRef value and returns only the status code.
    ''' </summary>
    Public Declare Function P1240GetDriverState Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByRef value As Integer) As Integer
    Public Declare Function P1240GetError Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByRef value As Integer) As Integer
    Public Declare Function P1240GetSpeed Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByRef value As Integer) As Integer
    Public Declare Function P1240GetAcel Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByRef value As Integer) As Integer
    Public Declare Function P1240GetPracticalRegister Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByRef value As Integer) As Integer
    Public Declare Function P1240GetTheorecticalRegister Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByRef value As Integer) As Integer
    ''' <summary>
    ''' The continuous-drive calls work on a per-board buffer sized here. Entries are written by
    ''' index through P1240SetContiData, run with P1240StartContiDrive and released with
    ''' P1240FreeContiBuf.
    ''' </summary>
    Public Declare Function P1240InitialContiBuf Lib "PCI1240.dll" (ByVal board As Byte, ByVal size As UInteger) As Integer
    Public Declare Function P1240SetContiData Lib "PCI1240.dll" (ByVal board As Byte, ByRef entry As MotMoveBuffer, ByVal index As UInteger) As Integer
    Public Declare Function P1240StartContiDrive Lib "PCI1240.dll" (ByVal board As Byte, ByVal axis As Byte, ByVal mode As Byte) As Integer
    Public Declare Function P1240FreeContiBuf Lib "PCI1240.dll" (ByVal board As Byte) As Integer
    ''' <summary>
    ''' Waits up to the timeout for board events and returns the event bits through events.
    ''' </summary>
    Public Declare Function P1240MotCheckEvent Lib "PCI1240.dll" (ByVal board As Byte, ByRef events As Integer, ByVal timeout As UInteger) As Integer

    ' Shows the meaning of a driver return code; 0 means done and shows nothing.
    Public Sub ShowError(ByVal ErrCode As Integer)
        ' Meaning has no initial value, and every non-zero branch below assigns it before the
        ' MsgBox uses it.
        Dim Meaning As String
        ' Only codes 1, 2, 6, 7 and 8 have their own text.
        Select Case ErrCode
            ' A zero code returns before any box, so callers can pass every return code through
            ' here without checking it first.
            Case 0
                Exit Sub
            Case 1
                Meaning = "Board number not valid"
            Case 2
                Meaning = "Board not opened"
            Case 6
                Meaning = "Axis selection not valid"
            Case 7
                Meaning = "Parameter not valid"
            Case 8
                Meaning = "Axis still moving"
            ' This branch covers codes 3 to 5, codes above 8 and negative codes.
            Case Else
                Meaning = "Unknown error"
        End Select
        ' The text reads, for example, "Error code 6: Axis selection not valid". The tests compare
        ' these strings exactly, so rewording breaks them. The box is modal and returns only once
        ' it is closed.
        MsgBox("Error code " & ErrCode & ": " & Meaning, MsgBoxStyle.OkOnly, "PCI-1240 Message")
    End Sub

End Module
