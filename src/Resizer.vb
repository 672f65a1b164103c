''' <summary>
''' Merkt sich Lage, Größe und Schriftgröße aller Steuerelemente eines Formulars (auch in
''' Containern) relativ zur Client-Größe und skaliert sie bei jeder Größenänderung mit.
''' </summary>
Public Class Resizer

    ''' <summary>
    ''' Each entry keeps position and size as fractions of the form's client size at capture, plus
    ''' the font size at capture.
    ''' </summary>
    Private Structure ControlInfo
        Public Links As Double
        Public Oben As Double
        Public Breite As Double
        Public Hoehe As Double
        Public Schrift As Single
    End Structure

    Private ReadOnly Kontrollen As New Dictionary(Of Control, ControlInfo)
    Private UrGroesse As Size

    'einmalig, z.B. in Form_Load
    Public Sub FindAllControls(ByVal Container As Control)
        If Container Is Nothing Then Exit Sub
        ' Only a call with a Form resets the baseline size and the list; recursive calls for
        ' containers reuse the form's size.
        If TypeOf Container Is Form Then
            UrGroesse = Container.ClientSize
            Kontrollen.Clear()
        End If
        ' A zero width or height would give infinite ratios, so nothing is recorded.
        If UrGroesse.Width = 0 OrElse UrGroesse.Height = 0 Then Exit Sub
        For Each c As Control In Container.Controls
            Dim Info As ControlInfo
            ' Nested controls' coordinates are relative to their container but still divided by
            ' the form size; Left 200 in an 800-wide client gives 0.25.
            Info.Links = c.Left / UrGroesse.Width
            Info.Oben = c.Top / UrGroesse.Height
            Info.Breite = c.Width / UrGroesse.Width
            Info.Hoehe = c.Height / UrGroesse.Height
            Info.Schrift = c.Font.Size
            Kontrollen(c) = Info
            If c.HasChildren Then FindAllControls(c)
        Next
    End Sub

    'bei jedem Resize
    Public Sub ResizeAllControls(ByVal Formular As Control)
        ' Without an earlier FindAllControls call the list is empty and nothing is resized.
        If Kontrollen.Count = 0 OrElse Formular.ClientSize.Width = 0 OrElse Formular.ClientSize.Height = 0 Then Exit Sub
        Dim fx As Double = Formular.ClientSize.Width / UrGroesse.Width
        Dim fy As Double = Formular.ClientSize.Height / UrGroesse.Height
        For Each Eintrag In Kontrollen
            Dim c As Control = Eintrag.Key
            Dim Info As ControlInfo = Eintrag.Value
            c.Bounds = New Rectangle(CInt(Info.Links * Formular.ClientSize.Width), CInt(Info.Oben * Formular.ClientSize.Height), CInt(Info.Breite * Formular.ClientSize.Width), CInt(Info.Hoehe * Formular.ClientSize.Height))
            ' The smaller factor scales fonts: 800x600 to 1600x900 gives 2 and 1.5, so 10pt
            ' becomes 15pt.
            Dim Schrift As Single = CSng(Info.Schrift * Math.Min(fx, fy))
            If Schrift > 0 AndAlso Schrift <> c.Font.Size Then c.Font = New Font(c.Font.FontFamily, Schrift, c.Font.Style)
        Next
    End Sub

End Class
