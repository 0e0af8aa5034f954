''' <summary>
''' Add Files through the toolbar button, with Mono's file dialog answered from a timer.
''' </summary>
Public Class AddFilesTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a fresh instance for each test, so every test gets its own form and its own
    ''' folder, set up in the constructor and removed in Dispose.
    ''' </summary>
    Dim _form As New MainForm()
    Dim _folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(_folder)
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Close()
        Directory.Delete(_folder, True)
    End Sub

    <Fact>
    Sub AddFilesListsEachPickedDocumentByNameAndPath()
        Dim paths = PickFiles("a.docx", "b.doc", "c.rtf")
        ' Rows are sorted so they can be compared position by position with the sorted paths that
        ' PickFiles returns.
        Dim rows = _form.FileListView.Items.Cast(Of ListViewItem)().OrderBy(Function(row) row.Name)
        Assert.Equal(paths.Select(Function(p) Path.GetFileName(p)), rows.Select(Function(row) row.Text))
        Assert.Equal(paths, rows.Select(Function(row) row.SubItems(1).Text))
        Assert.Equal(3, _form.ProgressBar.Value)
        Assert.False(_form.ProcessPanel.Visible)
    End Sub

    <Fact>
    Sub PickingAListedFileAgainOrCancellingLeavesTheListAsItWas()
        PickFiles("a.docx", "b.doc")
        Dim status = _form.StatusTextLabel.Text
        ' Picking b.doc again must not add a second row, and the status line read after the first
        ' pick must survive both this pick and the cancel.
        PickFiles("b.doc")
        Assert.Equal(2, _form.FileListView.Items.Count)
        PickFiles()
        Assert.Equal(2, _form.FileListView.Items.Count)
        Assert.Equal(status, _form.StatusTextLabel.Text)
    End Sub

    <Fact>
    Sub AFailedLoadLeavesBusyModeAndShowsWhyInTheStatusLine()
        ' Every change to the busy label's text now throws, which makes the load fail part way
        ' through.
        AddHandler _form.ProcessStatusLabel.TextChanged, Sub() Throw New IOException("unreadable")
        PickFiles("a.docx")
        Assert.False(_form.ProcessPanel.Visible)
        Assert.Equal("unreadable", _form.StatusTextLabel.Text)
    End Sub

    ''' <summary>
    ''' Makes the named files in the test's folder, clicks Add Files and picks them, in name
    ''' order; with no names it cancels the dialog.
    ''' </summary>
    Function PickFiles(ParamArray names() As String) As String()
        ' Sorted so that the returned order does not depend on the argument order.
        Dim paths = names.Select(Function(name) Path.Combine(_folder, name)).OrderBy(Function(p) p).ToArray()
        For Each p In paths
            File.WriteAllText(p, String.Empty)
        Next
        ' A Tick event means a Windows Forms timer, which fires on the UI thread inside the modal
        ' dialog's message loop while PerformClick is still blocked.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog IsNot _form Then
                        ' Stopped first so a later tick cannot answer the same dialog twice.
                        timer.Stop()
                        If paths.Length = 0 Then dialog.Close() Else Answer(dialog, paths)
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        _form.AddFilesButton.PerformClick()
        timer.Dispose()
        Return paths
    End Function

    ''' <summary>
    ''' Types the quoted paths into the dialog's file name box, its second plain ComboBox, and
    ''' presses Open.
    ''' </summary>
    Shared Sub Answer(dialog As Form, paths() As String)
        Dim controls = AllControls(dialog)
        ' An exact type test skips ComboBox subclasses, and ElementAt(1) throws if fewer than two
        ' remain. Each path is quoted so that names can be split apart.
        controls.Where(Function(c) c.GetType() Is GetType(ComboBox)).ElementAt(1).Text = String.Join(" ", paths.Select(Function(p) """" & p & """"))
        controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
    End Sub

    Shared Function AllControls(parent As Control) As List(Of Control)
        ' Pre-order, depth-first: each child is followed by all of its descendants.
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function
End Class
