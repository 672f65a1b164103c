Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the tests' window work on one thread: the program's default form instances (My.Forms)
''' belong to the thread that made them. Message boxes that the program opens are answered
''' here and their texts kept in Meldungen.
''' </summary>
Friend Module Gui
    Private ReadOnly Auftraege As New BlockingCollection(Of Action)
    Private UiThread As Thread
    Private WithEvents Waechter As System.Windows.Forms.Timer
    Public ReadOnly Meldungen As New List(Of String)
    ''' <summary>The button a message box is answered with (Yes where the box has it, else its first).</summary>
    Public Antwort As DialogResult = DialogResult.Yes

    ''' <summary>The program's default form instances (of this thread).</summary>
    Friend ReadOnly Property Forms As Global.LogAnalyzerMatrice100.My.MyProject.MyForms
        Get
            Return Global.LogAnalyzerMatrice100.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal Auftrag As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      Waechter = New System.Windows.Forms.Timer With {.Interval = 50}
                                      Waechter.Start()
                                      For Each a In Auftraege.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf Aufraeumen
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim Fertig As New ManualResetEventSlim(False)
        Dim Fehler As Exception = Nothing
        Auftraege.Add(Sub()
                          Try
                              Auftrag()
                              Application.DoEvents()
                          Catch ex As Exception
                              Fehler = ex
                          Finally
                              Fertig.Set()
                          End Try
                      End Sub)
        If Not Fertig.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("UI-Auftrag hängt")
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.ToString(), Fehler)
    End Sub

    ''' <summary>The path of a file of tests/Data beside the tests.</summary>
    Public Function Datenpfad(ByVal Datei As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", Datei)
    End Function

    ''' <summary>Loads a log of tests/Data through the program's own load path, as the database viewer drives it.</summary>
    Public Sub LadeLog(ByVal Datei As String)
        Dim Pfad As String = Datenpfad(Datei)
        Forms.Haubtansicht.Show()
        Forms.Haubtansicht.ToolStripButton1.Tag = Pfad
        db_LadenAusDB = True
        Forms.Haubtansicht.ToolStripButton1.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Disposes the windows left at the end (e.g. the hidden Viewer that the existence check makes
    ''' anew), so that Mono does not finalize them while it unloads the tests.
    ''' </summary>
    Private Sub Aufraeumen(sender As Object, e As EventArgs)
        Run(Sub()
                Dim Fenster = Application.OpenForms.Cast(Of Form).ToList()
                For Each fi In Forms.GetType().GetFields()
                    Dim f = TryCast(fi.GetValue(Forms), Form)
                    If f IsNot Nothing Then Fenster.Add(f)
                Next
                For Each f In Fenster.Distinct()
                    If Not f.IsDisposed Then f.Dispose()
                Next
            End Sub)
    End Sub

    Private Sub Waechter_Tick(sender As Object, e As EventArgs) Handles Waechter.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim Text As String = ""
            For Each fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                If fi.FieldType Is GetType(String) AndAlso fi.Name.Contains("text") Then Text = CStr(fi.GetValue(f))
            Next
            Meldungen.Add(Text)
            Dim Knoepfe = f.Controls.OfType(Of Button)().ToList()
            'Monos Knöpfe tragen kein DialogResult: dann nach ihrer Aufschrift
            Dim Aufschrift = Antwort.ToString()
            Dim Knopf = Knoepfe.FirstOrDefault(Function(b) b.DialogResult = Antwort OrElse b.Text.Replace("&", "") = Aufschrift)
            If Knopf Is Nothing Then Knopf = Knoepfe.FirstOrDefault()
            If Knopf IsNot Nothing Then Knopf.PerformClick() Else f.Close()
        Next
    End Sub
End Module
