''' <summary>
''' The start: the main window opens idle, with nothing listed.
''' </summary>
Public Class MainFormTests
    <Fact>
    Sub MainWindowOpensWithAnEmptyListAndTheBusyPanelHidden()
        Using form As New MainForm()
            form.Show()
            Assert.True(form.Visible)
            Assert.False(form.ProcessPanel.Visible)
            Assert.Empty(form.FileListView.Items)
        End Using
    End Sub
End Class
