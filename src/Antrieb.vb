''' <summary>
''' Form that turns signed numeric label texts into direction icons. Each TextChanged handler reads
''' its label with Val and chooses a neutral, up/down or left/right image by sign. Three of the four
''' handlers also show at most one of a pair of indicator pictures. On load the form registers its
''' controls with a Resizer and steps the main view's scrollbar by one. Resize then scales the
''' controls through the same Resizer.
''' </summary>
Public Class Antrieb

    Private Sub Label124_TextChanged(sender As Object, e As EventArgs) Handles Label124.TextChanged
        ' Val reads only leading numeric text, so empty or non-numeric text gives 0 and shows the
        ' neutral image. For example, "-3.5" is negative and selects P_Ab with PictureBox15.
        Select Case Val(Label124.Text)
            Case 0
                PictureBox37.Image = P_Null.Image
                PictureBox15.Visible = False
                PictureBox9.Visible = False
            Case Is < 0
                PictureBox37.Image = P_Ab.Image
                PictureBox15.Visible = True
                PictureBox9.Visible = False
            Case Is > 0
                PictureBox37.Image = P_Auf.Image
                PictureBox15.Visible = False
                PictureBox9.Visible = True
        End Select
    End Sub


    ''' <summary>
    ''' Only the image follows the sign here; no indicator pair is toggled.
    ''' </summary>
    Private Sub Label132_TextChanged(sender As Object, e As EventArgs) Handles Label132.TextChanged
        Select Case Val(Label132.Text)
            Case 0
                PictureBox38.Image = P_Null.Image
            Case Is < 0
                PictureBox38.Image = P_Ab.Image
            Case Is > 0
                PictureBox38.Image = P_Auf.Image

        End Select
    End Sub

    ''' <summary>
    ''' A negative value shows PictureBox5 with the left image; a positive value shows PictureBox12
    ''' with the right image.
    ''' </summary>
    Private Sub Label33_TextChanged(sender As Object, e As EventArgs) Handles Label33.TextChanged
        Select Case Val(Label33.Text)
            Case 0
                PictureBox39.Image = P_Null.Image
                PictureBox12.Visible = False
                PictureBox5.Visible = False
            Case Is < 0
                PictureBox39.Image = P_Links.Image
                PictureBox12.Visible = False
                PictureBox5.Visible = True
            Case Is > 0
                PictureBox39.Image = P_rechts.Image
                PictureBox12.Visible = True
                PictureBox5.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' The pairing is mirrored from Label33: a negative value shows PictureBox6 and a positive
    ''' value shows PictureBox10.
    ''' </summary>
    Private Sub Label116_TextChanged(sender As Object, e As EventArgs) Handles Label116.TextChanged
        Select Case Val(Label116.Text)
            Case 0
                PictureBox36.Image = P_Null.Image
                PictureBox6.Visible = False
                PictureBox10.Visible = False
            Case Is < 0
                PictureBox36.Image = P_Links.Image
                PictureBox6.Visible = True
                PictureBox10.Visible = False
            Case Is > 0
                PictureBox36.Image = P_rechts.Image
                PictureBox6.Visible = False
                PictureBox10.Visible = True
        End Select
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    Dim angle As Integer
    ' *** Add a Resizer  
    Dim rs As New Resizer
    Private Sub Antrieb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetDeviceIndependentWindow(Me)


        ' *** Set up the controls
        rs.FindAllControls(Me)

        ' The scrollbar moves forward when it is below AnzahlDatensaetze, otherwise back when it
        ' is above 1. With 5 records and value 5 it becomes 4; with one record it stays at 1.
        If Haubtansicht.HScrollBar1.Value < AnzahlDatensaetze Then
            Haubtansicht.HScrollBar1.Value = Haubtansicht.HScrollBar1.Value + 1
        Else
            If Haubtansicht.HScrollBar1.Value > 1 Then
                Haubtansicht.HScrollBar1.Value = Haubtansicht.HScrollBar1.Value - 1
            End If
        End If
        ' The live window is refilled after the scrollbar change so it shows the newly selected
        ' record.
        Haubtansicht.LiveFensterFuellen()

        ' Refresh display
        Me.Update()

    End Sub

    Private Sub Antrieb_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' *** Resize the controls in this resizeable form
        rs.ResizeAllControls(Me)

        ' The width is passed as the message and the height as the category label of the debug
        ' output.
        Debug.WriteLine(Format(Me.Width, "###0"), Format(Me.Height, "###0"))

    End Sub

    Private Sub Label116_Click(sender As Object, e As EventArgs) Handles Label116.Click

    End Sub
End Class
