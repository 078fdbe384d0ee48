''' <summary>
''' Lets the user move the form by dragging its top panel with the left mouse button, and close it
''' with Stopping.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Cursor position inside TopPannel at the last left press, which MouseMove keeps fixed under
    ''' the cursor.
    ''' </summary>
    Private InitialMouseDownLocation As Point

    Private Sub TopPannel_MouseDown(sender As Object, e As MouseEventArgs) Handles TopPannel.MouseDown
        If e.Button = MouseButtons.Left Then
            InitialMouseDownLocation = e.Location
        End If
    End Sub

    Private Sub TopPannel_MouseMove(sender As Object, e As MouseEventArgs) Handles TopPannel.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The form moves by the cursor's offset from that press point. For example, pressed at
            ' X 10 and now at X 15, the form shifts 5 pixels right.
            Me.Location = New Point(Me.Location.X - InitialMouseDownLocation.X + e.X, Me.Location.Y - InitialMouseDownLocation.Y + e.Y)
        End If
    End Sub
    Private Sub Stopping_Click(sender As Object, e As EventArgs) Handles Stopping.Click
        Me.Close()
    End Sub
End Class
