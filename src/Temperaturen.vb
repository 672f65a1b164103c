''' <summary>
''' Plots one chart from the shared log lines in LogZeilen when the form loads. Series 0 takes
''' column 63 of each row, while series 1 to 4 take the same shared values on every row, so they
''' draw flat lines along the same time axis. Each non-blank row adds one point to all five series,
''' keyed by its time string. Digit keys 0 to 5 change the window opacity when var_Transparents is
''' set.
''' </summary>
Public Class Temperaturen

    ''' <summary>
    ''' Showing and repainting the form first lets it appear before the chart is filled, which can
    ''' take a while for many rows.
    ''' </summary>
    Private Sub Temperaturen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Show()
        Me.Update()
        Me.Icon = Haubtansicht.Icon
        Temperatur.Dock = DockStyle.Fill
        StatistikTemperaturAufbau()
    End Sub

    Private Sub StatistikTemperaturAufbau()
        Me.Cursor = Cursors.WaitCursor
        Try

            Dim TempW3() As Single
            Dim TempW2() As Single
            Dim TempK2() As Single
            Dim TempK1() As Single
            Dim TempMedianAktuell() As Single
            Dim sZeitpunkt() As String

            ' The arrays get AnzahlDatensaetze + 1 slots, but the loop starts at 1, so slot 0 is
            ' never filled.
            ReDim TempW3(AnzahlDatensaetze), TempW2(AnzahlDatensaetze), TempK2(AnzahlDatensaetze) _
                          , TempK1(AnzahlDatensaetze), TempMedianAktuell(AnzahlDatensaetze), sZeitpunkt(AnzahlDatensaetze)

            ' Löschen der Inhalte des Charts
            Temperatur.Series(0).Points.Invalidate()
            Temperatur.Series(0).Points.Clear()
            Temperatur.Series(1).Points.Invalidate()
            Temperatur.Series(1).Points.Clear()
            Temperatur.Series(2).Points.Invalidate()
            Temperatur.Series(2).Points.Clear()
            Temperatur.Series(3).Points.Invalidate()
            Temperatur.Series(3).Points.Clear()
            Temperatur.Series(4).Points.Invalidate()
            Temperatur.Series(4).Points.Clear()

            ' Blank lines are skipped. A row with fewer than 64 fields throws, is caught below,
            ' and ends plotting at that row; points already added stay on the chart.
            For I As Integer = 1 To CInt(AnzahlDatensaetze)
                akt_Satz = LogZeilen(I)
                If Not akt_Satz = "" Then

                    SatzArray = Split(akt_Satz, ",")     ' Auftrennen der Zeile

                    ' Column 2 holds milliseconds: 61500 becomes 61.5, and CLng rounds it to 62
                    ' seconds before it is formatted.
                    sZeitpunkt(I) = SecToTime(CLng(Val(SatzArray(2)) / 1000))
                    ' Daten in Temperatur-Array einlesen
                    TempW3(I) = CSng(Val(SatzArray(63)))
                    Temperatur.Series(0).Points.AddXY(sZeitpunkt(I), TempW3(I))

                    TempW2(I) = CSng(Val(var_maxAkkutemperaturW3))
                    Temperatur.Series(1).Points.AddXY(sZeitpunkt(I), TempW2(I))

                    TempK2(I) = CSng(Val(var_maxAkkutemperaturW2))
                    Temperatur.Series(2).Points.AddXY(sZeitpunkt(I), TempK2(I))

                    TempK1(I) = CSng(Val(var_maxAkkutemperaturK2))
                    Temperatur.Series(3).Points.AddXY(sZeitpunkt(I), TempK1(I))

                    TempMedianAktuell(I) = CSng(Val(var_maxAkkutemperaturK1))
                    Temperatur.Series(4).Points.AddXY(sZeitpunkt(I), TempMedianAktuell(I))

                End If
            Next
            Temperatur.Update()

        Catch ex As Exception
            ' The cursor is reset before the message box, so the wait cursor is not shown while
            ' the error is on screen.
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString)
        Finally

        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Temperaturen_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Key values 48 to 53 are the top-row digits 0 to 5, which map to opacity 1.0 down to 0.5
        ' in steps of 0.1. Other keys leave the opacity unchanged.
        If var_Transparents Then
            Select Case e.KeyValue
                Case 48
                    Me.Opacity = 1
                Case 49
                    Me.Opacity = 0.9
                Case 50
                    Me.Opacity = 0.8
                Case 51
                    Me.Opacity = 0.7
                Case 52
                    Me.Opacity = 0.6
                Case 53
                    Me.Opacity = 0.5
            End Select
        End If
    End Sub
End Class
