' Holds the program's shared state as module fields and a set of helper routines that other code
' calls directly. The fields carry the loaded log lines, animation and map switches, remembered
' measurement values, analysis thresholds and database record values. Thresholds and switches are
' kept as text, and the thresholds shown in use are turned into numbers with Val. The helpers wrap
' path, file, temp-file, time and list-box work, gzip a file, compare the program version with a
' downloaded version text and open an address with the system's program. SchnellanalyseDurchführen
' reads LogZeilen up to AnzahlDatensaetze, so both must be filled before it runs, and it writes
' its results straight into the Schnellanalyse form's labels.
Imports System.IO
Imports System.IO.Compression
Module Module1
    'Programmversion
    Public PRG_Version As String = "V1.0.0"

    Public GesamteFlugDaten As String 'Merkt sich die Flugdaten einer kml oder Gpx Datei
    Public DatumMod As String  'Wird geändert, falls Mod1 oder Mod2 Log geladen wurde..

    Public Flugdatenkennung As String 'Zeil 4 und 5 aus der Datendatei, anhand dessen die Treffer Fehler ermittelt werden

    'Begin
    Public Arr_flyCState(100) As String 'Array für Flugzustand Sitzung I
    ''' <summary>
    ''' Array bounds are upper indices, so this array has 30 slots and Arr_flyCState above has 101.
    ''' </summary>
    Public Arr_flightAction(29) As String 'Array für IOC + Interupt Events Sitzung I

    ''' <summary>
    ''' Holds up to 121 fields, indices 0 to 120.
    ''' </summary>
    Public SplitArray(120) As String
    Public Merk_Privatschutz As Boolean = False

    Public Merk_Longitude As String = ""
    Public Merk_Latitude As String = ""
    Public Merk_BattSerNr As String = ""
    'Ende

    Public LogZeilen(8000) As String

    ''' <summary>
    ''' Sized like LogZeilen: upper index 8000, so 8001 slots.
    ''' </summary>
    Public sLines(8000) As String
    Public MaxSplits As Long = 0

    Public var_FlugdatenPfad As String = ""
    Public Logfile As String = ""

    'Globale Variable für den HTML-Leser (HTML-Reader)
    Public AnzahlDatensaetze As Long = 0
    Public Spalten As Integer = 0
    '------------------------------------------------------------------

    Public akt_Satz As String = ""
    Public SatzArray(150) As String

    Public Animation As Boolean = False 'Ist dazu da um die Animation zu starten oder zu stoppen.
    Public PolygoneAktiv As Boolean = True
    Public MerkePosition As Long = 1
    Public Ton As Boolean = False
    Public AniStop As Boolean = True
    Public AniPause As Boolean = False
    Public MapDrucken As Boolean = False ' flag
    Public var_transparent As Integer = 1
    Public var_Farbe As Integer = 0
    Public var_StepKoor As Boolean = True
    Public var_MapMaxZoom As Integer = 22
    Public var_MapMinZoom As Integer = 17
    Public var_MapStandartZoom As Integer = 17
    Public var_MapStandart As Integer = 1
    Public var_HoehenAnimation As Boolean = False
    ''' <summary>
    ''' The string literal is converted to the Integer ARGB argument when the module starts, so it
    ''' must stay a valid whole number; the same holds for var_KreuzFarbe.
    ''' </summary>
    Public var_PenFarbe As Color = color.FromArgb("-16776961")
    Public var_KreuzFarbe As Color = color.FromArgb("-65536")
    Public var_Step As Integer = 5

    ''' <summary>
    ''' Remembered values start at zero; the voltage, temperature and sink fields are Single so
    ''' fractional readings fit.
    ''' </summary>
    Public var_merkeHoehe As Integer = 0
    Public var_merkeEntfernung As Integer = 0
    Public var_merkeRCVerbindung As Integer = 0
    Public var_merkeIMU As Integer = 0
    Public var_merkeMagnetfeld As Integer = 0
    Public var_merkeZellSP As Single = 0.0
    Public var_merkeAkkukapazitaet As Integer = 0
    Public var_merkeAkkuSpannung As Single = 0.0
    Public var_merkeAkkutemperatur1524 As Single = 0.0
    Public var_merkeAkkutemperatur6069 As Single = 0.0
    Public var_merkeAkkutemperatur15 As Single = 0.0
    Public var_merkeAkkutemperatur69 As Single = 0.0
    Public var_merkeSinken As Single = 0.0
    Public var_merkeSatelliten As Integer = 0
    Public var_merkeZelle3 As Single = 0.0
    Public var_merkeZelle2 As Single = 0.0
    Public var_merkeZelle1 As Single = 0.0
    Public var_merkeZelle4 As Single = 0.0
    Public var_merkeZelle5 As Single = 0.0
    Public var_merkeZelle6 As Single = 0.0
    Public var_merkemotVL As Integer = 0
    Public var_merkemotHL As Integer = 0
    Public var_merkemotVR As Integer = 0
    Public var_merkemotHR As Integer = 0

    Public var_merkeHotpint As Integer = 0
    Public var_merkeWayPoint As Integer = 0
    Public var_merkeFollowMe As Integer = 0
    Public var_merkeSport As Integer = 0
    Public var_GoHomeHoehe As String = ""
    Public var_VGFarbe As Color = Color.White
    Public var_VGFarbIndex As Integer = 1
    Public var_SolidTranspFarbIndex As Integer = 0
    Public var_HGFarbIndex As Integer = 0
    Public var_VorzugsKarteIndex As Integer = 3

    'Programmverzeichnis ohne abschließenden Backslash
    Public sAppPath As String = Application.StartupPath

    'Saver
    Public Logpfad = sAppPath & "\"
    ''' <summary>
    ''' Untyped fields are Object. Like Logpfad, these start as the program folder plus one
    ''' backslash, which works because sAppPath is declared and initialised earlier in the module.
    ''' </summary>
    Public MAPpfad = sAppPath & "\"
    Public KMLGPXpfad = sAppPath & "\"

    ''' <summary>
    ''' Thresholds are text that is converted with Val where used; Val always reads a point as the
    ''' decimal separator, whatever the locale, so ".08" becomes 0.08.
    ''' </summary>
    Public var_maxZellspannungsunterschiedW1 As String = ".08"
    Public var_maxZellspannungsunterschiedW2 As String = ".15"
    Public var_maxZellspannungsunterschiedK1 As String = ".16"
    Public var_maxZellspannungsunterschiedK2 As String = ".29"
    Public var_MagnetfeldFehlerW1 As String = "1300"
    Public var_MagnetfeldFehlerW2 As String = "1700"
    Public var_minSatelliten As String = "6"
    Public var_maxSinkgeschwindigkeit As String = "3"
    Public var_minZellspannung As String = "3.5"
    Public var_BreiteFlugpfad As String = "3"
    Public var_maxAkkutemperaturW1 As String = "15"
    Public var_maxAkkutemperaturW2 As String = "24"
    Public var_maxAkkutemperaturW3 As String = "60"
    Public var_maxAkkutemperaturW4 As String = "69"
    Public var_maxAkkutemperaturK1 As String = "15"
    Public var_maxAkkutemperaturK2 As String = "69"
    Public var_maxIMUTemperaturW1 As String = "66"
    Public var_maxIMUTemperaturW2 As String = "75"
    Public var_StandartMap As String = "3"
    Public var_minMotordrehzahl As String = "1000"
    Public var_maxDistanceHP As String = "1000"
    ''' <summary>
    ''' The Integer literal is stored as the text "900", matching the other string thresholds.
    ''' </summary>
    Public var_MaxHoehe As String = 900
    Public var_minAkkuKapazitaet As String = "500"
    ''' <summary>
    ''' Switches are held as the text TRUE or FALSE, not as Boolean values.
    ''' </summary>
    Public var_WarntonEin As String = "FALSE"
    Public var_WarntonPfad As String = ""
    Public var_Schnellanalyse As String = "FALSE"
    Public var_Existenzpruefung As String = "TRUE"
    Public var_Transparents As String = "FALSE"
    Public var_HomePoint As String = "TRUE"
    Public var_LandePunkt As String = "TRUE"
    Public var_Speed As String = "TRUE"
    Public var_FlugHoehe As String = "TRUE"
    Public var_Entfernung As String = "TRUE"
    Public var_EnergieProblem As String = "FALSE"
    Public var_Foto As String = "FALSE"
    Public var_RCSignalverlust As String = "FALSE"
    Public var_TemperaturProblem As String = "FALSE"
    Public var_Flugsymbole As String = "TRUE"
    Public var_UpdateCheck As String = "TRUE"
    Public var_UpdatePfad As String = ""
    Public var_DateTime As String = ""

    Public var_mcID As String = ""
    Public var_CSC As Boolean = False

    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageW" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Const EM_FMTLINES = 200

    Public ZeigeNoBericht = False

    Public db_maxSats As String = ""
    Public db_maxDistance As String = ""
    Public db_maxSpeed As String = ""
    Public db_maxHoehe As String = ""
    Public db_gesFlugStrecke As String = ""
    Public db_gesFlugDauer As String = ""
    Public db_FollowMe As String = ""
    Public db_Hotpoint As String = ""
    Public db_Waypoint As String = ""
    Public db_Gohome As String = ""
    Public db_PfadLog As String = ""
    Public db_PfadBild As String = ""
    Public db_Filename As String = ""
    Public db_Firmware As String = ""
    Public db_HomePointLatitude As String = ""
    Public db_Homepointlongitude As String = ""
    Public db_Uhrzeit As String = ""
    Public db_baro As String = ""
    Public db_ProblTempAkku As String = ""
    Public db_ProblTempIMU As String = ""
    Public db_ProblRC As String = ""
    Public db_Filterindex As Integer = 1
    Public db_VisibleFlag As Boolean = False
    Public db_Kennung As String = ""
    Public db_IstVorhanden As Boolean = False
    Public db_SFilter As String = "LIKE"
    Public db_LadenAusDB As Boolean = False

    ''' <summary>
    ''' ANSI Win32 import; the API writes the generated name into the string passed as
    ''' lpTempFilename, so the caller must supply a buffer long enough for it.
    ''' </summary>
    Private Declare Function GetTempFileName Lib "kernel32" Alias "GetTempFileNameA" (ByVal lpszPath As String, ByVal lpPrefixString As String, ByVal wUnique As Integer, ByVal lpTempFilename As String) As Integer

    '-------------------
    Public Function GetSpecialFolder(ByVal mFolder As Environment.SpecialFolder) As String
        'Returns special paths such as My Documents/Desktop, ect.
        Return Environment.GetFolderPath(mFolder)
    End Function

    Public Function GetWindowsFolder() As String
        'Returns the Windows Directory
        Return Environment.GetEnvironmentVariable("windir")
    End Function

    Public Function GetSystemFolder() As String
        'Returns the \System Folder
        Return Environment.SystemDirectory
    End Function

    Public Function GetTempFolder() As String
        'Returns the Temp Path
        Return Path.GetTempPath()
    End Function

    Public Function AppPath() As String
        ' Unlike sAppPath, which has no trailing backslash, this returns the startup folder with
        ' exactly one backslash at the end.
        Return AddBackSlash(Application.StartupPath)
    End Function

    Public Function FileExists(ByVal mPath As String) As Boolean
        'Checks for the existence of a file
        Return System.IO.File.Exists(mPath)
    End Function

    Public Function FolderExists(ByVal mPath As String) As Boolean
        'Checks for the existence of a directory
        Return System.IO.Directory.Exists(mPath)
    End Function

    Public Function FileOnly(ByVal mPath As String, Optional ByVal WithoutExtension As Boolean = False) As String
        'Returns only the name of the file from the fully qualified path
        If WithoutExtension = True Then
            'Returns the file without the extension
            Return System.IO.Path.GetFileNameWithoutExtension(mPath)
        Else
            'Returns filename with extension
            Return System.IO.Path.GetFileName(mPath)
        End If
    End Function

    Public Function PathOnly(ByVal mPath As String) As String
        'Returns only the path with the drive and colon from the fully qualified path
        Return System.IO.Path.GetDirectoryName(mPath)
    End Function

    ''' <summary>
    ''' Takes the last folder of the path: for C:\a\b\c.txt, GetDirectoryName gives C:\a\b and
    ''' FileOnly then returns b.
    ''' </summary>
    Public Function FolderNameOnly(ByVal mPath As String) As String
        'Returns ONLY the Foldername
        Return FileOnly(Path.GetDirectoryName(mPath))
    End Function

    Public Function ExtOnly(ByVal mPath As String, Optional ByVal WithoutDot As Boolean = False) As String
        'Returns only the extension from the file
        Dim mExt As String
        mExt = System.IO.Path.GetExtension(mPath)

        If WithoutDot = True Then
            ' Path.GetExtension returns the dot plus the extension, or an empty string when there
            ' is none, so trimming gives txt for file.txt and an empty string for a name without
            ' an extension.
            mExt = mExt.TrimStart("."c)
        End If

        Return mExt
    End Function

    ''' <summary>
    ''' Path.ChangeExtension accepts the new extension with or without its leading dot, so ".doc"
    ''' and "doc" both turn C:\dir\file.txt into C:\dir\file.doc.
    ''' </summary>
    Public Function ChangeExt(ByVal mPath As String, Optional ByVal NewExt As String = "") As String
        'Returns the mPath string with a different extension
        'eg: ChangeExt("C:\dir\file.txt", ".doc")
        Return Path.ChangeExtension(mPath, NewExt)
    End Function

    Public Function GetTempFile(Optional ByVal mPrefix As String = "bb", Optional ByVal AlternateTempPath As String = "") As String
        'Returns a temporary file
        Dim mTempFile As String

        ' A buffer of 255 spaces for the API to write into; the name it writes ends with a null
        ' character followed by the remaining buffer contents.
        mTempFile = New String(" "c, 255)

        ' An empty AlternateTempPath means the user's temp folder.
        If AlternateTempPath.Length = 0 Then
            'By Default, we'll use the user's Temp folder to store temporary files
            AlternateTempPath = GetTempFolder()
        End If
        'Create the Temp File...and return the name
        GetTempFileName(AlternateTempPath, mPrefix, 0, mTempFile)

        ' With wUnique 0 the API itself creates an empty file under a unique name, so the returned
        ' name already exists on disk; everything from the null terminator onward is cut off.
        Return StripTerminator(mTempFile)
    End Function

    Public Function GetVersion() As String
        'Returns the Windows Version (2000/XP/2003/Vista) as a String
        Dim ver = Environment.OSVersion

        With ver
            Select Case .Platform
                Case PlatformID.Win32NT
                    ' NT-family versions are told apart by major version, and for major 5 also by
                    ' minor version.
                    Select Case .Version.Major
                        Case 3
                            Return "Windows NT 3.51"
                        Case 4
                            Return "Windows NT 4.0"
                        Case 5
                            Select Case .Version.Minor
                                Case 0
                                    Return "Windows 2000"
                                Case 1
                                    Return "Windows XP"
                                Case 2
                                    Return "Windows Server 2003"
                                Case Else
                                    Return "Failed"
                            End Select
                        ' Every major-6 version is reported as Vista, whatever its minor number;
                        ' majors above 6 fall to Failed.
                        Case 6
                            Return "Windows Vista"
                        Case Else
                            Return "Failed"
                    End Select

                ' The older Windows family is told apart by minor version only, with build 2222
                ' separating the two minor-10 results.
                Case PlatformID.Win32Windows
                    Select Case .Version.Minor
                        Case 0
                            Return "Windows 95"
                        Case 10
                            If .Version.Build = 2222 Then
                                Return "Windows 98 Second Edition"
                            Else
                                Return "Windows 98"
                            End If
                        Case 90
                            Return "Windows Me"
                        Case Else
                            Return "Failed"
                    End Select
            End Select
        End With
        ' Reached for any platform other than the two handled above.
        Return "Failed"
    End Function

    Public Function StripTerminator(ByVal mString As String) As String
        ' Everything from the first null character on is removed, so "abc" followed by a null and
        ' padding becomes "abc"; a string without a null is returned as it is.
        Dim mPos As Integer = mString.IndexOf(ControlChars.NullChar)
        If mPos > -1 Then
            Return mString.Remove(mPos, mString.Length - mPos)
        Else
            Return mString
        End If
    End Function

    Public Function RemoveBackSlash(ByVal mPath As String) As String
        'Removes a back slash (\) from a directory name
        If mPath.EndsWith("\") Then
            ' Only one trailing backslash is removed, so C:\dir\\ becomes C:\dir\.
            Return mPath.Remove(mPath.Length - 1, 1)
        End If
        Return mPath
    End Function

    Public Function AddBackSlash(ByVal mPath As String) As String
        'Appends a back slash to a directory name
        If Not mPath.EndsWith("\") Then
            ' Adds at most one backslash; a path that already ends with one is returned unchanged.
            Return mPath + "\"
        End If
        Return mPath
    End Function

    Public Function SecToTime(ByVal Seconds As Long, Optional ByRef rHour As Long = 0, Optional ByRef rMinute As Long = 0, Optional ByRef rSecond As Long = 0) As String
        'Converting Seconds (Seconds) into the Variables Hours (ByRef rHour), Minutes (ByRef rMinute) and Seconds (ByRef rSecond)
        rHour = Seconds \ 3600 'Possibly Zero
        rMinute = (Seconds - (rHour * 3600)) \ 60 'Possibly Zero
        ' The returned text holds only minutes and seconds, so 3725 gives "02:05"; the hours reach
        ' the caller only through rHour.
        rSecond = Seconds - (rHour * 3600) - (rMinute * 60) 'Possibly Zero
        'Construct a Format for Minutes:Seconds
        Return Format(rMinute, "00") & ":" & Format(rSecond, "00")
    End Function

    Public Function TimeDiff(ByVal sTime1 As String, ByVal sTime2 As String) As Integer
        Dim t1 As TimeSpan, t2 As TimeSpan, iDiff As Integer = 0
        ' Only the first eight characters are parsed, so both inputs must start with HH:MM:SS;
        ' anything after that, such as fractions of a second, is ignored.
        t1 = System.TimeSpan.Parse(Left(sTime1, 8))
        t2 = System.TimeSpan.Parse(Left(sTime2, 8))
        Dim ts As TimeSpan = t2.Subtract(t1)
        iDiff = ts.Hours * 60 * 60 + ts.Minutes * 60 + ts.Seconds
        ' A negative difference is taken as crossing midnight: from "23:59:50" to "00:00:10" the
        ' raw result is -86380, plus 86400 gives 20 seconds.
        If iDiff < 0 Then iDiff += 24 * 60 * 60
        Return iDiff
    End Function

    Public Function DeleteDoublicates(Of Type)(ByVal oList As List(Of Type)) As List(Of Type)
        Dim oResult As New List(Of Type)
        ' The dictionary serves only as a set of seen entries; the values stay Nothing.
        Dim oDic As New Dictionary(Of Type, Type)
        With oDic
            For Each oEntry As Type In oList
                ' The first occurrence of each entry is kept and later duplicates are skipped, so
                ' the result keeps the input order: 3,1,3,2,1 gives 3,1,2.
                If Not .ContainsKey(oEntry) Then
                    .Add(oEntry, Nothing)
                    oResult.Add(oEntry)
                End If
            Next
        End With
        Return oResult
    End Function

    Public Function ListBoxSave(ByVal ListBox As ListBox, ByVal Filename As String) As Boolean
        Dim swListBox As StreamWriter = Nothing
        Dim bReturn As Boolean = False

        Try
            ' ListBox in Datei speichern
            swListBox = New StreamWriter(Filename, False, System.Text.Encoding.Default)
            ' Items are written in list order with the system's default ANSI encoding, which
            ' ListBoxRead also uses.
            With ListBox.Items
                For iIndex As Integer = 0 To .Count - 1
                    ' CrLf goes only between items, never after the last one, so splitting the
                    ' file on CrLf gives back exactly the saved item count.
                    swListBox.Write(.Item(iIndex) & IIf(iIndex < .Count - 1, vbCrLf, ""))
                Next
            End With
            bReturn = True
        Catch ex As Exception
            ' Hier sollte imho kein MessageBox ...
        Finally
            ' The Finally block closes the writer whether writing succeeded or failed; any
            ' exception only leaves bReturn False.
            If Not IsNothing(swListBox) Then swListBox.Close()
        End Try
        Return bReturn
    End Function

    Public Function ListBoxRead(ByVal ListBox As ListBox, ByVal Filename As String) As Boolean
        Dim bReturn As Boolean = False
        If System.IO.File.Exists(Filename) Then
            Try
                With ListBox.Items
                    ' The list is cleared before the file is read, so a read that fails at this
                    ' point leaves the list empty and returns False.
                    .Clear()
                    ' Splitting keeps empty entries, so blank items come back as blank items; an
                    ' empty file produces one empty item.
                    .AddRange(My.Computer.FileSystem.ReadAllText(Filename, System.Text.Encoding.Default).Split(New String() {ControlChars.CrLf}, StringSplitOptions.None))
                End With
                bReturn = True
            Catch ex As Exception
                ' Hier sollte imho kein MessageBox ...
            End Try
        End If
        Return bReturn
    End Function

    Public Function ZipFile(ByVal sFile As String, Optional ByVal sZipFile As String = "") As Boolean
        Dim oIn As FileStream = Nothing, oOut As FileStream = Nothing
        Try
            If File.Exists(sFile) Then
                Dim bDaten() As Byte, oGZip As GZipStream
                ' Without a target name the gzip file goes next to the source with its extension
                ' replaced: C:\logs\flug.txt becomes C:\logs\flug.gzip.
                If sZipFile.Length = 0 Then
                    With New FileInfo(sFile)
                        sZipFile = .DirectoryName
                        If Not sZipFile.EndsWith("\") Then sZipFile &= "\"
                        sZipFile &= .Name.Substring(0, .Name.Length - .Extension.Length) & ".gzip"
                    End With
                End If
                'Datei komplett lesen...
                oIn = New FileStream(sFile, FileMode.Open)
                ' The whole file is read into memory; CInt limits its size to the Integer range,
                ' and an empty file gives a zero-length array.
                ReDim bDaten(CInt(oIn.Length - 1))
                With oIn
                    .Read(bDaten, 0, bDaten.Length)
                    .Close()
                End With
                'Datei schreiben (GZiped)...
                oOut = New FileStream(sZipFile, FileMode.Create)
                oGZip = New GZipStream(oOut, CompressionMode.Compress)
                With oGZip
                    .Write(bDaten, 0, bDaten.Length)
                    .Flush()
                    ' Closing the GZipStream writes the end of the gzip data and, by default, also
                    ' closes oOut, so the Close below is the second close on that stream.
                    .Close()
                End With
                oOut.Close()
                Return True
            End If
            ' A missing source file yields False and writes no target.
            Return False
        Catch ex As Exception
            If oIn IsNot Nothing Then oIn.Close()
            If oOut IsNot Nothing Then oOut.Close()
            Return False
        End Try
    End Function


    Function DateiEigenschaften(ByVal Datei As Object) As String
        ' Datei is an Object, so it is converted at run time to the path string FileInfo needs.
        Dim oFile As System.IO.FileInfo = New System.IO.FileInfo(Datei)
        Dim Zeit As String
        ' The creation time is turned into text in the current culture's date format; the three
        ' timestamps are printed only to the debug output.
        Zeit = oFile.CreationTime
        Debug.Print("Erstellungsdatum: " & oFile.CreationTime)
        Debug.Print("Letzter Zugriff: " & oFile.LastAccessTime)
        Debug.Print("Letzte Änderung: " & oFile.LastWriteTime)
        oFile = Nothing
        Return (Zeit)
    End Function


    Public Function GetFileContents(ByVal FullPath As String) As String
        'Liest die ganze Datei; eine nicht lesbare Datei ergibt "", die Kopfprüfung meldet dann den Formatfehler
        Try
            ' Uses the same default ANSI encoding as the list-box helpers.
            Return File.ReadAllText(FullPath, System.Text.Encoding.Default)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function GetTxTLines(ByVal Box As TextBox) As String()
        'Zeilen der TextBox, nur an harten Zeilenumbrüchen getrennt
        Return Box.Lines
    End Function

    Public Sub HoleZusatzinfos()
        'Zusatzinfos der geladenen Datei in die Labels, die sie ein zweites Mal zeigen
        With Haubtansicht
            ' Copies the texts one way, from the first-named labels to the second, so the source
            ' labels must already be filled.
            .FirmeWare.Text = .Lab_Firmware.Text
            .Lab_Drohnentyp.Text = .Lab_koptertyp.Text
            .Lab_DatconVersion.Text = .Lab_Datcon.Text
        End With
    End Sub

    ''' <summary>
    ''' With AutoScaleMode.None the form and its controls keep their designed pixel sizes on any DPI
    ''' setting.
    ''' </summary>
    Public Sub SetDeviceIndependentWindow(ByVal Formular As Form)
        'Skalierung des Formulars unabhängig von der DPI-Einstellung des Bildschirms
        Formular.AutoScaleMode = AutoScaleMode.None
    End Sub

    Public Sub SchnellanalyseDurchführen()
        'Alle Datensätze nach Auffälligkeiten durchsuchen und das Ergebnis in die Labels der Schnellanalyse schreiben
        Dim CSV() As String
        ' The maxima start at zero, so negative values never become a maximum and an empty log
        ' reports 0.
        Dim MaxDistanz As Double = 0
        Dim MaxHoehe As Double = 0
        'Stickbewegungen: vorwärts, rückwärts, rechts, links, Drehung, Steigen/Sinken
        Dim Anzahl(5) As Integer
        ' Vorher holds, per stick direction, whether the previous non-empty row was deflected;
        ' Anzahl counts the movements in the same order.
        Dim Vorher(5) As Boolean

        With Schnellanalyse
            ' Zellen(z) is the label for cell z+1, read from column 55+z.
            Dim Zellen() As Label = {.Label29, .Label30, .Label31, .Label177, .Label176, .Label175}
            ' All 19 flag labels start at NEIN; each check below only ever sets JA, so a JA means
            ' at least one row met the condition.
            For Each Merker As Label In {.Label36, .Label29, .Label30, .Label31, .Label177, .Label176, .Label175, .Label157, .Label39, .Label34, .Label88, .Label35, .Label96, .Label92, .Label38, .Label42, .Label50, .Label122, .Label33}
                Merker.Text = "NEIN"
            Next

            ' Rows are read from index 1, so AnzahlDatensaetze must not exceed 8000, the upper
            ' bound of LogZeilen; empty rows are skipped.
            For n As Long = 1 To AnzahlDatensaetze
                If LogZeilen(n) <> "" Then
                    ' Every non-empty row must split into at least 65 comma-separated fields,
                    ' because columns up to 64 are read without checking the length.
                    CSV = Split(LogZeilen(n), ",")

                    ' Column 36 gives the maximum distance and column 10 the maximum height.
                    If Val(CSV(36)) > MaxDistanz Then MaxDistanz = Val(CSV(36))
                    If Val(CSV(10)) > MaxHoehe Then MaxHoehe = Val(CSV(10))

                    'Gesamtspannung und Zellen 1-6 (Spalten 55-60), wie bei Lab_totalVolt und Lab_VoltN
                    If Val(CSV(62)) > 0 And Val(CSV(62)) < Val(var_minZellspannung) + 3 Then .Label36.Text = "JA"
                    ' A reading of zero counts as no value, both for the total voltage and for
                    ' each cell. With the default 3.5, the total is flagged below 6.5 and a cell
                    ' below 3.5.
                    For z As Integer = 0 To 5
                        If Val(CSV(55 + z)) > 0 And Val(CSV(55 + z)) < Val(var_minZellspannung) Then Zellen(z).Text = "JA"
                    Next

                    ' An empty field in either coordinate column flags the row.
                    If CSV(37) = "" Or CSV(38) = "" Then .Label157.Text = "JA"
                    ' Nonzero magnet values outside the range W1 to W2 are flagged: with the
                    ' defaults 1200 and 1800 are flagged, 1500 is not.
                    If Val(CSV(23)) > 0 And (Val(CSV(23)) < Val(var_MagnetfeldFehlerW1) Or Val(CSV(23)) > Val(var_MagnetfeldFehlerW2)) Then .Label39.Text = "JA"
                    ' Column 26 is compared with the maximum sink rate, 3 by default.
                    If Val(CSV(26)) > Val(var_maxSinkgeschwindigkeit) Then .Label34.Text = "JA"

                    'Akkutemperatur, die Bereiche von Lab_batteryTemp
                    Dim Temp As Double = Val(CSV(63))
                    ' With the defaults, 65 sets Label88, 20 sets Label35, 70 sets Label96 and 10
                    ' sets Label92; the two warning ranges are inclusive at both ends.
                    If Temp >= Val(var_maxAkkutemperaturW3) And Temp <= Val(var_maxAkkutemperaturW4) Then .Label88.Text = "JA"
                    If Temp >= Val(var_maxAkkutemperaturW1) And Temp <= Val(var_maxAkkutemperaturW2) Then .Label35.Text = "JA"
                    If Temp > Val(var_maxAkkutemperaturK2) Then .Label96.Text = "JA"
                    ' Zero is left out here, so a missing temperature is not reported as too cold.
                    If Temp > 0 And Temp < Val(var_maxAkkutemperaturK1) Then .Label92.Text = "JA"

                    ' Column 64 at or above K1 (0.16 by default) is flagged; the W thresholds are
                    ' not used here.
                    If Val(CSV(64)) >= Val(var_maxZellspannungsunterschiedK1) Then .Label38.Text = "JA"
                    ' The comparison is exact and case-sensitive: a row with column 2 above zero
                    ' is flagged unless column 48 is exactly Connected.
                    If Val(CSV(2)) > 0 And CSV(48) <> "Connected" Then .Label42.Text = "JA"
                    ' IMU temperature in column 42 is flagged only inside W1 to W2, 66 to 75
                    ' inclusive by default.
                    If Val(CSV(42)) >= Val(var_maxIMUTemperaturW1) And Val(CSV(42)) <= Val(var_maxIMUTemperaturW2) Then .Label50.Text = "JA"
                    ' Only counts above 1 and below the minimum are flagged: with the default 6,
                    ' counts 0, 1 and 6 pass and 5 is flagged.
                    If Val(CSV(5)) > 1 And Val(CSV(5)) < Val(var_minSatelliten) Then .Label33.Text = "JA"

                    'CSC: beide Stickmuster wie in Analyse (Aileron 51, Elevator 52, Rudder 53, Throttle 54)
                    If (Val(CSV(54)) < -9000 And Val(CSV(53)) > 9000 And Val(CSV(52)) < -9000 And Val(CSV(51)) > 9000) Or (Val(CSV(52)) < -9000 And Val(CSV(54)) < -9000 And Val(CSV(53)) < -9000 And Val(CSV(51)) < -9000) Then .Label122.Text = "JA"

                    'Eine Stickbewegung ist eine Folge von Zeilen, in denen der Stick aus der Mitte steht
                    Dim Jetzt() As Boolean = {Val(CSV(52)) > 0, Val(CSV(52)) < 0, Val(CSV(51)) > 0, Val(CSV(51)) < 0, Val(CSV(53)) <> 0, Val(CSV(54)) <> 0}
                    ' A movement is counted when a direction becomes deflected after not being
                    ' deflected: elevator values 0, 500, 800, 0, 300 give two forward movements.
                    For s As Integer = 0 To 5
                        If Jetzt(s) And Not Vorher(s) Then Anzahl(s) += 1
                    Next
                    ' Vorher takes the reference to this row's new array, which is safe because
                    ' each row builds its own Jetzt; empty rows leave Vorher unchanged, so they do
                    ' not split a movement.
                    Vorher = Jetzt
                End If
            Next

            'Str schreibt unabhängig von der Ländereinstellung einen Punkt, so liest Val den Wert zurück
            .Label55.Text = Trim(Str(MaxDistanz))
            .Label54.Text = Trim(Str(MaxHoehe))
            ' The Integer counts are converted implicitly to label text.
            .Label153.Text = Anzahl(0)
            .Label98.Text = Anzahl(1)
            .Label100.Text = Anzahl(2)
            .Label102.Text = Anzahl(3)
            .Label103.Text = Anzahl(4)
            .Label104.Text = Anzahl(5)
        End With
    End Sub

    Public Sub OeffneAdresse(ByVal Adresse As String)
        'Internet-Adresse oder Ordner mit dem Programm des Systems öffnen: unter Windows über die Shell, sonst über xdg-open
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Process.Start(Adresse)
        Else
            ' The address is wrapped in quotes so a path with spaces reaches xdg-open as one
            ' argument.
            Process.Start("xdg-open", """" & Adresse & """")
        End If
    End Sub

    Public Sub UpdateCheck()
        'Neueste Versionsnummer als Text von var_UpdatePfad (Internet-Adresse, file:// oder Dateipfad) mit PRG_Version vergleichen
        Dim Neueste As String
        Try
            ' WebClient reads http addresses as well as file addresses and plain file paths, so
            ' one call covers each kind of var_UpdatePfad.
            Using Client As New Net.WebClient()
                Neueste = Trim(Client.DownloadString(var_UpdatePfad))
            End Using
            ' A leading V or v is removed before both texts are parsed as Version: "v1.2.0"
            ' against "V1.0.0" compares 1.2.0 with 1.0.0 and reports a newer version.
            If New Version(Neueste.TrimStart("V"c, "v"c)) > New Version(PRG_Version.TrimStart("V"c)) Then
                MsgBox("Es gibt eine neuere Version: " & Neueste & vbCrLf & "Installierte Version: " & PRG_Version, MsgBoxStyle.Information, "Auf Update prüfen")
            Else
                MsgBox("Sie verwenden die aktuelle Version " & PRG_Version & ".", MsgBoxStyle.Information, "Auf Update prüfen")
            End If
        Catch ex As Exception
            ' Any download or parse failure ends here, for example a bare "2", which Version
            ' rejects because it needs at least a major and a minor part.
            MsgBox("Die Prüfung auf eine neuere Version war nicht möglich.", MsgBoxStyle.Exclamation, "Auf Update prüfen")
        End Try
    End Sub

End Module
