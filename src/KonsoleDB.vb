''' <summary>
''' Lets the borderless window be dragged: a mouse press stores the grab point within the control
''' and sets a flag. While that flag is set, each mouse move shifts the form by the pointer's
''' distance from the grab point, and release clears it. Pressing Enter in the text box adds its
''' current text as a new list entry.
''' </summary>
Public Class KonsoleDB
    Private allowCoolMove As Boolean = False
    Private myCoolPoint As New Point
    Private Sub PB_MouseDown(sender As Object, e As MouseEventArgs)
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub PB_MouseMove(sender As Object, e As MouseEventArgs)
        If allowCoolMove Then
            Location = New Point(Me.Location.X + e.X - myCoolPoint.X, Me.Location.Y + e.Y - myCoolPoint.Y)
        End If
    End Sub

    Private Sub PB_MouseUp(sender As Object, e As MouseEventArgs)
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub KonsoleDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Shared Function GetAsyncKeyState(ByVal vKey As Integer) As Short

    End Function

    Private Sub MetroTextbox1_KeyDown(sender As Object, e As KeyEventArgs) Handles MetroTextbox1.KeyDown
        If e.KeyData = Keys.Enter Then
                ListView1.Items.Add(MetroTextbox1.Text)
        End If
    End Sub
End Class
