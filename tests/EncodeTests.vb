''' <summary>
''' Start Encode through Form1, with the stand-ins from stubs/ put where the program looks for its
''' tools, at Application.StartupPath, on short sound files that the tests make themselves.
''' </summary>
Public Class EncodeTests
    Inherits FormTest

    Shared Sub New()
        ' Walks up one parent at a time from the test binaries' folder until one holds a stubs
        ' subfolder.
        Dim Stubs As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(Stubs, "stubs"))
            Stubs = Path.GetDirectoryName(Stubs)
        Loop
        Stubs = Path.Combine(Stubs, "stubs")
        For Each Tool As String In Directory.GetFiles(Stubs, "*.exe", SearchOption.AllDirectories)
            ' Dropping the stubs path and its separator keeps each executable's relative path, so
            ' stubs/x/t.exe becomes StartupPath/x/t.exe. Overwriting lets reruns replace old
            ' copies.
            Dim Target As String = Path.Combine(Application.StartupPath, Tool.Substring(Stubs.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(Target))
            File.Copy(Tool, Target, True)
        Next
    End Sub

    ''' <summary>Writes half a second of a 440 Hz tone as 16-bit stereo PCM at 44,100 Hz.</summary>
    Private Shared Sub WriteWav(ByVal FileName As String)
        Const Rate As Integer = 44100, Frames As Integer = 22050
        Using Writer As New BinaryWriter(File.Create(FileName))
            ' The RIFF size counts the 36 header bytes after it plus the data: 36 + 22050 × 4 =
            ' 88,236, since each frame holds two 16-bit samples. The byte rate is 44,100 × 4 =
            ' 176,400.
            Writer.Write("RIFF".ToCharArray()) : Writer.Write(36 + Frames * 4) : Writer.Write("WAVEfmt ".ToCharArray())
            Writer.Write(16) : Writer.Write(CShort(1)) : Writer.Write(CShort(2)) : Writer.Write(Rate) : Writer.Write(Rate * 4)
            Writer.Write(CShort(4)) : Writer.Write(CShort(16)) : Writer.Write("data".ToCharArray()) : Writer.Write(Frames * 4)
            For i As Integer = 0 To Frames - 1
                Dim Sample As Short = CShort(8000 * Math.Sin(2 * Math.PI * 440 * i / Rate))
                Writer.Write(Sample) : Writer.Write(Sample)
            Next
        End Using
    End Sub

    ''' <summary>A source in the given format, made from a written WAV by Debian's own encoder.</summary>
    Private Shared Function MakeSource(ByVal Folder As String, ByVal Name As String) As String
        Dim Target As String = Path.Combine(Folder, Name)
        ' LCase lets .WAV count as WAV, which is written in place. Any other name first gets a WAV
        ' beside it, so TWO.OGG gets TWO.wav, which the encoder reads.
        Dim Wav As String = If(LCase(Path.GetExtension(Name)) = ".wav", Target, Path.ChangeExtension(Target, ".wav"))
        WriteWav(Wav)
        Select Case LCase(Path.GetExtension(Name))
            Case ".mp3" : Run("lame", $"--quiet ""{Wav}"" ""{Target}""")
            Case ".ogg" : Run("oggenc", $"--quiet ""{Wav}"" -o ""{Target}""")
            Case ".mpc" : Run("mpcenc", $"--silent ""{Wav}"" ""{Target}""")
        End Select
        If Target <> Wav Then File.Delete(Wav)
        Return Target
    End Function

    Private Shared Sub Run(ByVal Tool As String, ByVal Arguments As String)
        ' ExitCode is read only after WaitForExit, and a nonzero code fails the test while the
        ' source is still being made.
        Using Encoder As Process = Process.Start(New ProcessStartInfo(Tool, Arguments) With {.UseShellExecute = False})
            Encoder.WaitForExit()
            Assert.Equal(0, Encoder.ExitCode)
        End Using
    End Sub

    ''' <summary>Adds the sources, picks the output folder and format, then clicks Start Encode.</summary>
    Private Function Encode(ByVal Format As Integer, ByVal Options As Action, ParamArray Sources() As String) As String
        ' A fresh empty folder means every file found there afterwards came from this click. The
        ' tests read it at once, so the encoding must be finished when PerformClick returns.
        Dim Output As String = NewFolder()
        Drop(Sources)
        Ctl(Of TextBox)("TextBox_OutputFolder").Text = Output
        Ctl(Of ComboBox)("ComboBox_OP_Format").SelectedIndex = Format
        Options()
        Ctl(Of Button)("Button_StartEncode").PerformClick()
        Return Output
    End Function

    <Fact>
    Sub Mp3FromUpperCaseWavAndOgg_TakesItsOptions_ThenBackToConfigMode()
        Dim Sources As String = NewFolder()
        Dim Wav As String = MakeSource(Sources, "tone.one.WAV")
        Dim Ogg As String = MakeSource(Sources, "TWO.OGG")
        ' Format 0 is MP3. Mode 0, bitrate 128 and the mono downmix are the settings the header
        ' checks below expect.
        Dim Output As String = Encode(0, Sub()
                                             Ctl(Of ComboBox)("ComboBox_MP3_Mode").SelectedIndex = 0
                                             Ctl(Of ComboBox)("ComboBox_MP3_Bitrate").Text = "128"
                                             Ctl(Of CheckBox)("CheckBox_MP3_DownmixMono").Checked = True
                                         End Sub, Wav, Ogg)

        ' Each output keeps its source's base name and case, and only the last extension is
        ' replaced, so tone.one.WAV becomes tone.one.mp3.
        For Each Name As String In {"tone.one.mp3", "TWO.mp3"}
            Dim Mp3() As Byte = File.ReadAllBytes(Path.Combine(Output, Name))
            ' The first 0xFF byte is taken as the frame start. The next byte's top three bits
            ' complete the 11-bit sync.
            Dim Frame As Integer = Array.FindIndex(Mp3, Function(b) b = &HFF)
            Assert.Equal(&HE0, Mp3(Frame + 1) And &HE0)
            Assert.Equal(9, Mp3(Frame + 2) >> 4) ' MPEG-1 Layer III bitrate index 9: 128 kbit/s
            Assert.Equal(3, Mp3(Frame + 3) >> 6) ' channel mode 3: mono
        Next
        Assert.True(File.Exists(Wav))
        ' MakeSource already deleted its TWO.wav, so a TWO.wav here could only have been left by
        ' the encode.
        Assert.False(File.Exists(Path.Combine(Sources, "TWO.wav")))

        ' After encoding, the form must be back at its settings view with the input and output
        ' controls usable again.
        Assert.True(Ctl(Of Panel)("Panel_Output_Options").Visible)
        Assert.False(Ctl(Of Panel)("Panel_Info").Visible)
        Assert.True(Ctl(Of ListBox)("ListBox_InputFiles").Enabled)
        Assert.True(Ctl(Of Button)("Button_Input_GetFiles").Enabled)
        Assert.True(Ctl(Of TextBox)("TextBox_OutputFolder").Enabled)
        Assert.True(Ctl(Of Button)("Button_StartEncode").Enabled)
    End Sub

    <Fact>
    Sub OggWithVbrQualityAndResample()
        Dim Output As String = Encode(1, Sub()
                                             Ctl(Of ComboBox)("ComboBox_Ogg_Mode").SelectedIndex = 1
                                             ' Mode 1 shows the quality list. Frequency index 0
                                             ' must resample the 44,100 Hz tone to the 22,050 Hz
                                             ' checked below.
                                             Ctl(Of ComboBox)("ComboBox_Ogg_Quality").SelectedIndex = 4
                                             Ctl(Of ComboBox)("ComboBox_Ogg_Frequenzy").SelectedIndex = 0
                                         End Sub, MakeSource(NewFolder(), "tone.wav"))

        Dim Ogg() As Byte = File.ReadAllBytes(Path.Combine(Output, "tone.ogg"))
        ' ASCII decoding yields one character per byte, so the index equals the byte offset. Ogg
        ' page headers come first, so a found header sits above 0.
        Dim Header As Integer = Text.Encoding.ASCII.GetString(Ogg).IndexOf(ChrW(1) + "vorbis")
        Assert.True(Header > 0)
        ' The sample rate follows the packet type (1 byte), vorbis (6), version (4) and channels
        ' (1), so it starts at offset 12.
        Assert.Equal(22050, BitConverter.ToInt32(Ogg, Header + 12))
    End Sub

    <Fact>
    Sub MpcFromMp3()
        Dim Output As String = Encode(2, Sub() Ctl(Of ComboBox)("ComboBox_MPC_Quality").SelectedIndex = 1, MakeSource(NewFolder(), "tone.mp3"))

        Assert.Equal("MPCK", Text.Encoding.ASCII.GetString(File.ReadAllBytes(Path.Combine(Output, "tone.mpc")), 0, 4))
    End Sub

    <Fact>
    Sub WavFromMpcAndWavGoesToTheOutputFolder_OrStaysWhenThatIsTheSourceFolder()
        Dim Sources As String = NewFolder()
        Dim Wav As String = MakeSource(Sources, "rec.wav")
        ' Format 3 takes no options. Both sources share a folder that is not Output.
        Dim Output As String = Encode(3, Sub() Return, MakeSource(Sources, "tone.mpc"), Wav)

        For Each Name As String In {"tone.wav", "rec.wav"}
            Dim Bytes() As Byte = File.ReadAllBytes(Path.Combine(Output, Name))
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(Bytes, 0, 4))
            Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(Bytes, 8, 4))
        Next
        ' The decoded WAV must not also appear beside its source, and the WAV source must remain.
        Assert.False(File.Exists(Path.Combine(Sources, "tone.wav")))
        Assert.True(File.Exists(Wav))

        ' This click reuses the list and format from Encode. With the source folder as output,
        ' tone.wav is written there and rec.wav is kept.
        Ctl(Of TextBox)("TextBox_OutputFolder").Text = Sources
        Ctl(Of Button)("Button_StartEncode").PerformClick()
        Assert.True(File.Exists(Path.Combine(Sources, "tone.wav")))
        Assert.True(File.Exists(Wav))
    End Sub
End Class
