Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub ProgrammstartOeffnetHauptfensterMitMenueUndWerkzeugleiste()
        Gui.Run(Sub()
                    Dim App As New Global.LogAnalyzerMatrice100.My.MyApplication()
                    GetType(Global.LogAnalyzerMatrice100.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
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

End Class
