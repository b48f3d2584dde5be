''' <summary>
''' Converts a list of audio files into one chosen format by running external command-line tools
''' found under the application's startup folder. The user fills the input list by file dialog,
''' folder scan or drag and drop, then picks an output folder and a format, and CheckForStartBtn
''' enables Start only once all three are present. Start builds the encoder switches into the shared
''' CMD_Line field. For each file it then decodes mp3, ogg or mpc input to a temporary WAV, runs the
''' encoder on that WAV and deletes the temporary file. Every tool runs hidden and is waited on, so
''' the loop runs on the UI thread and repaints the progress labels through explicit Update calls.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the encoder switches for the current run. One of the Make_*_Switches methods rebuilds
    ''' it from scratch before the loop. Each switch ends in a space because the string is placed
    ''' directly in front of the quoted input path.
    ''' </summary>
    Dim CMD_Line As String

    Private Sub ComboBox_OP_Format_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_OP_Format.SelectedIndexChanged
        ' Index 3 (WAV) falls into Case Else: plain WAV output has no options, so all three panels
        ' are hidden. The Start check runs again because the format choice is one of its
        ' conditions.
        Select Case ComboBox_OP_Format.SelectedIndex
            Case 0 'Lame
                Panel_MP3.Visible = True
                Panel_Ogg.Visible = False
                Panel_MPC.Visible = False
            Case 1 'Oggenc
                Panel_MP3.Visible = False
                Panel_Ogg.Visible = True
                Panel_MPC.Visible = False
            Case 2 'MPC
                Panel_MP3.Visible = False
                Panel_Ogg.Visible = False
                Panel_MPC.Visible = True
            Case Else 'Nichts
                Panel_MP3.Visible = False
                Panel_Ogg.Visible = False
                Panel_MPC.Visible = False
        End Select
        CheckForStartBtn()
    End Sub

    Private Sub CheckBox_MP3_DownmixMono_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_MP3_DownmixMono.CheckedChanged
        ' Mono downmix fixes the channel mode, so the stereo choice is hidden. Make_MP3_Switches
        ' likewise ignores ComboBox_MP3_Stereo while this box is checked.
        If CheckBox_MP3_DownmixMono.Checked = True Then
            Label_MP3_Stereo.Visible = False
            ComboBox_MP3_Stereo.Visible = False
        Else
            Label_MP3_Stereo.Visible = True
            ComboBox_MP3_Stereo.Visible = True
        End If
    End Sub

    Private Sub ComboBox_MP3_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_MP3_Mode.SelectedIndexChanged
        ' CBR and ABR both take a bitrate and VBR takes a quality level. The visible pair matches
        ' what Make_MP3_Switches reads for the same index.
        Select Case ComboBox_MP3_Mode.SelectedIndex
            Case 0 'CBR 
                Label_MP3_Bitrate.Visible = True
                ComboBox_MP3_Bitrate.Visible = True
                Label_MP3_Quality.Visible = False
                ComboBox_MP3_Quality.Visible = False
            Case 1 'ABR 
                Label_MP3_Bitrate.Visible = True
                ComboBox_MP3_Bitrate.Visible = True
                Label_MP3_Quality.Visible = False
                ComboBox_MP3_Quality.Visible = False
            Case 2 'VBR 
                Label_MP3_Bitrate.Visible = False
                ComboBox_MP3_Bitrate.Visible = False
                Label_MP3_Quality.Visible = True
                ComboBox_MP3_Quality.Visible = True
            Case Else 'Nichts
                Label_MP3_Bitrate.Visible = False
                ComboBox_MP3_Bitrate.Visible = False
                Label_MP3_Quality.Visible = False
                ComboBox_MP3_Quality.Visible = False
        End Select
    End Sub

    Private Sub ComboBox_Ogg_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Ogg_Mode.SelectedIndexChanged
        ' ABR shows the bitrate and VBR the quality, matching what Make_Ogg_Switches reads for
        ' each index.
        Select Case ComboBox_Ogg_Mode.SelectedIndex
            Case 0 'ABR
                Label_Ogg_Bitrate.Visible = True
                ComboBox_Ogg_Bitrate.Visible = True
                Label_Ogg_Quality.Visible = False
                ComboBox_Ogg_Quality.Visible = False
            Case 1 'VBR
                Label_Ogg_Bitrate.Visible = False
                ComboBox_Ogg_Bitrate.Visible = False
                Label_Ogg_Quality.Visible = True
                ComboBox_Ogg_Quality.Visible = True
            Case Else 'Nichts
                Label_Ogg_Bitrate.Visible = False
                ComboBox_Ogg_Bitrate.Visible = False
                Label_Ogg_Quality.Visible = False
                ComboBox_Ogg_Quality.Visible = False
        End Select
    End Sub

    Private Sub Button_Input_GetFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Input_GetFiles.Click
        Dim i As Integer
        ' Only an OK answer adds files; a cancelled dialog keeps the last pick's FileName. FileNames
        ' is zero-based, hence i - 1.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            For i = 1 To OpenFileDialog1.FileNames.Length
                ListBox_InputFiles.Items.Add(OpenFileDialog1.FileNames(i - 1))
            Next
        End If
        CheckForStartBtn()
    End Sub

    Private Sub Button_Input_EraseList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Input_EraseList.Click
        ' An empty list always fails the Start check, so clearing it disables Start.
        ListBox_InputFiles.Items.Clear()
        CheckForStartBtn()
    End Sub

    Private Sub Button_Input_EraseSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Input_EraseSelected.Click
        ' SelectedIndices is ascending, so removal runs from the last selected entry back to the
        ' first. Removing a lower index first would shift the later ones and remove the wrong
        ' items. Example: with items 1 and 4 selected, item 4 is removed first, then item 1.
        Dim AnzahlSel As Integer = ListBox_InputFiles.SelectedIndices.Count
        Dim i As Integer
        For i = AnzahlSel To 1 Step -1
            ListBox_InputFiles.Items.RemoveAt(ListBox_InputFiles.SelectedIndices(i - 1))
        Next i
        CheckForStartBtn()
    End Sub

    Private Sub Button_Input_GetFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Input_GetFolder.Click
        ' Adds the chosen folder's files of the kinds that Get Files offers, without subfolders.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Dim Files() As String = IO.Directory.GetFiles(FolderBrowserDialog1.SelectedPath)
            ' Scanning once per extension groups the results: all .wav files are added before any
            ' .mp3 file, and so on, rather than in directory order.
            For Each Pattern As String In New String() {".wav", ".mp3", ".ogg", ".mpc"}
                ' The extension matches in any case, as it does on Windows.
                For Each Found As String In Files
                    If LCase(IO.Path.GetExtension(Found)) = Pattern Then ListBox_InputFiles.Items.Add(Found)
                Next
            Next
        End If
        CheckForStartBtn()
    End Sub

    Private Sub Button_Output_GetFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Output_GetFolder.Click
        ' A cancelled dialog or an empty path leaves the current output folder text as it is.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK AndAlso FolderBrowserDialog1.SelectedPath <> "" Then TextBox_OutputFolder.Text = FolderBrowserDialog1.SelectedPath
        CheckForStartBtn()
    End Sub

    Private Sub TextBox_OutputFolder_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_OutputFolder.TextChanged
        ' Typing in the folder box re-runs the Start check, since an empty text keeps Start
        ' disabled.
        CheckForStartBtn()
    End Sub

    Private Sub CheckForStartBtn()
        ' Start is enabled only when there is at least one input, the output folder text is
        ' non-empty and a format is chosen. Whether the folder exists is not checked here.
        If ListBox_InputFiles.Items.Count > 0 Then
            If TextBox_OutputFolder.Text <> "" Then
                If ComboBox_OP_Format.SelectedIndex >= 0 Then
                    Button_StartEncode.Enabled = True
                Else
                    Button_StartEncode.Enabled = False
                End If
            Else
                Button_StartEncode.Enabled = False
            End If
        Else
            Button_StartEncode.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Locks or unlocks the input and output controls during a run. Passing True re-enables Start
    ''' directly, without going through CheckForStartBtn.
    ''' </summary>
    Private Sub GenDisEnable(ByVal MyStatus As Boolean)
        Button_Input_EraseList.Enabled = MyStatus
        Button_Input_EraseSelected.Enabled = MyStatus
        Button_Input_GetFiles.Enabled = MyStatus
        Button_Input_GetFolder.Enabled = MyStatus
        Button_Output_GetFolder.Enabled = MyStatus
        Button_StartEncode.Enabled = MyStatus
        ListBox_InputFiles.Enabled = MyStatus
        TextBox_OutputFolder.Enabled = MyStatus
    End Sub

    Private Sub Button_StartEncode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_StartEncode.Click
        Dim i As Integer, ii As Integer
        Dim FileSplit() As String, NameSplit() As String, FileNameOnly As String, FilePathOnly As String, FileExt As String
        Dim WaveConverted As Boolean, WavFile As String

        'Anzeigefeld einblenden + Cleanup
        Panel_Info.Visible = True
        Label_Info_Now_FromFile.Text = ""
        Label_Info_Now_ToFile.Text = ""
        Label_Info_Now_Explain.Text = "Started Encoding Procedure ..."
        Panel_Info_Now.Visible = True

        'sonstige Einstellungen deaktivieren
        Panel_Output_Options.Visible = False
        GenDisEnable(False)
        ' This handler holds the UI thread until it returns, so the panels are repainted
        ' explicitly. Without these calls the new texts would not show until the run ends.
        Panel_Info.Update()
        Panel_Info_Now.Update()

        'Format checken & passende Befehlszeile generieren
        Select Case ComboBox_OP_Format.SelectedIndex
            Case 0 'Lame
                Make_MP3_Switches()
            Case 1 'Oggenc
                Make_Ogg_Switches()
            Case 2 'MPC
                Make_MPC_Switches()
        End Select
        Label_Info_Now_Explain.Text = "Collected Switches for Encoder ..."
        Panel_Info_Now.Update()

        '###################################################################################################################################################################
        '###                                                                     ENCODING PROCEDURE                                                                      ###
        '###################################################################################################################################################################


        For i = 0 To ListBox_InputFiles.Items.Count - 1
            ' Selecting the current row shows the user which file is being processed.
            ListBox_InputFiles.SelectedIndex = i

            'get Filename and Filepath
            FilePathOnly = ""
            ' Example: "C:\Music\a.b.mp3" splits into {"C:", "Music", "a.b.mp3"}. The last part
            ' splits into {"a", "b", "mp3"}, which gives FileExt "mp3", FileNameOnly "a.b" and
            ' FilePathOnly "C:\Music\".
            FileSplit = Split(ListBox_InputFiles.Items.Item(i), IO.Path.DirectorySeparatorChar)
            NameSplit = Split(FileSplit(FileSplit.Length - 1), ".")
            FileExt = NameSplit(NameSplit.Length - 1)
            ' Dropping the last element leaves the name without its extension. A name with no dot
            ' leaves an empty array, so FileNameOnly becomes empty and FileExt holds the whole
            ' name.
            ReDim Preserve NameSplit(NameSplit.Length - 2)
            FileNameOnly = Join(NameSplit, ".")
            ' Rejoins every part except the last, keeping a trailing separator so name and
            ' extension can be appended directly.
            For ii = 0 To FileSplit.Length - 2
                FilePathOnly = FilePathOnly + FileSplit(ii) + IO.Path.DirectorySeparatorChar
            Next ii
            Label_Info_Now_FromFile.Text = FilePathOnly + FileNameOnly + "." + FileExt
            ' The target shown here follows the same folder, name and extension pattern as the
            ' encoder calls below, but quotes are not stripped from the folder text.
            Label_Info_Now_ToFile.Text = TextBox_OutputFolder.Text + IO.Path.DirectorySeparatorChar + FileNameOnly + GetExtention()

            'convert source to WAV
            Label_Info_Now_Explain.Text = "Converting File to PCM-WAV ..."
            Panel_Info_Now.Update()
            ' The extension matches in any case. mp3, ogg and mpc are decoded to a .wav beside the
            ' source. A .wav input is handed to the encoder as it is, and WaveConverted stays False
            ' so the source is never deleted.
            WavFile = FilePathOnly + FileNameOnly + If(LCase(FileExt) = "wav", "." + FileExt, ".wav")
            If LCase(FileExt) = "mp3" Then
                ' Shell with Wait set to True and a timeout of -1 blocks until the decoder exits,
                ' so the WAV exists before the encoder step reads it. vbHide keeps the console
                ' window out of sight. Other extensions are not decoded at all.
                Shell(Application.StartupPath + "\LameTools\lame.exe -quiet --decode """ + FilePathOnly + FileNameOnly + "." + FileExt + """ """ + FilePathOnly + FileNameOnly + ".wav""", vbHide, True, -1)
                ' Index 3 is "wav (Raw PCM)". For that target the decoded .wav is flagged for
                ' deletion only once it is copied into the output folder.
                If ComboBox_OP_Format.SelectedIndex <> 3 Then WaveConverted = True
            ElseIf LCase(FileExt) = "ogg" Then
                Shell(Application.StartupPath + "\OggTools\oggdec.exe -quiet """ + FilePathOnly + FileNameOnly + "." + FileExt + """ -o """ + FilePathOnly + FileNameOnly + ".wav""", vbHide, True, -1)
                If ComboBox_OP_Format.SelectedIndex <> 3 Then WaveConverted = True
            ElseIf LCase(FileExt) = "mpc" Then
                Shell(Application.StartupPath + "\MpcTools\mppdec.exe --silent --wav """ + FilePathOnly + FileNameOnly + "." + FileExt + """ """ + FilePathOnly + FileNameOnly + ".wav""", vbHide, True, -1)
                If ComboBox_OP_Format.SelectedIndex <> 3 Then WaveConverted = True
            End If

            'convert wav to destination
            Select Case ComboBox_OP_Format.SelectedIndex
                Case 0 'Lame
                    Label_Info_Now_Explain.Text = "Converting File to Lame-MP3 ..."
                    Panel_Info_Now.Update()
                    ' Example: mono CBR at 128 with no other options gives CMD_Line "-a -m m --cbr
                    ' -b 128 ", so the command reads lame.exe -quiet -a -m m --cbr -b 128 "in.wav"
                    ' "folder\name.mp3".
                    Shell(Application.StartupPath + "\LameTools\lame.exe -quiet " + CMD_Line + """" + WavFile + """ """ + Replace(TextBox_OutputFolder.Text, """", "") + IO.Path.DirectorySeparatorChar + FileNameOnly + ".mp3""", vbHide, True, -1)
                Case 1 'Oggenc
                    Label_Info_Now_Explain.Text = "Converting File to Vorbis-OGG ..."
                    Panel_Info_Now.Update()
                    Shell(Application.StartupPath + "\OggTools\oggenc.exe --quiet " + CMD_Line + """" + WavFile + """ -o """ + Replace(TextBox_OutputFolder.Text, """", "") + IO.Path.DirectorySeparatorChar + FileNameOnly + ".ogg""", vbHide, True, -1)
                Case 2 'MPC
                    Label_Info_Now_Explain.Text = "Converting File to MusePack-MPC ..."
                    Panel_Info_Now.Update()
                    Shell(Application.StartupPath + "\MpcTools\mppenc.exe --silent " + CMD_Line + """" + WavFile + """ """ + Replace(TextBox_OutputFolder.Text, """", "") + IO.Path.DirectorySeparatorChar + FileNameOnly + ".mpc""", vbHide, True, -1)
                Case 3 'WAV
                    ' The .wav is copied into the output folder unless it stands there already; a
                    ' decoded one is then deleted beside the source like any temporary file.
                    Dim OutputWav As String = Replace(TextBox_OutputFolder.Text, """", "") + IO.Path.DirectorySeparatorChar + FileNameOnly + ".wav"
                    ' Comparing full paths case-insensitively keeps a .wav that already sits in
                    ' the output folder from being copied onto itself. Copy overwrites any
                    ' existing file of the same name.
                    If IO.File.Exists(WavFile) AndAlso StrComp(IO.Path.GetFullPath(WavFile), IO.Path.GetFullPath(OutputWav), CompareMethod.Text) <> 0 Then
                        IO.File.Copy(WavFile, OutputWav, True)
                        WaveConverted = LCase(FileExt) <> "wav"
                    End If
            End Select

            'tmp-wav löschen
            Label_Info_Now_Explain.Text = "Cleaning Disk from Temporary PCM-WAV File ..."
            Panel_Info_Now.Update()
            ' The deleted path is rebuilt from the source parts and equals WavFile for any decoded
            ' input. Resetting the flag keeps the next file, which may be a .wav source, from
            ' being deleted.
            If WaveConverted = True Then
                System.IO.File.Delete(FilePathOnly + FileNameOnly + ".wav")
                WaveConverted = False
            End If
            Label_Info_Now_Explain.Text = "Converting done, searching for next File ..."
            ' The whole form is repainted so the selected row and the labels show the finished
            ' file before the next one starts.
            Me.Update()
        Next i

        '###################################################################################################################################################################
        '###                                                                   ENCODING PROCEDURE DONE                                                                   ###
        '###################################################################################################################################################################

        'Arbeit gemacht, alles wieder beim Alten
        Label_Info_Now_Explain.Text = "Converting done, going back to Config-Mode ..."
        Me.Update()
        ' Restores the configuration view by reversing the visibility and enabled changes made at
        ' the start of the run.
        Panel_Output_Options.Visible = True
        Panel_Info_Now.Visible = False
        Label_Info_Now_FromFile.Text = ""
        Label_Info_Now_ToFile.Text = ""
        Label_Info_Now_Explain.Text = ""
        Panel_Info.Visible = False
        GenDisEnable(True)


    End Sub

    ''' <summary>
    ''' Returns the extension shown in the target label for the current format. With no format
    ''' selected it returns only a dot, a state in which CheckForStartBtn keeps Start disabled.
    ''' </summary>
    Private Function GetExtention() As String
        Select Case ComboBox_OP_Format.SelectedIndex
            Case 0 'Lame
                Return ".mp3"
            Case 1 'Oggenc
                Return ".ogg"
            Case 2 'MPC
                Return ".mpc"
            Case 3 'WAV
                Return ".wav"
            Case Else 'Nichts
                Return "."
        End Select
    End Function

    Private Sub Make_MP3_Switches()
        ' The field is reset first because it still holds the previous run's switches.
        CMD_Line = ""

        'Mode & Bitrate
        If CheckBox_MP3_DownmixMono.Checked = True Then
            CMD_Line = CMD_Line + "-a -m m "
        Else
            ' When no stereo entry is selected, no -m switch is added.
            Select Case ComboBox_MP3_Stereo.SelectedIndex
                Case 0 'Joint
                    CMD_Line = CMD_Line + "-m j "
                Case 1 'LR
                    CMD_Line = CMD_Line + "-m s "
                Case 2 'MS
                    CMD_Line = CMD_Line + "-m f "
                Case 3 'Dual-Mono
                    CMD_Line = CMD_Line + "-m d "
            End Select
        End If

        Select Case ComboBox_MP3_Mode.SelectedIndex
            Case 0 'CBR
                ' Val reads the leading number of the combo text, so "192 kbit/s" gives 192, and
                ' text without a leading number gives 0.
                CMD_Line = CMD_Line & "--cbr -b " & CInt(Val(ComboBox_MP3_Bitrate.Text)) & " "
            Case 1 'ABR
                CMD_Line = CMD_Line & "--abr " & CInt(Val(ComboBox_MP3_Bitrate.Text)) & " "
            Case 2 'VBR
                ' The quality level is the combo index itself: index 2 gives "--vbr-new -V2 ".
                CMD_Line = CMD_Line & "--vbr-new -V" & ComboBox_MP3_Quality.SelectedIndex & " "
        End Select

        'Other Options
        If CheckBox_MP3_Copyright.Checked = True Then CMD_Line = CMD_Line + "-c "
        If CheckBox_MP3_NonOriginal.Checked = True Then CMD_Line = CMD_Line + "-o "
        If CheckBox_MP3_ErrorProtection.Checked = True Then CMD_Line = CMD_Line + "-p "

        'Frequenzy
        Select Case ComboBox_MP3_Frequenzy.SelectedIndex
            Case 0 '32.000
                CMD_Line = CMD_Line + "--resample 32 "
            Case 1 '44.100
                CMD_Line = CMD_Line + "--resample 44.1 "
            Case 2 '48.000
                CMD_Line = CMD_Line + "--resample 48 "
        End Select
    End Sub

    Private Sub Make_Ogg_Switches()
        CMD_Line = ""

        'Downmix
        If CheckBox_Ogg_DownmixMono.Checked = True Then
            CMD_Line = CMD_Line + "--downmix "
        End If

        'Mode & Quality & Bitrate
        Select Case ComboBox_Ogg_Mode.SelectedIndex
            Case 0 'ABR
                CMD_Line = CMD_Line & "-b " & CInt(Val(ComboBox_Ogg_Bitrate.Text)) & " "
            Case 1 'VBR
                ' The quality is the index minus one, so the first entry maps to "-q -1" and index
                ' 5 maps to "-q 4".
                CMD_Line = CMD_Line & "-q " & (ComboBox_Ogg_Quality.SelectedIndex - 1) & " "
        End Select

        'Managed
        If CheckBox_Ogg_Managed.Checked Then
            CMD_Line = CMD_Line + "--managed "
        End If

        'Frequenzy
        Select Case ComboBox_Ogg_Frequenzy.SelectedIndex
            Case 0 '22.050
                CMD_Line = CMD_Line + "--resample 22050 "
            Case 1 '44.100
                CMD_Line = CMD_Line + "--resample 44100 "
            Case 2 '48.000
                CMD_Line = CMD_Line + "--resample 48000 "
        End Select
    End Sub

    Private Sub Make_MPC_Switches()
        CMD_Line = ""
        ' Each index adds one preset switch. With no selection, CMD_Line stays empty and only the
        ' input and output paths follow --silent.
        Select Case ComboBox_MPC_Quality.SelectedIndex
            Case 0 'thumb
                CMD_Line = CMD_Line + "--thumb "
            Case 1 'radio
                CMD_Line = CMD_Line + "--radio "
            Case 2 'standard
                CMD_Line = CMD_Line + "--standard "
            Case 3 'extreme
                CMD_Line = CMD_Line + "--extreme "
            Case 4 'insane
                CMD_Line = CMD_Line + "--insane "
        End Select
    End Sub

    Private Sub ListBox_InputFiles_DragDrop(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.DragEventArgs) _
                                        Handles ListBox_InputFiles.DragDrop
        ' Any failure while reading the dropped data only beeps. Files added before the failure
        ' stay in the list, and the Start check still runs.
        Try
            Dim files() As String
            e.Effect = DragDropEffects.Copy

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' The FileDrop data holds the dropped paths and is assigned to String() through
                ' late binding. These files are added without filtering by extension, unlike in
                ' the folder scan.
                files = e.Data.GetData(DataFormats.FileDrop)
                For Each File As String In files
                    ListBox_InputFiles.Items.Add(File)
                    ' Repainting after each add lets a large drop visibly fill the list.
                    ListBox_InputFiles.Update()
                Next
            End If

        Catch ex As Exception
            Beep()
        End Try
        CheckForStartBtn()
    End Sub

    Private Sub ListBox_InputFiles_DragEnter(ByVal sender As Object, _
                                              ByVal e As System.Windows.Forms.DragEventArgs) _
                                              Handles ListBox_InputFiles.DragEnter
        ' Only file drops get the Copy effect, which allows the drop onto the list. Other data
        ' leaves the effect unchanged.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
End Class
