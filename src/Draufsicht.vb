''' <summary>
''' Lets the user drag the form with the left mouse button and close it with Button1. OnMouseDown
''' stores the pressed button and the grab point, OnMouseMove moves the form while that button is
''' Left, and OnMouseUp clears the button so dragging stops.
''' </summary>
Public Class Draufsicht

    Private CurrentPosition As Point = New Point
    Private MouseButton As MouseButtons = MouseButtons.None

    Private Sub Draufsicht_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub OnMouseDown(ByVal Sender As Object, ByVal e As MouseEventArgs) _
      Handles Me.MouseDown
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
                ' The stored grab point is subtracted from the screen cursor position, so a grab
                ' at (30,10) with the cursor at (500,300) gives Left 470 and Top 290.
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
