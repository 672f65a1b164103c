' Shows a text report in a window and prints it. Printing first copies the report's lines into
' ListBox1. PrintPage then draws those items one per line under a centred heading. It records in
' intLastStartIndex where a full page stopped, so the next PrintPage call resumes there. Resizing
' keeps the three buttons just below the report box.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Public Class Berichtanzeige


    Private Sub Berichtanzeige_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Haubtansicht.Icon

        Bericht.Font = New Font("Courier New", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        ' PrintPage derives its bold print font from ListBox1.Font, so this size also sets the
        ' size of the printed text.
        ListBox1.Font = New Font("Courier New", 8, FontStyle.Regular, GraphicsUnit.Point, 0)
        Bericht.ForeColor = Color.White

    End Sub

    Private Sub Berichtanzeige_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        'Hoehe Berichtsfeld anpassen

        Bericht.Height = Me.Height - 100
        ' The buttons sit 30 units below the report box, e.g. a form height of 600 gives a box of
        ' 500 and buttons at 530.
        Button1.Top = Bericht.Height + 30
        Button2.Top = Bericht.Height + 30
        Button3.Top = Bericht.Height + 30

    End Sub
#Region "Button drücken=Aktion auslösen"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Bericht.Text = Nothing

        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MapDrucken = True
        BigMap.Show()
        BigMap.BringToFront()
        BigMap.Close()

        ' With OnlyHardCR True, each list item is one line of the text box as split at real line
        ' breaks, ignoring word wrap.
        TextBox2ListBox(Bericht, ListBox1, True)


        PrintPreviewDialog1 = New PrintPreviewDialog()


        With (PrintPreviewDialog1)

            ' PrintPage starts at intLastStartIndex, so it is reset here; otherwise a new job
            ' would continue from where the previous one stopped.
            intLastStartIndex = 0
            .Document = PrintDocument1
            .UseAntiAlias = True

            ' The dialog is never displayed here; Print sends the document to the printer and
            ' raises PrintPage once per page until HasMorePages is False.
            .Document.Print()


        End With

        Haubtansicht.Show()

        Bericht.BringToFront()

    End Sub

#End Region

#Region "Druckfunktion Bericht "
    ''' <summary>
    ''' With wParam 1, EM_FMTLINES makes the edit control insert CR CR LF at word-wrap points; with
    ''' wParam 0, it removes them.
    ''' </summary>
    Private Const EM_FMTLINES As Int32 = &HC8
    <DllImport("user32", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function SendMessage(ByVal hwnd As IntPtr, ByVal wMsg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int64
    End Function

    Public Sub TextBox2ListBox(ByVal TextBox As System.Windows.Forms.TextBox, ByVal ListBox As System.Windows.Forms.ListBox, ByVal OnlyHardCR As Boolean)
        Dim Zeilen As String
        ListBox.Items.Clear()
        If OnlyHardCR Then
            ListBox.Items.AddRange(TextBox.Lines)
        Else
            ' update changments:
            SendMessage(TextBox.Handle, EM_FMTLINES, 1, 0)

            Zeilen = TextBox.Text
            ' reset changments:
            SendMessage(TextBox.Handle, EM_FMTLINES, 0, 0)
            ' Removing every CR leaves LF as the only separator, so "ab" CR CR LF "cd" CR LF "ef"
            ' splits into "ab", "cd", "ef".
            Zeilen = Zeilen.Replace(vbCr, "")
            ListBox.Items.AddRange(Zeilen.Split(ControlChars.Lf))
        End If
    End Sub

    Private prnDocument As New PrintDocument() 'Initialize the printing document
    Private Function PrintHeader(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer

        Dim f As New Font("Courier New", 24, FontStyle.Bold)
        Dim szHeader As SizeF = e.Graphics.MeasureString("Tiefenanalyse", f)
        ' The heading is centred, e.g. left 100, width 650 and text width 250 give x = 300.
        e.Graphics.DrawString("Tiefenanalyse", f, Brushes.Black, e.MarginBounds.Left + ((e.MarginBounds.Width - szHeader.Width) / 2), e.MarginBounds.Top) ' Druck des Kopfes
        f.Dispose()
        ' The returned height includes a 30-unit gap, which pushes the first report line below the
        ' heading.
        Return CInt(szHeader.Height + 30)
    End Function
    ''' <summary>
    ''' This holds the index of the first list item still to print, and it is shared across
    ''' successive PrintPage calls.
    ''' </summary>
    Dim intLastStartIndex As Integer = 0
    Dim erfolgreich As Boolean = True
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage ' Seitendruck

        Try
            ' Windows zeichnet auf dem Drucker in 1/100 Zoll wie MarginBounds; Mono zeichnet Text in Punkten und
            ' übergeht PageUnit, nur eine Skalierung (72/100) bringt ihn dort auf dasselbe Maß
            If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.Transform = New Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)
            ' e.MarginBounds.Top  sind auch noch Bereiche für Kopf etc. abzuziehen ... 90 Ränder so klein wie möglich halten!!
            Dim intY As Integer = e.MarginBounds.Top
            Dim x As Integer = 90
            Dim szLine As New SizeF
            Dim f As New Font(ListBox1.Font, FontStyle.Bold)

            ' The page is treated as the last one unless the loop runs out of space.
            e.HasMorePages = False

            Dim intHeaderHeight As Integer = PrintHeader(e)
            intY += intHeaderHeight ' Platz herstll falls Platz mit ausgeben

            For i As Integer = intLastStartIndex To ListBox1.Items.Count - 1
                szLine = e.Graphics.MeasureString(ListBox1.Items(i).ToString(), f)


                ' A line is drawn only if its whole height fits above the bottom margin.
                If e.MarginBounds.Bottom >= (intY + szLine.Height) Then
                    e.Graphics.DrawString(ListBox1.Items(i).ToString, f, Brushes.Black, x, intY)
                    intY = CInt(intY + szLine.Height)
                Else
                    ' A second column is used only when x equals the left margin. Otherwise the
                    ' page is full, and i is stored so the next page starts with that item.
                    If x = e.MarginBounds.Left Then 'standards
                        x = CInt(e.MarginBounds.Left + (e.MarginBounds.Width / 2))
                        intY = e.MarginBounds.Top + intHeaderHeight
                        e.Graphics.DrawString(ListBox1.Items(i).ToString, f, Brushes.Black, x, intY)
                        intY = CInt(intY + szLine.Height)

                    Else
                        e.HasMorePages = True
                        intLastStartIndex = i
                        Exit For

                    End If

                End If


            Next
            f.Dispose()
            erfolgreich = True
        Catch ex As Exception
            ' After an error, HasMorePages stays False, so the print job ends with this page.
            MsgBox(Err.Description.ToString)
            erfolgreich = False


        End Try
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click 'Bericht speichen als



    End Sub
#End Region

End Class
