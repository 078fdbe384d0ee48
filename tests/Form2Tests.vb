''' <summary>
''' Tests show a Form2 and check its one-pixel images, that a left-button drag on TopPannel moves
''' the form by the pointer's offset, and that clicking Stopping disposes it.
''' </summary>
Public Class Form2Tests
    Private Shared Sub Raise(control As Control, name As String, button As MouseButtons, x As Integer, y As Integer)
        ' Reflection calls Control's protected mouse handlers, so the form's handlers run without
        ' real input.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub OpensWithResources()
        Using form As New Form2()
            form.Show()
            Assert.Equal(New Size(1, 1), form.BackgroundImage.Size)
            Assert.Equal(New Size(1, 1), form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub LeftButtonDragOnTopPannelMovesForm()
        Using form As New Form2()
            form.Show()
            form.Location = New Point(100, 100)
            Dim top As Control = form.Controls("TopPannel")
            Raise(top, "OnMouseDown", MouseButtons.Left, 10, 10)
            Raise(top, "OnMouseMove", MouseButtons.Left, 15, 12)
            ' Down at (10,10), move to (15,12): offset (5,2) added to (100,100) gives (105,102).
            Assert.Equal(New Point(105, 102), form.Location)
            ' A right-button move must not move the form.
            Raise(top, "OnMouseMove", MouseButtons.Right, 40, 40)
            Assert.Equal(New Point(105, 102), form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesForm()
        ' No Using here: the click alone must dispose the form.
        Dim form As New Form2()
        form.Show()
        CType(form.Controls("Stopping"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
