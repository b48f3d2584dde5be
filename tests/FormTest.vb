' Forms share one display and one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program does, shown on the display, and closes it after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Form As New elveNix.Form1()

    Protected Sub New()
        Form.Show()
    End Sub

    ''' <summary>A control or dialog of the form, by its designer name.</summary>
    Protected Function Ctl(Of T)(ByVal Name As String) As T
        Return CType(GetType(elveNix.Form1).GetProperty(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form), T)
    End Function

    ''' <summary>Clicks a button whose handler shows a dialog, and answers the dialog with OK or Cancel.</summary>
    Protected Sub ClickAndAnswer(ByVal ButtonName As String, ByVal Accept As Boolean)
        Dim Answer As New Timer With {.Interval = 100}
        AddHandler Answer.Tick,
            Sub()
                For Each Dialog As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                    If Dialog IsNot Form Then
                        Answer.Stop()
                        If Accept Then Dialog.AcceptButton.PerformClick() Else Dialog.CancelButton.PerformClick()
                    End If
                Next
            End Sub
        Answer.Start()
        Ctl(Of Button)(ButtonName).PerformClick()
        Answer.Dispose()
    End Sub

    ''' <summary>Drops the files on the input list, as a file drag from a file manager does.</summary>
    Protected Sub Drop(ParamArray Files() As String)
        Dim Data As New DataObject(DataFormats.FileDrop, Files)
        Raise("OnDragDrop", New DragEventArgs(Data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
    End Sub

    Protected Sub Raise(ByVal Method As String, ByVal e As DragEventArgs)
        GetType(Control).GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl(Of ListBox)("ListBox_InputFiles"), {e})
    End Sub

    Protected Function InputFiles() As String()
        Return Ctl(Of ListBox)("ListBox_InputFiles").Items.Cast(Of String).ToArray()
    End Function

    ''' <summary>A new empty folder under the temporary folder, holding the named empty files.</summary>
    Protected Shared Function NewFolder(ParamArray Files() As String) As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Folder)
        For Each Name As String In Files
            File.WriteAllText(Path.Combine(Folder, Name), "")
        Next
        Return Folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class
