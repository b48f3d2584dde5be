''' <summary>
''' Checks Form1's behaviour without encoding anything: when Start Encode is enabled, which option
''' panels and lists each format and mode shows, and how dialogs, drops and the erase buttons fill
''' or empty the input list and the output folder text. Each test drives the form through controls
''' that Ctl fetches by designer name. ClickAndAnswer answers dialogs with a timer that presses OK
''' or Cancel on the open form that is not Form1. PickedThenCancelled answers one button's dialog
''' twice, first with OK and then with Cancel, and expects the Cancel to leave the list unchanged.
''' </summary>
Public Class WindowTests
    Inherits FormTest

    <Fact>
    Sub OpensWithIcon_StartNeedsFilesFolderAndFormat()
        Dim Start As Button = Ctl(Of Button)("Button_StartEncode")
        Dim Folder As TextBox = Ctl(Of TextBox)("TextBox_OutputFolder")
        Dim Format As ComboBox = Ctl(Of ComboBox)("ComboBox_OP_Format")
        Assert.True(Form.Visible)
        Assert.NotSame(New Form().Icon, Form.Icon) ' its own icon, not the default one

        ' Start stays enabled only while the list has a file, the folder text is non-empty and a
        ' format is picked. Each step below removes one of these from an enabled state.
        Folder.Text = "/tmp"
        Format.SelectedIndex = 0
        Assert.False(Start.Enabled) ' no input file
        Drop("/tmp/a.wav")
        Assert.True(Start.Enabled)
        Folder.Text = ""
        Assert.False(Start.Enabled) ' no output folder
        Folder.Text = "/tmp"
        Format.SelectedIndex = -1
        Assert.False(Start.Enabled) ' no format
    End Sub

    <Fact>
    Sub FormatShowsItsOptions()
        Dim Format As ComboBox = Ctl(Of ComboBox)("ComboBox_OP_Format")
        Dim Panels() As String = {"Panel_MP3", "Panel_Ogg", "Panel_MPC"}
        ' Index 3, the fourth format, matches none of the three panels, so all of them must be
        ' hidden.
        For Index As Integer = 0 To 3
            Format.SelectedIndex = Index
            For p As Integer = 0 To 2
                Assert.Equal(p = Index, Ctl(Of Panel)(Panels(p)).Visible)
            Next
        Next

        Format.SelectedIndex = 0
        Dim Mp3Mode As ComboBox = Ctl(Of ComboBox)("ComboBox_MP3_Mode")
        ' Modes 0 and 1 show the bitrate list, and mode 2 shows the quality list instead.
        For Each Mode As Integer In {0, 1, 2}
            Mp3Mode.SelectedIndex = Mode
            Assert.Equal(Mode < 2, Ctl(Of ComboBox)("ComboBox_MP3_Bitrate").Visible)
            Assert.Equal(Mode = 2, Ctl(Of ComboBox)("ComboBox_MP3_Quality").Visible)
        Next
        ' Downmixing to mono hides the stereo mode choice, and unchecking it shows the choice
        ' again.
        Ctl(Of CheckBox)("CheckBox_MP3_DownmixMono").Checked = True
        Assert.False(Ctl(Of ComboBox)("ComboBox_MP3_Stereo").Visible)
        Ctl(Of CheckBox)("CheckBox_MP3_DownmixMono").Checked = False
        Assert.True(Ctl(Of ComboBox)("ComboBox_MP3_Stereo").Visible)

        Format.SelectedIndex = 1
        For Each Mode As Integer In {0, 1}
            Ctl(Of ComboBox)("ComboBox_Ogg_Mode").SelectedIndex = Mode
            Assert.Equal(Mode = 0, Ctl(Of ComboBox)("ComboBox_Ogg_Bitrate").Visible)
            Assert.Equal(Mode = 1, Ctl(Of ComboBox)("ComboBox_Ogg_Quality").Visible)
        Next
    End Sub

    <Fact>
    Sub GetFilesAddsEveryPick_CancelAfterAPickAddsNothing()
        Dim Folder As String = NewFolder("a.wav", "b.mp3")
        Dim Dialog As OpenFileDialog = Ctl(Of OpenFileDialog)("OpenFileDialog1")
        Dialog.InitialDirectory = Folder
        ' Two quoted names in FileName preselect both files, and the OK answer returns them in
        ' this order.
        Dialog.FileName = """a.wav"" ""b.mp3"""
        PickedThenCancelled("Button_Input_GetFiles", {Path.Combine(Folder, "a.wav"), Path.Combine(Folder, "b.mp3")})
    End Sub

    <Fact>
    Sub InputGetFolderAddsItsSoundFiles_CancelAddsNothing()
        ' c.txt must be skipped while D.OGG is taken whatever its case. Assert.Equal compares the
        ' order as well.
        Dim Folder As String = NewFolder("a.wav", "b.mp3", "c.txt", "D.OGG")
        Ctl(Of FolderBrowserDialog)("FolderBrowserDialog1").SelectedPath = Folder
        PickedThenCancelled("Button_Input_GetFolder", {Path.Combine(Folder, "a.wav"), Path.Combine(Folder, "b.mp3"), Path.Combine(Folder, "D.OGG")})
    End Sub

    ''' <summary>Answers the button's dialog with OK, then with Cancel: the list holds the expected files after both.</summary>
    Private Sub PickedThenCancelled(ByVal ButtonName As String, ByVal Expected() As String)
        ClickAndAnswer(ButtonName, True)
        Assert.Equal(Expected, InputFiles())
        ' The same expected list after Cancel shows that the earlier pick is kept and nothing is
        ' added.
        ClickAndAnswer(ButtonName, False)
        Assert.Equal(Expected, InputFiles())
    End Sub

    <Fact>
    Sub DroppedFilesAreAdded_OtherDragsGetNoCopy()
        Drop("/tmp/a.wav", "/tmp/b.ogg")
        Assert.Equal({"/tmp/a.wav", "/tmp/b.ogg"}, InputFiles())

        ' Data holding only text gets effect None. DragEventArgs starts with None, so the Copy
        ' seen for file data can only come from the DragEnter handler.
        Dim Text As New DragEventArgs(New DataObject(DataFormats.Text, "a.wav"), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Raise("OnDragEnter", Text)
        Assert.Equal(DragDropEffects.None, Text.Effect)
        Dim Files As New DragEventArgs(New DataObject(DataFormats.FileDrop, {"/tmp/c.mpc"}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Raise("OnDragEnter", Files)
        Assert.Equal(DragDropEffects.Copy, Files.Effect)
    End Sub

    <Fact>
    Sub EraseSelectedRemovesTheSelection_EraseListEmptiesIt()
        Drop("/tmp/a.wav", "/tmp/b.mp3", "/tmp/c.ogg", "/tmp/d.mpc")
        Dim List As ListBox = Ctl(Of ListBox)("ListBox_InputFiles")
        ' Selecting indices 0 and 2 removes a and c, and the remaining files keep their order.
        List.SetSelected(0, True)
        List.SetSelected(2, True)
        Ctl(Of Button)("Button_Input_EraseSelected").PerformClick()
        Assert.Equal({"/tmp/b.mp3", "/tmp/d.mpc"}, InputFiles())

        Ctl(Of Button)("Button_Input_EraseList").PerformClick()
        Assert.Empty(InputFiles())
    End Sub

    <Fact>
    Sub OutputGetFolderFillsTheText_CancelLeavesWhatWasTyped()
        Dim Folder As String = NewFolder()
        Dim Text As TextBox = Ctl(Of TextBox)("TextBox_OutputFolder")
        Ctl(Of FolderBrowserDialog)("FolderBrowserDialog1").SelectedPath = Folder
        ClickAndAnswer("Button_Output_GetFolder", True)
        Assert.Equal(Folder, Text.Text)

        ' Cancel must not overwrite the typed text with the dialog's SelectedPath, which still
        ' holds Folder.
        Text.Text = "/tmp/typed"
        ClickAndAnswer("Button_Output_GetFolder", False)
        Assert.Equal("/tmp/typed", Text.Text)
    End Sub
End Class
