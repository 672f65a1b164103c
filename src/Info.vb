''' <summary>
''' An About dialog that disables the main window's toolbar and menu strip while it is open and
''' re-enables them when it closes. On load it fills its labels with a product title, the executing
''' assembly's version and the startup folder. Two links pass a web address or that folder to
''' OeffneAdresse.
''' </summary>
Public Class Info
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The button restores the main window before Close, and FormClosing restores it again, so
        ' both ways out re-enable the controls.
        Haubtansicht.ToolStrip1.Enabled = True
        Haubtansicht.MainMenuStrip.Enabled = True
        Close()
    End Sub

    Private Sub Info_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim asmName = Reflection.Assembly.GetExecutingAssembly.GetName
        Dim version = asmName.Version.ToString
        Haubtansicht.ToolStrip1.Enabled = False
        Haubtansicht.MainMenuStrip.Enabled = False
        ' When an assembly title is set, a fixed product name is shown. Only an empty title falls
        ' back to the assembly name without its extension.
        If Not My.Application.Info.Title = "" Then
            Label1.Text = "GPS LogAnalyzer"
        Else
            Label1.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Major, minor and build only go to debug output. The label shows the full version string
        ' instead.
        Dim sMajor = asmName.Version.Major.ToString
        Debug.WriteLine("sMajor : " & sMajor)


        Dim sMinor = asmName.Version.Minor.ToString
        Debug.WriteLine("sMinor : " & sMinor)

        Dim sBuild = asmName.Version.Build.ToString
        Debug.WriteLine("sBuild : " & sBuild)

        Label6.Text = version
        Startuppfad.Text = Windows.Forms.Application.StartupPath
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        OeffneAdresse("https://www.flightlogs.example")
    End Sub

    Private Sub Startuppfad_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Startuppfad.LinkClicked
        ' Opens the folder in the system's file manager (Explorer on Windows).
        OeffneAdresse(Startuppfad.Text)
    End Sub

    ''' <summary>
    ''' This runs for every close, including the title-bar button, so the main window's toolbar and
    ''' menu are not left disabled.
    ''' </summary>
    Private Sub Info_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Haubtansicht.ToolStrip1.Enabled = True
        Haubtansicht.MainMenuStrip.Enabled = True
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
