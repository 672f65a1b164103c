Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub ProgrammstartOeffnetHauptfensterMitMenueUndWerkzeugleiste()
        Gui.Run(Sub()
                    Dim App As New Global.LogAnalyzerMatrice100.My.MyApplication()
                    ' OnCreateMainForm is not public, so it is invoked through reflection on a
                    ' fresh MyApplication; the next line checks which form it assigned.
                    GetType(Global.LogAnalyzerMatrice100.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
                    ' MainForm is not public on WindowsFormsApplicationBase, so it is read through
                    ' that base type.
                    Dim Haupt = CType(GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(App), Form)
                    Assert.Same(Forms.Haubtansicht, Haupt)
                    Haupt.Show()
                    Dim h = Forms.Haubtansicht
                    Assert.True(h.Visible)
                    Assert.Same(h.MenuStrip1, h.MainMenuStrip)
                    Assert.True(h.MenuStrip1.Items.Count > 0)
                    Assert.True(h.ToolStrip1.Items.Count > 0)
                End Sub)
    End Sub

    <Fact>
    Public Sub FeedbackSendenGibtDieAdresseAnXdgOpen()
        ' ein xdg-open vorn im PATH schreibt auf, was es bekommt
        Dim Ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim Protokoll = Path.Combine(Ordner, "aufrufe.txt")
        ' The shell script appends all its arguments as one line to aufrufe.txt; because its
        ' folder comes first on PATH, it is found before any other xdg-open.
        File.WriteAllText(Path.Combine(Ordner, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$@"" >> """ & Protokoll & """" & vbLf)
        ' The script only runs once it is marked executable.
        Diagnostics.Process.Start("chmod", "+x """ & Path.Combine(Ordner, "xdg-open") & """").WaitForExit()
        Dim Pfad = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Ordner & ":" & Pfad)
        Try
            Gui.Run(Sub()
                        Forms.Haubtansicht.Show()
                        Forms.Haubtansicht.FeedbackSendenToolStripMenuItem.PerformClick()
                    End Sub)
            ' The script runs as a separate process, so the log file is polled every 100 ms for up
            ' to 10 seconds.
            Dim Bis = Date.Now.AddSeconds(10)
            Do Until File.Exists(Protokoll) Or Date.Now > Bis
                Threading.Thread.Sleep(100)
            Loop
            Assert.Equal("https://www.feedback.example/kontakte.php", File.ReadAllText(Protokoll).Trim())
        Finally
            ' PATH is restored and the folder removed even when the assertion fails.
            Environment.SetEnvironmentVariable("PATH", Pfad)
            Directory.Delete(Ordner, True)
        End Try
    End Sub

End Class
