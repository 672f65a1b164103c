' Browses and edits the rows of tblManuell: the table is filled once when the form loads, shown in
' TblManuellDataGridView through TblManuellBindingSource, and narrowed by a filter expression that
' is rebuilt each time the search box text changes. That expression is built from shared state:
' db_Filterindex, which the menu handlers set together with the SUIN caption; the comparison
' operator db_SFilter, which the four operator handlers set; and db_VisibleFlag with db_Kennung,
' which replace the whole filter with one on Flugkennung. Deleting a row saves at once through the
' save button and then reapplies the search. A log path can be handed to Haubtansicht, whose
' ToolStripButton1 does the reading.
Partial Public Class Viewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can attach with Handles. ToolStripButton2
    ''' to 5 carry the checked mark of the chosen comparison operator, and ToolStripButton6 switches
    ''' the masking of the coordinate boxes.
    ''' </summary>
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Rebuilds the binding source filter on every keystroke, so the grid narrows while the user
    ''' types. A menu choice or an operator change alone does not refilter; it only takes effect
    ''' with the next text change.
    ''' </summary>
    Private Sub ToolStripTextBox1_TextChanged(sender As Object, e As EventArgs) Handles ToolStripTextBox1.TextChanged

        Dim Suchtext As String = "%" + ToolStripTextBox1.Text + "%"

        ' LIKE wraps the text in % so that it matches anywhere in the column. The operators =, >
        ' and < compare against the text exactly as typed.
        If db_SFilter = "LIKE" Then
            Suchtext = "%" + ToolStripTextBox1.Text + "%"
        Else
            Suchtext = ToolStripTextBox1.Text
        End If

        ' Doubling single quotes keeps the text inside the quoted literal. For example, O'Brien
        ' with LIKE and index 2 gives (FlugOrt LIKE '%O''Brien%').
        Suchtext = Suchtext.Replace("'", "''")

        ' Index 1 ORs 24 columns together. Indices 2 to 14, 19 to 24 and 28 each test one column.
        ' Indices 15 to 18 and 25 to 27 ignore the typed text. Any other value assigns nothing, so
        ' the previous filter stays in force.
        Select Case db_Filterindex
            ' A row passes when any one of these 24 columns matches. Fluguhrzeit is searched only
            ' here, and Logpfad and the flight mode flags are not part of it. With =, typing 5
            ' requires a column to equal '5'.
            Case 1 : TblManuellBindingSource.Filter = "(FlugOrt " + db_SFilter + " '" & Suchtext & "') Or (Aufstiegsgrund " + db_SFilter + " '" & Suchtext & "') Or (problRC " + db_SFilter + " '" & Suchtext & "') Or (problTempIMU " + db_SFilter + " '" & Suchtext & "') Or (problTempAkku " + db_SFilter + " '" & Suchtext & "') Or (Wetter " + db_SFilter + " '" & Suchtext & "') Or (KopterSNr " + db_SFilter + " '" & Suchtext & "') Or (Pilot " + db_SFilter + " '" & Suchtext & "') Or (Vorname " + db_SFilter + " '" & Suchtext & "') Or (Nachname " + db_SFilter + " '" & Suchtext & "') Or (Windstaerke " + db_SFilter + " '" & Suchtext & "') Or (Umgebung " + db_SFilter + " '" & Suchtext & "') Or (Eingang " + db_SFilter + " '" & Suchtext & "') Or (Besonderheit " + db_SFilter + " '" & Suchtext & "') Or (Probleme " + db_SFilter + " '" & Suchtext & "') Or (Bemerkung " + db_SFilter + " '" & Suchtext & "') Or (Flugdauer " + db_SFilter + " '" & Suchtext & "') Or (Flugstrecke " + db_SFilter + " '" & Suchtext & "') Or (Flugdatum " + db_SFilter + " '" & Suchtext & "') Or (Fluguhrzeit " + db_SFilter + " '" & Suchtext & "') Or (maxSpeed " + db_SFilter + " '" & Suchtext & "') Or (maxHoehe " + db_SFilter + " '" & Suchtext & "') Or (maxDistance " + db_SFilter + " '" & Suchtext & "') Or (Flugkennung " + db_SFilter + " '" & Suchtext & "')"

            Case 2 : TblManuellBindingSource.Filter = "(FlugOrt " + db_SFilter + " '" & Suchtext & "')"
            Case 3 : TblManuellBindingSource.Filter = "(Aufstiegsgrund " + db_SFilter + " '" & Suchtext & "')"
            Case 4 : TblManuellBindingSource.Filter = "(Windstaerke " + db_SFilter + " '" & Suchtext & "')"
            Case 5 : TblManuellBindingSource.Filter = "(Wetter " + db_SFilter + " '" & Suchtext & "')"
            Case 6 : TblManuellBindingSource.Filter = "(Umgebung " + db_SFilter + " '" & Suchtext & "')"
            Case 7 : TblManuellBindingSource.Filter = "(KopterSNr " + db_SFilter + " '" & Suchtext & "')"
            Case 8 : TblManuellBindingSource.Filter = "(Pilot " + db_SFilter + " '" & Suchtext & "')"
            Case 9 : TblManuellBindingSource.Filter = "(Vorname " + db_SFilter + " '" & Suchtext & "')"
            Case 10 : TblManuellBindingSource.Filter = "(Nachname " + db_SFilter + " '" & Suchtext & "')"
            Case 11 : TblManuellBindingSource.Filter = "(Eingang " + db_SFilter + " '" & Suchtext & "')"

            Case 12 : TblManuellBindingSource.Filter = "(Flugdatum " + db_SFilter + " '" & Suchtext & "')"
            Case 13 : TblManuellBindingSource.Filter = "(Flugdauer " + db_SFilter + " '" & Suchtext & "')"
            Case 14 : TblManuellBindingSource.Filter = "(Flugstrecke " + db_SFilter + " '" & Suchtext & "')"
            ' The flight mode cases test a fixed value of 'JA'. Typing anything only reapplies the
            ' same condition, so the typed text makes no difference.
            Case 15 : TblManuellBindingSource.Filter = "(FollowME = 'JA')"
            Case 16 : TblManuellBindingSource.Filter = "(HotPoint = 'JA')"
            Case 17 : TblManuellBindingSource.Filter = "(WayPoint = 'JA')"
            Case 18 : TblManuellBindingSource.Filter = "(Gohome = 'JA')"
            Case 19 : TblManuellBindingSource.Filter = "(maxDistance " + db_SFilter + " '" & Suchtext & "')"
            Case 20 : TblManuellBindingSource.Filter = "(maxHoehe " + db_SFilter + " '" & Suchtext & "')"
            Case 21 : TblManuellBindingSource.Filter = "(maxSpeed " + db_SFilter + " '" & Suchtext & "')"
            Case 22 : TblManuellBindingSource.Filter = "(Probleme " + db_SFilter + " '" & Suchtext & "')"
            Case 23 : TblManuellBindingSource.Filter = "(Besonderheit " + db_SFilter + " '" & Suchtext & "')"
            Case 24 : TblManuellBindingSource.Filter = "(Bemerkung " + db_SFilter + " '" & Suchtext & "')"

            ' The problem flags work the same way as the flight modes: rows are kept where the
            ' column holds 'JA', whatever was typed.
            Case 25 : TblManuellBindingSource.Filter = "(problTempAkku = 'JA')"
            Case 26 : TblManuellBindingSource.Filter = "(problTempIMU = 'JA')"
            Case 27 : TblManuellBindingSource.Filter = "(problRC = 'JA')"

            Case 28 : TblManuellBindingSource.Filter = "(Logpfad " + db_SFilter + " '" & Suchtext & "')"

        End Select

        ' When db_VisibleFlag is set, the filter built above is discarded in favour of one on
        ' Flugkennung with db_Kennung. The menu choice and the typed text then have no effect.
        ' Under LIKE no % is added here, so only wildcards already in db_Kennung widen the match.
        If db_VisibleFlag Then

            TblManuellBindingSource.Filter = "(Flugkennung " + db_SFilter + " '" & db_Kennung & "')"
            Debug.WriteLine("Suche in DB : (Flugkennung " + db_SFilter + " '" & db_Kennung & "')")

        End If

        Debug.WriteLine(TblManuellBindingSource.Filter)

        ' The grid is bound only when the filter leaves at least one row. With zero matches its
        ' DataSource is left as it was.
        If TblManuellBindingSource.Count <> 0 Then
            With TblManuellDataGridView
                .DataSource = TblManuellBindingSource
            End With
        Else
        End If
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each menu handler sets the SUIN caption and the index that the search handler reads. The
    ''' numbers follow the Select Case in the search handler, not the menu order; for example,
    ''' Windstärke is 4 and Wetter is 5. No handler refilters, so the choice applies with the next
    ''' keystroke.
    ''' </summary>
    Private Sub FlugortToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugortToolStripMenuItem.Click
        SUIN.Text = "Alles"
        db_Filterindex = 1
    End Sub

    Private Sub FlugortToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FlugortToolStripMenuItem1.Click
        SUIN.Text = "Flugort"

        db_Filterindex = 2
    End Sub

    Private Sub AufstiegsgrundToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AufstiegsgrundToolStripMenuItem.Click
        SUIN.Text = "Aufstiegsgrund"

        db_Filterindex = 3
    End Sub

    Private Sub WetterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WetterToolStripMenuItem.Click
        SUIN.Text = "Wetter"

        db_Filterindex = 5
    End Sub

    Private Sub KopterSNrToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KopterSNrToolStripMenuItem.Click
        SUIN.Text = "Kopter-Snr."

        db_Filterindex = 7
    End Sub

    Private Sub PilotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PilotToolStripMenuItem.Click
        SUIN.Text = "Pilot"

        db_Filterindex = 8
    End Sub

    Private Sub VornameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VornameToolStripMenuItem.Click
        SUIN.Text = "Vorname"
        db_Filterindex = 9
    End Sub

    Private Sub NachnameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NachnameToolStripMenuItem.Click
        SUIN.Text = "Nachname"

        db_Filterindex = 10
    End Sub

    Private Sub WindstärkeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindstärkeToolStripMenuItem.Click
        SUIN.Text = "Windstärke"

        db_Filterindex = 4
    End Sub

    Private Sub UmgebungstemperaturToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UmgebungstemperaturToolStripMenuItem.Click
        SUIN.Text = "Umgebungstemperatur"

        db_Filterindex = 6
    End Sub

    Private Sub EingangEinsatzmeldungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EingangEinsatzmeldungToolStripMenuItem.Click
        SUIN.Text = "Einsatzmeldung"

        db_Filterindex = 11
    End Sub

    Private Sub BesonderheitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BesonderheitToolStripMenuItem.Click
        SUIN.Text = "Besonderheit"

        db_Filterindex = 23
    End Sub

    Private Sub ProblemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProblemToolStripMenuItem.Click
        SUIN.Text = "Problem"

        db_Filterindex = 22
    End Sub

    Private Sub BemerkungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BemerkungToolStripMenuItem.Click
        SUIN.Text = "Bemerkung"

        db_Filterindex = 24
    End Sub

    Private Sub FlugdauerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdauerToolStripMenuItem.Click
        SUIN.Text = "Flugdauer"

        db_Filterindex = 13
    End Sub

    Private Sub FlugstreckeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugstreckeToolStripMenuItem.Click
        SUIN.Text = "Flugstrecke"

        db_Filterindex = 14
    End Sub

    Private Sub MaxEntfernungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaxEntfernungToolStripMenuItem.Click
        SUIN.Text = "max.Entfernung"

        db_Filterindex = 19
    End Sub

    Private Sub MaxFlughöheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaxFlughöheToolStripMenuItem.Click
        SUIN.Text = "max.Flughöhe"

        db_Filterindex = 20
    End Sub

    Private Sub MaxGeschwindigkeitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaxGeschwindigkeitToolStripMenuItem.Click
        SUIN.Text = "max.Geschwindigkeit"

        db_Filterindex = 21
    End Sub

    Private Sub FlugmodusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugmodusToolStripMenuItem.Click

    End Sub

    Private Sub FollowMeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FollowMeToolStripMenuItem.Click
        SUIN.Text = "Flugmodus FollowMe"

        db_Filterindex = 15
    End Sub

    Private Sub HotpointToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HotpointToolStripMenuItem.Click
        SUIN.Text = "Flugmodus HotPoint"

        db_Filterindex = 16
    End Sub

    Private Sub WaypointToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WaypointToolStripMenuItem.Click
        SUIN.Text = "Flugmodus WayPoint"

        db_Filterindex = 17
    End Sub

    Private Sub GoHomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoHomeToolStripMenuItem.Click
        SUIN.Text = "Flugmodus GoHome"

        db_Filterindex = 18
    End Sub

    Private Sub AkkuTemperaturProblemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AkkuTemperaturProblemToolStripMenuItem.Click
        SUIN.Text = "Akku Temperatur Problem"

        db_Filterindex = 25
    End Sub

    Private Sub IMUTemperaturProblemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IMUTemperaturProblemToolStripMenuItem.Click
        SUIN.Text = "IMU Temperatur Problem"

        db_Filterindex = 26
    End Sub

    Private Sub RCSignalverlustToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RCSignalverlustToolStripMenuItem.Click
        SUIN.Text = "RC Signalverlust"

        db_Filterindex = 27

    End Sub

    Private Sub LogdateiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogdateiToolStripMenuItem.Click
        SUIN.Text = "Logpfad"

        db_Filterindex = 28

    End Sub

    Private Sub ToolStripDropDownButton1_Click_1(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    ''' <summary>
    ''' The drop-down text is black while its menu is open and white again once it closes.
    ''' </summary>
    Private Sub ToolStripDropDownButton1_DropDownClosed(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.DropDownClosed
        ToolStripDropDownButton1.ForeColor = Color.White
    End Sub

    Private Sub ToolStripDropDownButton1_DropDownOpening(sender As Object, e As EventArgs) Handles ToolStripDropDownButton1.DropDownOpening
        ToolStripDropDownButton1.ForeColor = Color.Black
    End Sub

    Private Sub FlugdatumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlugdatumToolStripMenuItem.Click
        SUIN.Text = "Flugdatum"

        db_Filterindex = 12
    End Sub

    ''' <summary>
    ''' The delete writes through at once. The Count guard skips RemoveCurrent when the list is
    ''' empty.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click_1(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' The row is removed here, not by the navigator, whose own delete would run after this save.
        If TblManuellBindingSource.Count > 0 Then TblManuellBindingSource.RemoveCurrent()
        ' Runs the save handler, which commits the pending edit and writes the deletion through
        ' TableAdapterManager.
        TblManuellBindingNavigatorSaveItem.PerformClick()

        ' Setting the text raises TextChanged, which rebuilds the filter. The view then shows the
        ' rows for db_Kennung again, or the single Flugkennung filter when db_VisibleFlag is set.
        ToolStripTextBox1.Text = db_Kennung
        ' ViewDS on Haubtansicht reports whether any row is still visible after the delete:
        ' "vorhanden" if the grid has rows, "Offen" if not.
        If TblManuellDataGridView.RowCount > 0 Then Haubtansicht.ViewDS.Text = "vorhanden" Else Haubtansicht.ViewDS.Text = "Offen"

    End Sub

    ''' <summary>
    ''' Each of the four operator handlers sets db_SFilter and checks only its own button, so the
    ''' four behave as one choice. With &gt; or &lt; the column is compared with a quoted literal
    ''' built from the typed text.
    ''' </summary>
    Private Sub ToolStripButton2_Click_1(sender As Object, e As EventArgs)
        db_SFilter = "LIKE"
        ToolStripButton2.Checked = True
        ToolStripButton3.Checked = False
        ToolStripButton4.Checked = False
        ToolStripButton5.Checked = False
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs)
        db_SFilter = "="
        ToolStripButton2.Checked = False
        ToolStripButton3.Checked = True
        ToolStripButton4.Checked = False
        ToolStripButton5.Checked = False
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs)
        db_SFilter = ">"
        ToolStripButton2.Checked = False
        ToolStripButton3.Checked = False
        ToolStripButton4.Checked = True
        ToolStripButton5.Checked = False
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs)
        db_SFilter = "<"
        ToolStripButton2.Checked = False
        ToolStripButton3.Checked = False
        ToolStripButton4.Checked = False
        ToolStripButton5.Checked = True
    End Sub

    ''' <summary>
    ''' The path must be non-empty and confirmed, and the file is checked again here because it can
    ''' disappear after the text box last enabled this button.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If LogPfadTextBox.Text = "" Then Exit Sub

        Dim result As String = MsgBox("Logdatei wirklich einlesen?", _
                                      MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                      "Logdatei einlesen")

        If result = vbYes Then

            If FileExists(LogPfadTextBox.Text) Then

                ' Tag and db_LadenAusDB must be set before PerformClick, because PerformClick
                ' raises the Click event on Haubtansicht.ToolStripButton1 synchronously, and the
                ' values must already be in place when it runs.
                Haubtansicht.ToolStripButton1.Tag = LogPfadTextBox.Text
                db_LadenAusDB = True
                Haubtansicht.ToolStripButton1.PerformClick()
            Else
                ' A missing file only clears the Tag; no load is started.
                Haubtansicht.ToolStripButton1.Tag = ""

            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Button3 is enabled only while the typed path names an existing file. The orange-red
    ''' background marks a path that does not exist, including an empty box.
    ''' </summary>
    Private Sub LogPfadTextBox_TextChanged_1(sender As Object, e As EventArgs) Handles LogPfadTextBox.TextChanged

        If FileExists(LogPfadTextBox.Text) Then
            Button3.Enabled = True
            LogPfadTextBox.BackColor = Color.White
        Else
            Button3.Enabled = False
            LogPfadTextBox.BackColor = Color.OrangeRed

        End If

    End Sub

    Private Sub ToolStripLabel12_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The button flips its own Checked state. Checked masks both coordinates with #, and unchecked
    ''' sets PasswordChar to Nothing, which for a Char is the zero character, so the text shows in
    ''' plain form.
    ''' </summary>
    Private Sub ToolStripButton6_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton6.Click

        ToolStripButton6.Checked = Not ToolStripButton6.Checked

        Select Case ToolStripButton6.CheckState

            Case CheckState.Checked

                HPLatitudeTextBox.PasswordChar = "#"
                HPLongitudeTextBox.PasswordChar = "#"

            Case CheckState.Unchecked


                HPLatitudeTextBox.PasswordChar = Nothing
                HPLongitudeTextBox.PasswordChar = Nothing

        End Select

    End Sub

    ''' <summary>
    ''' The whole table is read into the dataset once. All filtering afterwards happens in memory on
    ''' the binding source, with no new query.
    ''' </summary>
    Private Sub Viewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Loads the data into the table "LogAnalyzerMatrice100DataSet.tblManuell".
        Me.TblManuellTableAdapter.Fill(Me.LogAnalyzerMatrice100DataSet.tblManuell)
    End Sub

    ''' <summary>
    ''' The order matters. Validate commits the value still being typed in a control, and EndEdit
    ''' moves the current row's edit into the DataTable. UpdateAll then writes the dataset's
    ''' inserts, updates and deletes back. Without EndEdit, the row being edited would not be
    ''' written.
    ''' </summary>
    Private Sub TblManuellBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TblManuellBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TblManuellBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LogAnalyzerMatrice100DataSet)
    End Sub

    Private Sub BildPfadNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles BildPfadNameTextBox.TextChanged
        ' Shows the map image DBFormular saved at this path, or the placeholder when there is none.
        If FileExists(BildPfadNameTextBox.Text) Then
            ' ReadAllBytes opens and closes the file before the image is created. The image
            ' therefore holds a memory copy, and the file is not kept open the way Image.FromFile
            ' would keep it.
            PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(BildPfadNameTextBox.Text)))
        Else
            PictureBox1.Image = My.Resources.NoMapFoundMatrice
        End If
    End Sub

    ''' <summary>
    ''' Opens whatever address the link label currently shows, through the same helper that Lizenz
    ''' uses.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        OeffneAdresse(LinkLabel1.Text)
    End Sub

    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox1.Click
        ' Selects the search text so that the next entry replaces it.
        ToolStripTextBox1.SelectAll()
    End Sub

End Class
