''' <summary>
''' Lets the user move the form by dragging it with the left mouse button, and closes it with
''' Button1. The button and grab point saved on MouseDown steer every MouseMove until MouseUp resets
''' the button to None.
''' </summary>
Public Class Vorwaerts

    Private CurrentPosition As Point = New Point
    Private MouseButton As MouseButtons = MouseButtons.None

    Private Sub Vorwaerts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub OnMouseDown(ByVal Sender As Object, ByVal e As MouseEventArgs) _
   Handles Me.MouseDown
        ' Any button is recorded, but only Left makes OnMouseMove reposition the form. The grab
        ' point comes from e.X and e.Y, which are relative to the form, while OnMouseMove
        ' subtracts it from Cursor.Position in screen coordinates.
        MouseButton = e.Button
        With CurrentPosition
            .X = e.X
            .Y = e.Y
        End With

    End Sub

    Private Sub OnMouseMove(ByVal Sender As Object, ByVal e As MouseEventArgs) _
         Handles Me.MouseMove
        Select Case MouseButton
            Case MouseButtons.Left
                Me.Top = Cursor.Position.Y - CurrentPosition.Y
                Me.Left = Cursor.Position.X - CurrentPosition.X
            Case MouseButtons.None
        End Select
    End Sub

    Private Sub OnMouseUp(ByVal Sender As Object, ByVal e As MouseEventArgs) _
        Handles Me.MouseUp
        MouseButton = MouseButtons.None
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
