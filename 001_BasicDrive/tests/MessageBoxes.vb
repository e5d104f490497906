' Test helper: closes each message box as it opens and keeps its text, so that a test can drive
' a form whose buttons show modal message boxes, and waits for the form's timer by pumping its
' messages. The VB test projects all compile this one file.

Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private WithEvents Closer As New Timer With {.Interval = 20, .Enabled = True}

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim Text = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If Text IsNot Nothing AndAlso Box.Visible Then
                Texts.Add(CStr(Text.GetValue(Box)))
                Box.Close()
            End If
        Next
    End Sub

    ' Pumps the thread's messages until the condition holds or the time is up; returns the condition.
    Public Shared Function WaitFor(Condition As Func(Of Boolean), Optional Milliseconds As Integer = 5000) As Boolean
        Dim Watch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If Condition() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Watch.ElapsedMilliseconds < Milliseconds
        Return Condition()
    End Function

    ' Pumps the thread's messages for a while.
    Public Shared Sub Pump(Milliseconds As Integer)
        WaitFor(Function() False, Milliseconds)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
    End Sub
End Class
