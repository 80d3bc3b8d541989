' Holds the shared state and logic of a calculator that turns a typed distance and height into
' percentage values. Each value is looked up in a text table under bin: one putter table chosen by
' index, and one wedge table with three sections plus add values. l_setting loads bin/set.ini into
' shared fields. The language loaders, l_putter and the window setup read those fields, so
' l_setting must run first. Each table has an editor routine that writes it and a calculator
' routine that reads it, both by fixed line positions, so the two layouts must change together.
Imports System.Net
Imports System.Windows
Imports System.IO
Imports System.Security.Permissions
Imports Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32

''' <summary>
''' All members are Shared and the forms are reached through their default instances, so every
''' routine works on the one set of values and windows the program has.
''' </summary>
Public Class functions

    ''' <summary>
    ''' Shared by every file routine; each open replaces the stream left by the previous call, and
    ''' the Catch blocks close whichever stream this field holds at that moment.
    ''' </summary>
    Public Shared fs As FileStream
    Public Shared sr As StreamReader
    ''' <summary>
    ''' Writer used by w_setting, w_wedlist and w_putlist; closing it flushes the text and releases
    ''' the file before anything reads it again.
    ''' </summary>
    Public Shared sw As StreamWriter

    ''' <summary>
    ''' Compared as text with the whole body of the update response, and shown in the main window
    ''' caption.
    ''' </summary>
    Public Shared progid As String = "2.01"
    ''' <summary>
    ''' Relative path, resolved against the current working directory, as are set.ini and the putter
    ''' tables.
    ''' </summary>
    Public Shared wedgedir As String = "bin/wedge.txt"
    ''' <summary>
    ''' Path of the current putter table: set by l_putter from the settings and by l_putter_peditor
    ''' from the editor's list, then read by c_putter, l_putlist and w_putlist. Nothing until one of
    ''' the setters runs.
    ''' </summary>
    Public Shared putterdir As String
    ''' <summary>
    ''' Integer fields: the Double results stored in them are rounded to whole numbers, halves to
    ''' the even neighbour, so the wedge labels built from them end in .0.
    ''' </summary>
    Public Shared swf, swr, swb, awf, awr, awb, pwf, pwr, pwb As Integer
    ''' <summary>
    ''' Add values read from the wedge table's last section; c_wedge adds them to the base wedge
    ''' values.
    ''' </summary>
    Public Shared adswr, adswb, adawr, adawb, adpwr, adpwb As Integer
    ''' <summary>
    ''' yard and height come from the main window's boxes through r_yard and r_height; yard1 and
    ''' yard2 are the putter results without and with the height correction.
    ''' </summary>
    Public Shared yard, height, yard1, yard2 As Double
    ''' <summary>
    ''' Settings loaded by l_setting. lang, top, task, upda and wed hold a list index or a
    ''' CheckState number, add and subt hold the gap factors, and putter holds the putter list
    ''' index.
    ''' </summary>
    Public Shared lang, top, task, upda, wed, add, subt, putter As Double
    ''' <summary>
    ''' Language-dependent captions and messages, filled by the l_lang_ routines before the forms or
    ''' message boxes use them.
    ''' </summary>
    Public Shared minsi, maxsi, _
                  msgnewup, msgnewuphe, msgerrup, msgerruphe, msgsavset, msgsavsethe As String
    ''' <summary>
    ''' Last message box answer, compared with DialogResult values.
    ''' </summary>
    Public Shared rsp As Integer

#Region "Updates"

    ''' <summary>
    ''' When upda is 1, fetches a version text over HTTP and, if it differs from progid, offers the
    ''' download page. Every branch except an accepted download ends by showing the main window. It
    ''' needs the message texts that l_lang_startup fills.
    ''' </summary>
    Public Shared Function s_update()
        If upda = 1 Then
            Try
                ' GetResponse throws a WebException on a connection failure or an HTTP error
                ' status, which lands in the Catch below.
                Dim checkreq As HttpWebRequest = WebRequest.Create("http://updates.example/version.ini")
                Dim checkresp As HttpWebResponse = checkreq.GetResponse()
                Dim checkstreamread As StreamReader = New StreamReader(checkresp.GetResponseStream())
                ' Any difference counts as a new version, not only a higher number: the whole
                ' body, including any trailing line break, must equal progid exactly.
                If progid <> checkstreamread.ReadToEnd() Then
                    ' The answer is read: release the connection before the prompt, as the download
                    ' below may fail and go straight to the Catch.
                    checkresp.Close()
                    ' The box has only Yes and No buttons, so one of the two branches below runs.
                    rsp = MessageBox.Show(msgnewup, msgnewuphe, MessageBoxButtons.YesNo, MessageBoxIcon.None)
                    If rsp = DialogResult.Yes Then
                        ' Opens the address with the system's default handler.
                        Process.Start("http://updates.example/")
                        ' On this path the startup window closes and the main window is not shown.
                        startup.Close()
                    ElseIf rsp = DialogResult.No Then
                        programm.Show()
                    End If
                Else
                    ' The response is closed in this branch too, before the main window opens.
                    checkresp.Close()
                    programm.Show()
                End If
            Catch ex As Exception
                ' Reached for any failure in the check, including a failed read of the response;
                ' the user is told, and the program goes on to the main window.
                MessageBox.Show(msgerrup, msgerruphe, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                programm.Show()
            End Try
        ElseIf upda = 0 Then
            programm.Show()
        End If
        ' The return value is always True and carries no result; callers use the shared fields and
        ' the labels instead.
        Return True
    End Function

#End Region

#Region "Programm"

#Region "Calculate"

    ''' <summary>
    ''' Copies the yard box into yard. The implicit String-to-Double conversion follows the current
    ''' culture, and text that does not convert, such as an empty box, throws and gives 0.
    ''' </summary>
    Public Shared Function r_yard()
        Try
            yard = programm.txtyard.Text
        Catch ex As Exception
            yard = 0
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Same conversion as r_yard, for the height box; the sign of height chooses the subt or add
    ''' branch in c_putter.
    ''' </summary>
    Public Shared Function r_height()
        Try
            height = programm.txtheight.Text
        Catch ex As Exception
            height = 0
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads the putter table at putterdir, interpolates a percentage for yard between whole-yard
    ''' rows, and corrects it for height with the add or subt factor. Both results go to the main
    ''' window labels. yard, height and putterdir must be set first.
    ''' </summary>
    Public Shared Function c_putter()
        Try
            ' A missing table or a putterdir of Nothing throws here, and the Catch leaves both
            ' labels as they were.
            fs = New FileStream(putterdir, FileMode.Open)
            sr = New StreamReader(fs)

            Dim uppervalue, lowervalue As Double
            Dim i, upperyard, upperindex, negloweryard, lowerindex As Integer
            ' Indexes 0 and 1 stay empty, so index k holds file line k-1. The value for n yards,
            ' written by w_putlist, sits at index 2n+3: 5 for one yard, 83 for forty.
            Dim putarray As String() = New String(84) {}

            ' Each step of the loop below adds 2 to both indexes, so after n steps upperindex is
            ' 2n+3 (the n-yard row) and lowerindex is 2n+1 (the row before it). For one yard
            ' lowerindex points at a blank line, which is why distances up to 1 have their own
            ' branch.
            upperyard = 0
            upperindex = 3
            negloweryard = 1
            lowerindex = 1

            ' Ends with upperyard as the smallest whole number not below yard. For yard 12.3:
            ' upperyard = 13, upperindex = 29 (13-yard row), lowerindex = 27 (12-yard row),
            ' negloweryard = -12.
            While Not (yard <= upperyard)
                upperyard = upperyard + 1
                upperindex = upperindex + 2
                negloweryard = negloweryard - 1
                lowerindex = lowerindex + 2
            End While

            ' Each pass reads one line and recomputes yard1 from the lines read so far. The value
            ' that stands is the one from the last pass, when index 84 is filled and every row is
            ' present.
            For i = 2 To putarray.Length() - 1
                putarray(i) = sr.ReadLine()

                ' Distances of zero or less, or beyond the forty rows, give 0. For yard over 40
                ' the While loop has already pushed upperindex past the array, and this is the
                ' branch that never reads it.
                If yard <= 0 Or yard > 40 Then
                    yard1 = 0
                ElseIf yard > 0 And yard <= 1 Then
                    ' Up to one yard there is no lower row, so the one-yard value is scaled from
                    ' 0: a row value of 4 and yard 0.5 give 4 / 1 * 0.5 = 2.
                    uppervalue = putarray(upperindex)
                    yard1 = uppervalue / 1 * yard
                ElseIf yard > 1 And yard <= 40 Then
                    uppervalue = putarray(upperindex)
                    lowervalue = putarray(lowerindex)
                    ' Linear interpolation between the two whole-yard rows; negloweryard + yard is
                    ' the fraction past upperyard - 1. Rows 40 and 44 with yard 12.3 give (44 - 40)
                    ' * 0.3 + 40 = 41.2.
                    yard1 = (uppervalue - lowervalue) * (negloweryard + yard) + lowervalue
                End If
            Next

            ' Closing the reader also closes fs.
            sr.Close()

            ' The correction follows the sign of height. Subtracting height * -subt * 10 adds
            ' height * subt * 10, which lowers the value when height is negative. yard1 41.2,
            ' height -0.5 and subt 0.2 give 41.2 - 1 = 40.2; height 0.5 with add 0.3 gives 41.2 +
            ' 1.5 = 42.7.
            If height < 0 And yard1 <> 0 Then
                yard2 = yard1 - height * (-subt * 10)
            ElseIf height = 0 And yard1 <> 0 Then
                yard2 = yard1
            ElseIf height > 0 And yard1 <> 0 Then
                yard2 = yard1 + height * (add * 10)
            End If

            ' No putter value (no distance, or one outside the table) or a negative corrected value is
            ' shown as 0, so the value of an earlier distance does not stay.
            If yard1 = 0 Or yard2 < 0 Then
                yard2 = 0
            End If

            ' Format with "0.0" shows one decimal, so 41.2 appears as "41.2 %"; the decimal mark
            ' follows the current culture.
            programm.lblyard1.Text = Format(yard1, "0.0") & " %"
            programm.lblyard2.Text = Format(yard2, "0.0") & " %"

        Catch ex As Exception
            ' Close the table also when a value fails to convert, or it stays locked.
            If fs IsNot Nothing Then fs.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads the wedge table and, for each of its three sections, turns yard into a percentage. It
    ''' finds the first of ten rising distances that yard does not exceed and interpolates within
    ''' that step. The add values from the table's last section give two further rows of labels.
    ''' r_yard must have set yard first.
    ''' </summary>
    Public Shared Function c_wedge()
        Try
            fs = New FileStream(wedgedir, FileMode.Open)
            sr = New StreamReader(fs)

            Dim i As Integer
            Dim plengthsw, prestsw, rawprestsw, plengthaw, prestaw, rawprestaw, plengthpw, prestpw, rawprestpw As Double

            ' Index k holds file line k-1. In w_wedlist's layout the ten SW distances sit at 5, 7
            ' ... 23, the AW distances at 28 to 46, the PW distances at 51 to 69, and the six add
            ' values at 74, 76, 81, 83, 88 and 90.
            Dim wedarray As String() = New String(90) {}

            ' As in c_putter, every pass recomputes everything from the lines read so far, and
            ' only the last pass, with index 90 read, decides the results.
            For i = 2 To wedarray.Length() - 1 'Calculate Distance and WedgeValue SW
                wedarray(i) = sr.ReadLine()
                ' The cases are tried in order, so the distances must rise: the first distance not
                ' below yard picks the step. Distance k stands for 10k percent. plength is the
                ' step's upper distance, prest its lower distance, and rawprest the percent at
                ' that lower end.
                Select Case yard
                    Case Is <= wedarray(5)
                        plengthsw = wedarray(5)
                        prestsw = 0
                        rawprestsw = 0
                    Case Is <= wedarray(7)
                        plengthsw = wedarray(7)
                        prestsw = wedarray(5)
                        rawprestsw = 10
                    Case Is <= wedarray(9)
                        plengthsw = wedarray(9)
                        prestsw = wedarray(7)
                        rawprestsw = 20
                    Case Is <= wedarray(11)
                        plengthsw = wedarray(11)
                        prestsw = wedarray(9)
                        rawprestsw = 30
                    Case Is <= wedarray(13)
                        plengthsw = wedarray(13)
                        prestsw = wedarray(11)
                        rawprestsw = 40
                    Case Is <= wedarray(15)
                        plengthsw = wedarray(15)
                        prestsw = wedarray(13)
                        rawprestsw = 50
                    Case Is <= wedarray(17)
                        plengthsw = wedarray(17)
                        prestsw = wedarray(15)
                        rawprestsw = 60
                    Case Is <= wedarray(19)
                        plengthsw = wedarray(19)
                        prestsw = wedarray(17)
                        rawprestsw = 70
                    Case Is <= wedarray(21)
                        plengthsw = wedarray(21)
                        prestsw = wedarray(19)
                        rawprestsw = 80
                    Case Is <= wedarray(23)
                        plengthsw = wedarray(23)
                        prestsw = wedarray(21)
                        rawprestsw = 90
                    ' Past the tenth distance no step fits; plength 0 is the marker that sets the
                    ' result to 0 below.
                    Case Else
                        plengthsw = 0
                End Select

                ' Same ten-step lookup for the AW section.
                Select Case yard '-----------------------------------------------------------------
                    Case Is <= wedarray(28)
                        plengthaw = wedarray(28)
                        prestaw = 0
                        rawprestaw = 0
                    Case Is <= wedarray(30)
                        plengthaw = wedarray(30)
                        prestaw = wedarray(28)
                        rawprestaw = 10
                    Case Is <= wedarray(32)
                        plengthaw = wedarray(32)
                        prestaw = wedarray(30)
                        rawprestaw = 20
                    Case Is <= wedarray(34)
                        plengthaw = wedarray(34)
                        prestaw = wedarray(32)
                        rawprestaw = 30
                    Case Is <= wedarray(36)
                        plengthaw = wedarray(36)
                        prestaw = wedarray(34)
                        rawprestaw = 40
                    Case Is <= wedarray(38)
                        plengthaw = wedarray(38)
                        prestaw = wedarray(36)
                        rawprestaw = 50
                    Case Is <= wedarray(40)
                        plengthaw = wedarray(40)
                        prestaw = wedarray(38)
                        rawprestaw = 60
                    Case Is <= wedarray(42)
                        plengthaw = wedarray(42)
                        prestaw = wedarray(40)
                        rawprestaw = 70
                    Case Is <= wedarray(44)
                        plengthaw = wedarray(44)
                        prestaw = wedarray(42)
                        rawprestaw = 80
                    Case Is <= wedarray(46)
                        plengthaw = wedarray(46)
                        prestaw = wedarray(44)
                        rawprestaw = 90
                    Case Else
                        plengthaw = 0
                End Select

                ' Same ten-step lookup for the PW section.
                Select Case yard '------------------------------------------------------------------
                    Case Is <= wedarray(51)
                        plengthpw = wedarray(51)
                        prestpw = 0
                        rawprestpw = 0
                    Case Is <= wedarray(53)
                        plengthpw = wedarray(53)
                        prestpw = wedarray(51)
                        rawprestpw = 10
                    Case Is <= wedarray(55)
                        plengthpw = wedarray(55)
                        prestpw = wedarray(53)
                        rawprestpw = 20
                    Case Is <= wedarray(57)
                        plengthpw = wedarray(57)
                        prestpw = wedarray(55)
                        rawprestpw = 30
                    Case Is <= wedarray(59)
                        plengthpw = wedarray(59)
                        prestpw = wedarray(57)
                        rawprestpw = 40
                    Case Is <= wedarray(61)
                        plengthpw = wedarray(61)
                        prestpw = wedarray(59)
                        rawprestpw = 50
                    Case Is <= wedarray(63)
                        plengthpw = wedarray(63)
                        prestpw = wedarray(61)
                        rawprestpw = 60
                    Case Is <= wedarray(65)
                        plengthpw = wedarray(65)
                        prestpw = wedarray(63)
                        rawprestpw = 70
                    Case Is <= wedarray(67)
                        plengthpw = wedarray(67)
                        prestpw = wedarray(65)
                        rawprestpw = 80
                    Case Is <= wedarray(69)
                        plengthpw = wedarray(69)
                        prestpw = wedarray(67)
                        rawprestpw = 90
                    Case Else
                        plengthpw = 0
                End Select

                ' Stored in Integer fields, so each add value becomes a whole number.
                adswr = wedarray(74) 'Adds calculation
                adswb = wedarray(76)
                adawr = wedarray(81)
                adawb = wedarray(83)
                adpwr = wedarray(88)
                adpwb = wedarray(90)

                ' Inside a step the percent rises linearly by 10 across the step. With distances
                ' 20 and 35 and yard 27.5, swf = 10 / 15 * 7.5 + 10 = 15. In the first step prest
                ' and rawprest are 0, so yard 12 with a first distance of 20 gives 10 / 20 * 12 =
                ' 6.
                If plengthsw = 0 Then 'Calculate WValue SW
                    swf = 0
                Else
                    swf = (10 / (plengthsw - prestsw)) * (yard - prestsw) + rawprestsw
                End If

                If plengthaw = 0 Then 'Calculate WValue AW
                    awf = 0
                Else
                    ' Same formula, using the AW step.
                    awf = (10 / (plengthaw - prestaw)) * (yard - prestaw) + rawprestaw
                End If

                If plengthpw = 0 Then 'Calculate WValue PW
                    pwf = 0
                Else
                    ' Same formula, using the PW step.
                    pwf = (10 / (plengthpw - prestpw)) * (yard - prestpw) + rawprestpw
                End If
            Next

            sr.Close()

            ' Each wedge gets two further values, its base plus one of its two add values: swf 15
            ' with an add of 3 gives swr 18.
            swr = swf + adswr
            swb = swf + adswb
            awr = awf + adawr
            awb = awf + adawb
            pwr = pwf + adpwr
            pwb = pwf + adpwb

            ' Format "0.0" on these Integer values shows a trailing .0, as in "15.0 %".
            programm.lblfwsw.Text = Format(swf, "0.0") & " %"
            programm.lblfwaw.Text = Format(awf, "0.0") & " %"
            programm.lblfwpw.Text = Format(pwf, "0.0") & " %"

            programm.lblrosw.Text = Format(swr, "0.0") & " %"
            programm.lblroaw.Text = Format(awr, "0.0") & " %"
            programm.lblropw.Text = Format(pwr, "0.0") & " %"

            programm.lblbusw.Text = Format(swb, "0.0") & " %"
            programm.lblbuaw.Text = Format(awb, "0.0") & " %"
            programm.lblbupw.Text = Format(pwb, "0.0") & " %"

        Catch ex As Exception
            ' A missing table or a value that does not convert stops before any label is written,
            ' so all nine labels keep their previous text.
            If fs IsNot Nothing Then fs.Close()
        End Try
        Return True
    End Function

#End Region

#Region "Settings"

    ''' <summary>
    ''' Reads set.ini into the settings fields by fixed line index. line(i) holds file line i+1, and
    ''' each value sits three lines after the previous one, the layout w_setting writes. It must run
    ''' before the l_lang_ routines, l_putter and the window setup that read these fields.
    ''' </summary>
    Public Shared Function l_setting() 'Load Settings
        Try
            Dim i As Integer
            Dim line As String() = New String(28) {}

            ' A missing file throws here and the Catch leaves every field unchanged, which is 0 at
            ' program start.
            fs = New FileStream("bin/set.ini", FileMode.Open)
            sr = New StreamReader(fs)

            ' Every pass reassigns all settings from the lines read so far; the values left after
            ' the last pass, with line(28) read, are the ones that count.
            For i = 0 To line.Length() - 1
                line(i) = sr.ReadLine()

                ' With lang 1 the l_lang_ routines pick the German texts; any other value picks
                ' English.
                lang = line(7) 'Language
                top = line(10) 'Show over all
                task = line(13) 'Show in taskbar
                upda = line(16) 'Search for updates
                wed = line(19) 'Show wedge results
                ' A gap saved empty or not numeric loads as 0, so the settings after it still load.
                add = IIf(IsNumeric(line(22)), line(22), 0) 'Positiv gap
                subt = IIf(IsNumeric(line(25)), line(25), 0) 'Negativ gap
                ' Index into the putter list; l_putter maps it to a table path.
                putter = line(28) 'Selected Putter
            Next

            sr.Close()

        Catch ex As Exception
            ' Close the file also when a value fails to convert, or the next save finds it locked.
            If fs IsNot Nothing Then fs.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes the options window's current controls to set.ini, replacing the file. There is no Try
    ''' here, so a failure to create or write the file reaches the caller.
    ''' </summary>
    Public Shared Function w_setting() 'Write settings
        ' FileMode.Create truncates an existing file, so the whole layout is written each time.
        fs = New FileStream("bin/set.ini", FileMode.Create)
        sw = New StreamWriter(fs)

        ' This layout must keep each value on the line index l_setting reads. A CheckState is
        ' written as its number, 0 or 1. The gap texts are written as typed; l_setting loads one
        ' that is not numeric as 0.
        sw.WriteLine("+--------------------------+" & vbCrLf & "|                          |" & vbCrLf & "|  Copyright by x.example  |" & _
                     vbCrLf & "|                          |" & vbCrLf & "+--------------------------+" & vbCrLf & vbCrLf & _
                     "Language" & vbCrLf & options.comlang.SelectedIndex & vbCrLf & vbCrLf & "Show over all" & vbCrLf & options.boxtop.CheckState & vbCrLf & vbCrLf & _
                     "Show in taskbar" & vbCrLf & options.boxtask.CheckState & vbCrLf & vbCrLf & "Search for updates" & vbCrLf & options.boxupdate.CheckState & vbCrLf & vbCrLf & _
                     "Show wedge results" & vbCrLf & options.boxwed.CheckState & vbCrLf & vbCrLf & "Postitiv gap" & vbCrLf & options.txtadd.Text & vbCrLf & vbCrLf & _
                     "Negativ gap" & vbCrLf & options.txtsubt.Text & vbCrLf & vbCrLf & "Selected Putter" & vbCrLf & options.computter.SelectedIndex)

        ' Close flushes the text and releases the file, which l_setting opens again when the
        ' options window next loads.
        sw.Close()
        Return True
    End Function

#End Region

#Region "Language"

    ''' <summary>
    ''' Fills the options window's lists and captions in the chosen language, then sets each control
    ''' from the loaded settings. Items are added, not replaced, so the lists must be empty when
    ''' this runs.
    ''' </summary>
    Public Shared Function l_lang_options() 'Load Lang Options
        If lang = 1 Then
            options.Text = "Einstellungen"

            ' This order is the index that l_putter maps to a file, and it must stay the same as
            ' in l_lang_putter and l_putter_peditor.
            options.computter.Items.Add("Benutzer Putter")
            options.computter.Items.Add("Beginner Putter")
            options.computter.Items.Add("Apatite Stereos Putter")
            options.computter.Items.Add("Werdandi Putter")
            options.computter.Items.Add("Blauer Jade Putter")
            options.computter.Items.Add("Hesper Antique Putter")
            options.computter.Items.Add("Amatuer und Semi Putter")
            options.computter.Items.Add("Dunkelgrauer Fauna Putter")
            options.computter.Items.Add("Tornado und Prometheus Putter")
            options.computter.Items.Add("Goldener Mysterion Putter")
            options.computter.Items.Add("Rosaner Auen Putter")

            ' Index 0 is English and 1 is German in both languages, which matches the lang = 1
            ' test.
            options.comlang.Items.Add("Englisch")
            options.comlang.Items.Add("Deutsch")

            options.lbllang.Text = "Sprache"
            options.lbladd.Text = "Additionswert bei pos. Steigung"
            options.lblsubt.Text = "Subtraktionswert bei neg. Steigung"
            options.tabdefault.Text = "Electronic-Shot"
            options.tabwedge.Text = "Wedge und Putter"
            options.boxtop.Text = "Immer im Vordergrund anzeigen"
            options.boxtask.Text = "In der Taskbar anzeigen"
            options.boxupdate.Text = "Nach Updates suchen"
            options.boxwed.Text = "Chipwerte anzeigen"
            options.butclose.Text = "Schliessen"
            options.butputter.Text = "Putter"
            options.butwedge.Text = "Wedge"

            options.groupgeneral.Text = " Allgemein "
            options.grouphost.Text = " Hosted by "
            options.groupedit.Text = " Editor "
            options.groupputter.Text = " Puttereinstellungen "

            ' Message and title for the restart prompt in s_restart.
            msgsavset = "Um die Einstellungen zu übernehmen, müssen Sie E-Shot neustarten." & vbCrLf & "Soll E-Shot neugestartet werden?"
            msgsavsethe = "Einstellungen übernehmen?"
        Else
            options.Text = "Settings"

            options.computter.Items.Add("User Putter")
            options.computter.Items.Add("Beginner Putter")
            options.computter.Items.Add("Apatite Stereos Putter")
            options.computter.Items.Add("Werdandi Putter")
            options.computter.Items.Add("Blue Jade Putter")
            options.computter.Items.Add("Hesper Antique Putter")
            options.computter.Items.Add("Amatuer and Semi Putter")
            options.computter.Items.Add("Darkgrey Fauna Putter")
            options.computter.Items.Add("Tornado and Prometheus Putter")
            options.computter.Items.Add("Golden Mysterion Putter")
            options.computter.Items.Add("Pink Auen Putter")

            options.comlang.Items.Add("English")
            options.comlang.Items.Add("German")

            options.lbllang.Text = "Language"
            options.lbladd.Text = "Addend by positive pitch"
            options.lblsubt.Text = "Subtractvalue by negative pitch"
            options.tabdefault.Text = "Electronic-Shot"
            options.tabwedge.Text = "Wedge and Putter"
            options.boxtop.Text = "Display on foreground"
            options.boxtask.Text = "Show in taskbar"
            options.boxupdate.Text = "Searching Updates"
            options.boxwed.Text = "Display Chipvalue"
            options.butclose.Text = "Close"
            options.butputter.Text = "Putter"
            options.butwedge.Text = "Wedge"

            options.groupgeneral.Text = " General "
            options.grouphost.Text = " Hosted by "
            options.groupedit.Text = " Editor "
            options.groupputter.Text = " Puttersettings "

            msgsavset = "To apply the settings, you must E-Shot restart." & vbCrLf & "Do you want to restart E-Shot?"
            msgsavsethe = "Accept settings?"
        End If

        ' These are set only after the items exist, since a SelectedIndex beyond the list would
        ' throw. The Double settings convert implicitly: CheckState 0 is Unchecked and 1 is
        ' Checked.
        options.comlang.SelectedIndex = lang
        options.boxtop.CheckState = top
        options.boxtask.CheckState = task
        options.boxupdate.CheckState = upda
        options.boxwed.CheckState = wed
        options.txtadd.Text = add
        options.txtsubt.Text = subt
        options.computter.SelectedIndex = putter

        Return True
    End Function

    ''' <summary>
    ''' Sets the main window's texts in the chosen language and applies the top-most, taskbar and
    ''' height settings. The minsi and maxsi captions set here are the ones e_size swaps, so this
    ''' must run before e_size.
    ''' </summary>
    Public Shared Function l_lang_programm() As Boolean 'Load Lang Prog + Minimize/Maximize
        If lang = 1 Then
            programm.Text = "Electronic-Shot v" & progid
            programm.lblheight.Text = "Höhe:"
            programm.lblyard1disc.Text = "ohne Höheneinfluss"
            programm.lblyard2disc.Text = "mit Höheneinfluss"
            minsi = "Einklappen"
            maxsi = "Ausklappen"
            programm.butoption.Text = "Einstellungen"
        Else
            programm.Text = "Electronic-Shot v" & progid
            programm.lblheight.Text = "Height:"
            programm.lblyard1disc.Text = "without influence"
            programm.lblyard2disc.Text = "with influence"
            minsi = "Hide"
            maxsi = "Show"
            programm.butoption.Text = "Settings"
        End If
        ' The window starts at full height, so the size button first offers to collapse it.
        programm.butsize.Text = minsi

        ' For top, task and wed only 0 and 1 change the window; any other value leaves the
        ' property as designed.
        If top = 0 Then
            programm.TopMost = 0
        ElseIf top = 1 Then
            programm.TopMost = 1
        End If

        If task = 0 Then
            programm.ShowInTaskbar = 0
        ElseIf task = 1 Then
            programm.ShowInTaskbar = 1
        End If

        ' The full heights are 149 without the wedge rows and 255 with them. e_size compares
        ' against these exact numbers, so they must change together.
        If wed = 0 Then
            programm.Height = 149
        ElseIf wed = 1 Then
            programm.Height = 255
        End If
        Return True
    End Function

    ''' <summary>
    ''' Toggles the main window between its full height and 94 pixels, hiding the table while
    ''' collapsed. Only the exact full height counts as expanded; any other height is treated as
    ''' collapsed and grown by the step, so 94 + 55 = 149 and 94 + 161 = 255.
    ''' </summary>
    Public Shared Function e_size() As Boolean 'Maximize/Minimize
        If wed = 0 And programm.Height = 149 Then '            149(Max)
            programm.Height -= 55                 '___________94(Min)
            programm.butsize.Text = maxsi
            programm.tableput.Visible = 0
        ElseIf wed = 0 And programm.Height <> 149 Then
            programm.Height += 55
            programm.butsize.Text = minsi
            programm.tableput.Visible = 1
        ElseIf wed = 1 And programm.Height = 255 Then '               255(Max)
            programm.Height -= 161                     '____________94(Min)
            programm.butsize.Text = maxsi
            programm.tableput.Visible = 0
        ElseIf wed = 1 And programm.Height <> 255 Then
            programm.Height += 161
            programm.butsize.Text = minsi
            programm.tableput.Visible = 1
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills the update messages that s_update shows; startup_Load calls it after l_setting, which
    ''' supplies lang, and before s_update.
    ''' </summary>
    Public Shared Function l_lang_startup() 'Load Lang Startup
        If lang = 1 Then
            msgnewup = "Es sind neue Updates verfügbar." & vbCrLf & "Möchten Sie die neue Version jetzt herunterladen?"
            msgnewuphe = "Updates verfügbar!"
            msgerrup = "Keine Internetverbindung verfügbar." & vbCrLf & "Bitte überprüfen Sie ihre Firewalleinstellungen."
            msgerruphe = "Internetfehler!"
        Else
            msgnewup = "New updates available." & vbCrLf & "Do you like to download the newest version now?"
            msgnewuphe = "Updates avalible!"
            msgerrup = "No internet connection available." & vbCrLf & "Please check your firewallsettings."
            msgerruphe = "Interneterror!"
        End If
        Return True
    End Function

#End Region

#Region "Restart"

    ''' <summary>
    ''' Asks whether to restart after a language change. On No the window stays as it is, and the
    ''' settings already written by the options window are read at the next start.
    ''' </summary>
    Public Shared Function s_restart()
        ' Closing disposes the default instance, so the following Show builds a fresh main form.
        rsp = MessageBox.Show(msgsavset, msgsavsethe, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rsp = DialogResult.Yes Then
            programm.Close()
            programm.Show()
        End If
        Return True
    End Function

#End Region

#Region "Putter"

    ''' <summary>
    ''' Maps the saved putter index to its table file under bin/putter; c_putter and the putter
    ''' editor read the file named here. An index outside 0 to 10 leaves putterdir as it was.
    ''' </summary>
    Public Shared Function l_putter()
        If putter = 0 Then
            putterdir = "bin/putter/user.txt"
        ElseIf putter = 1 Then
            putterdir = "bin/putter/beginner.txt"
        ElseIf putter = 2 Then
            putterdir = "bin/putter/apatite_stereos.txt"
        ElseIf putter = 3 Then
            putterdir = "bin/putter/werdandi.txt"
        ElseIf putter = 4 Then
            putterdir = "bin/putter/blue_jade.txt"
        ElseIf putter = 5 Then
            putterdir = "bin/putter/hesper_antique.txt"
        ElseIf putter = 6 Then
            putterdir = "bin/putter/amatuer_semi.txt"
        ElseIf putter = 7 Then
            putterdir = "bin/putter/darkgrey_fauna.txt"
        ElseIf putter = 8 Then
            putterdir = "bin/putter/tornado_prometheus.txt"
        ElseIf putter = 9 Then
            putterdir = "bin/putter/golden_mysterion.txt"
        ElseIf putter = 10 Then
            putterdir = "bin/putter/pink_auen.txt"
        End If

        Return True
    End Function

#End Region

#End Region

#Region "Wedgeeditor"

    ''' <summary>
    ''' Shows the wedge table's thirty distances and six add values in the editor's boxes, at the
    ''' same indexes c_wedge reads. A missing file ends in the empty Catch and leaves the boxes as
    ''' they are.
    ''' </summary>
    Public Shared Function l_wedlist() As Boolean
        Try
            fs = New FileStream(wedgedir, FileMode.Open)
            sr = New StreamReader(fs)

            Dim i As Integer
            Dim wededitarray As String() = New String(90) {}

            ' All boxes are reassigned on every pass; after the last pass, with index 90 read,
            ' each box holds its line.
            For i = 2 To wededitarray.Length() - 1
                wededitarray(i) = sr.ReadLine()
                weditor.t1.Text = wededitarray(5)
                weditor.t2.Text = wededitarray(7)
                weditor.t3.Text = wededitarray(9)
                weditor.t4.Text = wededitarray(11)
                weditor.t5.Text = wededitarray(13)
                weditor.t6.Text = wededitarray(15)
                weditor.t7.Text = wededitarray(17)
                weditor.t8.Text = wededitarray(19)
                weditor.t9.Text = wededitarray(21)
                weditor.t10.Text = wededitarray(23)
                weditor.t11.Text = wededitarray(28)
                weditor.t12.Text = wededitarray(30)
                weditor.t13.Text = wededitarray(32)
                weditor.t14.Text = wededitarray(34)
                weditor.t15.Text = wededitarray(36)
                weditor.t16.Text = wededitarray(38)
                weditor.t17.Text = wededitarray(40)
                weditor.t18.Text = wededitarray(42)
                weditor.t19.Text = wededitarray(44)
                weditor.t20.Text = wededitarray(46)
                weditor.t21.Text = wededitarray(51)
                weditor.t22.Text = wededitarray(53)
                weditor.t23.Text = wededitarray(55)
                weditor.t24.Text = wededitarray(57)
                weditor.t25.Text = wededitarray(59)
                weditor.t26.Text = wededitarray(61)
                weditor.t27.Text = wededitarray(63)
                weditor.t28.Text = wededitarray(65)
                weditor.t29.Text = wededitarray(67)
                weditor.t30.Text = wededitarray(69)
                weditor.t31.Text = wededitarray(74)
                weditor.t32.Text = wededitarray(76)
                weditor.t33.Text = wededitarray(81)
                weditor.t34.Text = wededitarray(83)
                weditor.t35.Text = wededitarray(88)
                weditor.t36.Text = wededitarray(90)
            Next

            sr.Close()

        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes the editor's 36 boxes back to the wedge table, replacing it. Each heading is followed
    ''' by two empty lines and each value by one, which puts the values at the indexes c_wedge and
    ''' l_wedlist read; adding or dropping a single vbCrLf shifts every later value.
    ''' </summary>
    Public Shared Function w_wedlist()
        Try
            fs = New FileStream(wedgedir, FileMode.Create)
            sw = New StreamWriter(fs)

            sw.WriteLine("Wedge SW" & vbCrLf & vbCrLf & vbCrLf & weditor.t1.Text & vbCrLf & vbCrLf & weditor.t2.Text & vbCrLf & vbCrLf & weditor.t3.Text & vbCrLf & vbCrLf & weditor.t4.Text & vbCrLf & vbCrLf & _
                         weditor.t5.Text & vbCrLf & vbCrLf & weditor.t6.Text & vbCrLf & vbCrLf & weditor.t7.Text & vbCrLf & vbCrLf & weditor.t8.Text & vbCrLf & vbCrLf & weditor.t9.Text & vbCrLf & vbCrLf & weditor.t10.Text & vbCrLf & vbCrLf & _
                         "Wedge AW" & vbCrLf & vbCrLf & vbCrLf & weditor.t11.Text & vbCrLf & vbCrLf & weditor.t12.Text & vbCrLf & vbCrLf & weditor.t13.Text & vbCrLf & vbCrLf & weditor.t14.Text & vbCrLf & vbCrLf & weditor.t15.Text & vbCrLf & vbCrLf & _
                         weditor.t16.Text & vbCrLf & vbCrLf & weditor.t17.Text & vbCrLf & vbCrLf & weditor.t18.Text & vbCrLf & vbCrLf & weditor.t19.Text & vbCrLf & vbCrLf & weditor.t20.Text & vbCrLf & vbCrLf & _
                         "Wedge PW" & vbCrLf & vbCrLf & vbCrLf & weditor.t21.Text & vbCrLf & vbCrLf & weditor.t22.Text & vbCrLf & vbCrLf & weditor.t23.Text & vbCrLf & vbCrLf & weditor.t24.Text & vbCrLf & vbCrLf & weditor.t25.Text & vbCrLf & vbCrLf & _
                         weditor.t26.Text & vbCrLf & vbCrLf & weditor.t27.Text & vbCrLf & vbCrLf & weditor.t28.Text & vbCrLf & vbCrLf & weditor.t29.Text & vbCrLf & vbCrLf & weditor.t30.Text & vbCrLf & vbCrLf & _
                         "Add SW" & vbCrLf & vbCrLf & vbCrLf & weditor.t31.Text & vbCrLf & vbCrLf & weditor.t32.Text & vbCrLf & vbCrLf & _
                         "Add AW" & vbCrLf & vbCrLf & vbCrLf & weditor.t33.Text & vbCrLf & vbCrLf & weditor.t34.Text & vbCrLf & vbCrLf & _
                         "Add PW" & vbCrLf & vbCrLf & vbCrLf & weditor.t35.Text & vbCrLf & vbCrLf & weditor.t36.Text)

            sw.Close()

        Catch ex As Exception
            ' A failed save is reported with the editor's caption as the title.
            MessageBox.Show(ex.Message, weditor.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Sets the wedge editor's captions; the window title is the same in both languages.
    ''' </summary>
    Public Shared Function l_lang_wedge()
        If lang = 1 Then
            weditor.Text = "Wedgeeditor"
            weditor.butclose.Text = "Schliessen"
            weditor.lbladddis.Text = "Additionswerte:"
        Else
            weditor.Text = "Wedgeeditor"
            weditor.butclose.Text = "Close"
            weditor.lbladddis.Text = "Addendvalues:"
        End If
        Return True
    End Function

#End Region

#Region "Putteditor"

    ''' <summary>
    ''' Shows the forty values of the table at putterdir in the editor's boxes, box n from index
    ''' 2n+3, the same rows c_putter interpolates between. A missing file or a putterdir of Nothing
    ''' ends in the empty Catch with the boxes unchanged.
    ''' </summary>
    Public Shared Function l_putlist() As Boolean
        Try
            fs = New FileStream(putterdir, FileMode.Open)
            sr = New StreamReader(fs)

            Dim i As Integer
            Dim peditarray As String() = New String(84) {}

            For i = 2 To peditarray.Length() - 1
                peditarray(i) = sr.ReadLine()
                peditor.t1.Text = peditarray(5)
                peditor.t2.Text = peditarray(7)
                peditor.t3.Text = peditarray(9)
                peditor.t4.Text = peditarray(11)
                peditor.t5.Text = peditarray(13)
                peditor.t6.Text = peditarray(15)
                peditor.t7.Text = peditarray(17)
                peditor.t8.Text = peditarray(19)
                peditor.t9.Text = peditarray(21)
                peditor.t10.Text = peditarray(23)
                peditor.t11.Text = peditarray(25)
                peditor.t12.Text = peditarray(27)
                peditor.t13.Text = peditarray(29)
                peditor.t14.Text = peditarray(31)
                peditor.t15.Text = peditarray(33)
                peditor.t16.Text = peditarray(35)
                peditor.t17.Text = peditarray(37)
                peditor.t18.Text = peditarray(39)
                peditor.t19.Text = peditarray(41)
                peditor.t20.Text = peditarray(43)
                peditor.t21.Text = peditarray(45)
                peditor.t22.Text = peditarray(47)
                peditor.t23.Text = peditarray(49)
                peditor.t24.Text = peditarray(51)
                peditor.t25.Text = peditarray(53)
                peditor.t26.Text = peditarray(55)
                peditor.t27.Text = peditarray(57)
                peditor.t28.Text = peditarray(59)
                peditor.t29.Text = peditarray(61)
                peditor.t30.Text = peditarray(63)
                peditor.t31.Text = peditarray(65)
                peditor.t32.Text = peditarray(67)
                peditor.t33.Text = peditarray(69)
                peditor.t34.Text = peditarray(71)
                peditor.t35.Text = peditarray(73)
                peditor.t36.Text = peditarray(75)
                peditor.t37.Text = peditarray(77)
                peditor.t38.Text = peditarray(79)
                peditor.t39.Text = peditarray(81)
                peditor.t40.Text = peditarray(83)
            Next

            sr.Close()

        Catch ex As Exception

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Fills the editor's putter list in the same order as the options window's list, so both
    ''' indexes name the same table.
    ''' </summary>
    Public Shared Function l_lang_putter()
        If lang = 1 Then
            peditor.Text = "Puttereditor"

            peditor.computter.Items.Add("Benutzer Putter")
            peditor.computter.Items.Add("Beginner Putter")
            peditor.computter.Items.Add("Apatite Stereos Putter")
            peditor.computter.Items.Add("Werdandi Putter")
            peditor.computter.Items.Add("Blauer Jade Putter")
            peditor.computter.Items.Add("Hesper Antique Putter")
            peditor.computter.Items.Add("Amatuer und Semi Putter")
            peditor.computter.Items.Add("Dunkelgrauer Fauna Putter")
            peditor.computter.Items.Add("Tornado und Prometheus Putter")
            peditor.computter.Items.Add("Goldener Mysterion Putter")
            peditor.computter.Items.Add("Rosaner Auen Putter")

            peditor.butclose.Text = "Schliessen"
        Else
            peditor.Text = "Puttereditor"

            peditor.computter.Items.Add("User Putter")
            peditor.computter.Items.Add("Beginner Putter")
            peditor.computter.Items.Add("Apatite Stereos Putter")
            peditor.computter.Items.Add("Werdandi Putter")
            peditor.computter.Items.Add("Blue Jade Putter")
            peditor.computter.Items.Add("Hesper Antique Putter")
            peditor.computter.Items.Add("Amatuer and Semi Putter")
            peditor.computter.Items.Add("Darkgrey Fauna Putter")
            peditor.computter.Items.Add("Tornado and Prometheus Putter")
            peditor.computter.Items.Add("Golden Mysterion Putter")
            peditor.computter.Items.Add("Pink Auen Putter")

            peditor.butclose.Text = "Close"
        End If
        Return True
    End Function

    ''' <summary>
    ''' Points putterdir at the table of the putter selected in the editor, with the same
    ''' index-to-file map as l_putter. With nothing selected (index -1), putterdir stays as it was.
    ''' </summary>
    Public Shared Function l_putter_peditor()
        If peditor.computter.SelectedIndex = 0 Then
            putterdir = "bin/putter/user.txt"
        ElseIf peditor.computter.SelectedIndex = 1 Then
            putterdir = "bin/putter/beginner.txt"
        ElseIf peditor.computter.SelectedIndex = 2 Then
            putterdir = "bin/putter/apatite_stereos.txt"
        ElseIf peditor.computter.SelectedIndex = 3 Then
            putterdir = "bin/putter/werdandi.txt"
        ElseIf peditor.computter.SelectedIndex = 4 Then
            putterdir = "bin/putter/blue_jade.txt"
        ElseIf peditor.computter.SelectedIndex = 5 Then
            putterdir = "bin/putter/hesper_antique.txt"
        ElseIf peditor.computter.SelectedIndex = 6 Then
            putterdir = "bin/putter/amatuer_semi.txt"
        ElseIf peditor.computter.SelectedIndex = 7 Then
            putterdir = "bin/putter/darkgrey_fauna.txt"
        ElseIf peditor.computter.SelectedIndex = 8 Then
            putterdir = "bin/putter/tornado_prometheus.txt"
        ElseIf peditor.computter.SelectedIndex = 9 Then
            putterdir = "bin/putter/golden_mysterion.txt"
        ElseIf peditor.computter.SelectedIndex = 10 Then
            putterdir = "bin/putter/pink_auen.txt"

        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes the editor's forty boxes to the table at putterdir, replacing it: a heading line, two
    ''' empty lines, then the values one empty line apart, which puts box n at index 2n+3 for
    ''' c_putter and l_putlist.
    ''' </summary>
    Public Shared Function w_putlist()
        Try
            ' With putterdir Nothing this throws. In VB, Nothing compares equal to "", so the
            ' Catch then shows no message.
            fs = New FileStream(putterdir, FileMode.Create)
            sw = New StreamWriter(fs)

            sw.WriteLine("QUELLE: shot-online-forum.gamigo.de" & vbCrLf & vbCrLf & vbCrLf & peditor.t1.Text & vbCrLf & vbCrLf & _
                         peditor.t2.Text & vbCrLf & vbCrLf & peditor.t3.Text & vbCrLf & vbCrLf & peditor.t4.Text & vbCrLf & vbCrLf & peditor.t5.Text & vbCrLf & vbCrLf & peditor.t6.Text & vbCrLf & vbCrLf & _
                         peditor.t7.Text & vbCrLf & vbCrLf & peditor.t8.Text & vbCrLf & vbCrLf & peditor.t9.Text & vbCrLf & vbCrLf & peditor.t10.Text & vbCrLf & vbCrLf & _
                         peditor.t11.Text & vbCrLf & vbCrLf & peditor.t12.Text & vbCrLf & vbCrLf & peditor.t13.Text & vbCrLf & vbCrLf & peditor.t14.Text & vbCrLf & vbCrLf & peditor.t15.Text & vbCrLf & vbCrLf & _
                         peditor.t16.Text & vbCrLf & vbCrLf & peditor.t17.Text & vbCrLf & vbCrLf & peditor.t18.Text & vbCrLf & vbCrLf & peditor.t19.Text & vbCrLf & vbCrLf & peditor.t20.Text & vbCrLf & vbCrLf & _
                         peditor.t21.Text & vbCrLf & vbCrLf & peditor.t22.Text & vbCrLf & vbCrLf & peditor.t23.Text & vbCrLf & vbCrLf & peditor.t24.Text & vbCrLf & vbCrLf & peditor.t25.Text & vbCrLf & vbCrLf & _
                         peditor.t26.Text & vbCrLf & vbCrLf & peditor.t27.Text & vbCrLf & vbCrLf & peditor.t28.Text & vbCrLf & vbCrLf & peditor.t29.Text & vbCrLf & vbCrLf & peditor.t30.Text & vbCrLf & vbCrLf & _
                         peditor.t31.Text & vbCrLf & vbCrLf & peditor.t32.Text & vbCrLf & vbCrLf & peditor.t33.Text & vbCrLf & vbCrLf & peditor.t34.Text & vbCrLf & vbCrLf & peditor.t35.Text & vbCrLf & vbCrLf & _
                         peditor.t36.Text & vbCrLf & vbCrLf & peditor.t37.Text & vbCrLf & vbCrLf & peditor.t38.Text & vbCrLf & vbCrLf & peditor.t39.Text & vbCrLf & vbCrLf & peditor.t40.Text)

            sw.Close()

        Catch ex As Exception
            ' Before a putter is chosen there is no table to save, and the editor shows none.
            If putterdir <> "" Then MessageBox.Show(ex.Message, peditor.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return True
    End Function

#End Region


End Class
