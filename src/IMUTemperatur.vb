Imports System.Windows.Forms.DataVisualization.Charting

Public Class IMUTemperatur

   ''' <summary>
   ''' Temperaturverlauf der IMU
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub StatistikIMUTemperaturAufbau()
      ' Mauszeiger ändern: Sanduhr anzeigen
      Cursor = Cursors.WaitCursor
      Try
         Dim AnzahlWarnungO As Integer = 0
         Dim AnzahlWarnungU As Integer = 0
         Dim ZwTemperaturWerte() As Integer = Nothing
         Dim ZwWarnungOWerte() As Integer = Nothing
         Dim ZwWarnungUWerte() As Integer = Nothing
         Dim ZwZeitWerte() As String = Nothing
         ' Arrays hold indices 0 to AnzahlDatensaetze; the loop starts at 1, so slot 0 stays
         ' unused.
         ReDim ZwTemperaturWerte(AnzahlDatensaetze)
         ReDim ZwWarnungOWerte(AnzahlDatensaetze)
         ReDim ZwWarnungUWerte(AnzahlDatensaetze)
         ReDim ZwZeitWerte(AnzahlDatensaetze)
         ' bisherige Werte löschen
         IMUTemp.Series(0).Points.Invalidate()
         IMUTemp.Series(0).Points.Clear()
         IMUTemp.Series(1).Points.Invalidate()
         IMUTemp.Series(1).Points.Clear()
         IMUTemp.Series(2).Points.Invalidate()
         IMUTemp.Series(2).Points.Clear()

         ' alle Datensätze in Charts abfüllen
         For i As Integer = 1 To AnzahlDatensaetze
            akt_Satz = LogZeilen(i)

            ' Empty lines get no point in any series, so all three series keep the same point
            ' count.
            If akt_Satz <> "" Then
               SatzArray = Split(akt_Satz, ",")
               ' Field 2 is in milliseconds; 125000 becomes 125 seconds.
               ZwZeitWerte(i) = SecToTime(Val(SatzArray(2)) / 1000)
               ' Rounded to whole degrees, e.g. 44.5 becomes 44; a line with fewer than 43 fields
               ' jumps to Catch.
               ZwTemperaturWerte(i) = Val(SatzArray(42))
               IMUTemp.Series(0).Points.AddXY(ZwZeitWerte(i), ZwTemperaturWerte(i))
               ' The same limit at every time value draws a flat line.
               ZwWarnungOWerte(i) = Val(var_maxIMUTemperaturW1)  ' Warngrenze der IMU-Temperatur
               IMUTemp.Series(1).Points.AddXY(ZwZeitWerte(i), ZwWarnungOWerte(i))
               ZwWarnungUWerte(i) = Val(var_maxIMUTemperaturW2)  ' kritische Grenze der IMU-Temperatur
               IMUTemp.Series(2).Points.AddXY(ZwZeitWerte(i), ZwWarnungUWerte(i))
            End If
         Next

         IMUTemp.Update()

      Catch ex As Exception
         ' Reset before the message box so the dialog doesn't show the wait cursor.
         Cursor = Cursors.Default
         MsgBox(ex.ToString())
      Finally
      End Try

      ' Mauszeiger ändern: Defaultanzeige
      Cursor = Cursors.Default
   End Sub

   ''' <summary>
   ''' Schließt das Formular
   ''' </summary>
   ''' <param name="sender"></param>
   ''' <param name="e"></param>
   ''' <remarks></remarks>
   Private Sub Button1_Click(sender As Object, e As EventArgs)
      ' Formular schließen
      Close()
   End Sub

   ''' <summary>
   ''' Laden des Formulars
   ''' </summary>
   ''' <param name="sender">Formular</param>
   ''' <param name="e"></param>
   Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

      ' Shown before the slow fill so the window appears at once.
      Show()
      Update()

      Icon = My.Forms.Haubtansicht.Icon
      IMUTemp.Dock = DockStyle.Fill

      ' Statistik Temperaturverlauf der IMU
      StatistikIMUTemperaturAufbau()

   End Sub


   Private Sub IMUTemperatur_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

      Dim Key As Integer = CInt(e.KeyValue)

      If var_Transparents Then

         ' Only top-row digits 0 to 5 count; the form gets them even when the chart has focus,
         ' because KeyPreview is on.
         If Key = Keys.D0 Then Opacity = 1

         If Key = Keys.D1 Then Opacity = 0.9

         If Key = Keys.D2 Then Opacity = 0.8

         If Key = Keys.D3 Then Opacity = 0.7

         If Key = Keys.D4 Then Opacity = 0.6

         If Key = Keys.D5 Then Opacity = 0.5

      End If

   End Sub


End Class
