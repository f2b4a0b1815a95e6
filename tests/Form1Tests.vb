Imports System.Reflection

' The form's windows are made on whichever thread runs a test, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with its own
    ''' fresh form.
    ''' </summary>
    Private ReadOnly form As New Form1()
    Private ReadOnly folders As New List(Of String)

    Public Sub New()
        ' Showing the form raises its Load event, which fills the pBA, Lttl and Ltpe arrays that
        ' the click handlers index into.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        For Each folder In folders
            ' Deleting recursively removes the empty files that FolderWith wrote along with each
            ' folder.
            IO.Directory.Delete(folder, True)
        Next
    End Sub

    ' Raises an event through the control's own protected On... method, as a real input would.
    Private Shared Sub Raise(target As Object, onEvent As String, args As EventArgs)
        ' Looking up the protected On... method by name reaches the same handlers a real mouse or
        ' timer event would, without waiting for the timer's interval.
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    Private Shared Function LeftButton() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function

    <Fact>
    Public Sub StartShowsTheWindowAndClosingDisposesIt()
        Assert.Equal("ValneBex", form.Text)
        Assert.True(form.Visible)
        ' 396 images are eleven categories of 36, so bC10 reaches indices 360 to 395, the last
        ' one.
        Assert.Equal(396, form.ImageList1.Images.Count)
        ' Closing a form that was opened with Show disposes it.
        form.Close()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub PlusClickStepsTheCodeUp()
        ' Each pair is a start code and its expected result: an ordinary step, the S999 to T001
        ' jump, and the T461 top that stays put.
        For Each stepUp In {({"S007", "S008"}), ({"S999", "T001"}), ({"T461", "T461"})}
            form.TextBox1.Text = stepUp(0)
            ' PerformClick raises only Click, not MouseDown, so no timer is started.
            form.btnPlus.PerformClick()
            Assert.Equal(stepUp(1), form.TextBox1.Text)
            ' A click, by the mouse or the keyboard, steps once and leaves no timer running.
            Assert.False(form.Timer1.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub HoldingMinusOrPlusStepsOnEveryTickUntilReleased()
        ' MouseDown on minus sets Scroller to False, so each tick steps the code down.
        Raise(form.btnMin, "OnMouseDown", LeftButton())
        Assert.True(form.Timer1.Enabled)
        ' T000 steps down across the boundary to S999, while S000 is the bottom and stays.
        form.TextBox1.Text = "T000"
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("S999", form.TextBox1.Text)
        form.TextBox1.Text = "S000"
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("S000", form.TextBox1.Text)
        Raise(form.btnMin, "OnMouseUp", LeftButton())
        Assert.False(form.Timer1.Enabled)

        Raise(form.btnPlus, "OnMouseDown", LeftButton())
        Assert.True(form.Timer1.Enabled)
        form.TextBox1.Text = "S007"
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("S008", form.TextBox1.Text)
        Raise(form.btnPlus, "OnMouseUp", LeftButton())
        Assert.False(form.Timer1.Enabled)
    End Sub

    Private Function GridBox(i As Integer) As PictureBox
        ' The D2 format makes the name match the designer's two-digit box names, for example pB04.
        Return CType(form.Controls("pB" & i.ToString("D2")), PictureBox)
    End Function

    <Fact>
    Public Sub CategoryButtonShowsItsIconsInTheGrid()
        form.bC10.PerformClick()
        For i As Integer = 0 To 47
            ' Category 10 fills boxes 0 to 35 and clears 36 to 47.
            Assert.Equal(i < 36, GridBox(i).Image IsNot Nothing)
        Next
    End Sub

    <Fact>
    Public Sub GridBoxShowsItsIconAndCode()
        form.bC2.PerformClick()
        Raise(form.pB04, "OnClick", EventArgs.Empty)
        ' Box 4 in category 2 holds image 2*36+4 = 76, so the code is S076.
        Assert.Equal("S076", form.TextBox1.Text)
        Assert.NotNull(form.pBmain.Image)
    End Sub

    <Fact>
    Public Sub EmptyGridBoxChangesNothing()
        form.bC0.PerformClick()
        form.TextBox1.Text = "S123"
        ' After category 0 is shown, box 40 is empty, so the click leaves the code and pBmain as
        ' they were.
        Raise(form.pB40, "OnClick", EventArgs.Empty)
        Assert.Equal("S123", form.TextBox1.Text)
        Assert.Null(form.pBmain.Image)
    End Sub

    Private Function FolderWith(ParamArray names() As String) As String
        ' A random name under the temp folder keeps the folders of different tests apart.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        folders.Add(folder)
        For Each name In names
            IO.File.WriteAllText(IO.Path.Combine(folder, name), "")
        Next
        Return folder
    End Function

    ' Clicks Browse with the dialog set to the folder, and answers the dialog, once it is open,
    ' with its OK or its Cancel button.
    Private Sub Browse(folder As String, ok As Boolean)
        form.fBrowse.SelectedPath = folder
        ' ShowDialog blocks until the dialog closes, but it runs a message loop, so this Windows
        ' Forms timer still ticks and can press the dialog's button.
        Dim answer As New Timer() With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                If dialog IsNot Nothing Then
                    ' Stopping the timer first makes sure the dialog is answered only once.
                    answer.Stop()
                    If ok Then dialog.AcceptButton.PerformClick() Else dialog.CancelButton.PerformClick()
                End If
            End Sub
        answer.Start()
        form.bBrowse.PerformClick()
        answer.Dispose()
    End Sub

    Private Function Panels() As String()
        ' Find searches nested controls because the labels sit inside the folder panels; each
        ' entry is written as title|type.
        Return Enumerable.Range(0, 10).Select(Function(i) form.Controls.Find("lTitle" & i, True)(0).Text & "|" &
                                                         form.Controls.Find("lType" & i, True)(0).Text).ToArray()
    End Function

    <Fact>
    Public Sub BrowseShowsTheFolderAndItsFirstPage()
        ' Browsing a 12-file folder first shows that the next browse replaces the list and blanks
        ' the panels left over from the earlier folder.
        Browse(FolderWith(Enumerable.Range(0, 12).Select(Function(i) "old" & i.ToString("D2") & ".wav").ToArray()), True)
        Dim folder As String = FolderWith("c.mid", "a.txt", "b")
        Browse(folder, True)
        Assert.Equal(folder, form.lblPath.Text)
        Assert.Equal("     " & IO.Path.GetFileName(folder), form.LFolder.Text)
        Assert.Equal({"a.txt", "b", "c.mid"}, form.ListBox1.Items.Cast(Of String)())
        ' The file b has no extension, so its type is empty, and panels 3 to 9 have no file.
        Assert.Equal({"a|txt", "b|", "c|mid", "|", "|", "|", "|", "|", "|", "|"}, Panels())
    End Sub

    <Fact>
    Public Sub PageOneShowsTheFirstTenFiles()
        Browse(FolderWith(Enumerable.Range(0, 12).Select(Function(i) "f" & i.ToString("D2") & ".wav").ToArray()), True)
        ' Clearing a label first shows that the click fills it again.
        form.lTitle0.Text = ""
        form.bPage0.PerformClick()
        Assert.Equal(Enumerable.Range(0, 10).Select(Function(i) "f" & i.ToString("D2") & "|wav"), Panels())
    End Sub

    <Fact>
    Public Sub BrowseCancelledChangesNothing()
        Browse(FolderWith("a.txt"), False)
        ' A cancelled dialog leaves the labels with their starting text and the list empty.
        Assert.Equal("ValneBex", form.lblPath.Text)
        Assert.Equal("     ValneBex", form.LFolder.Text)
        Assert.Empty(form.ListBox1.Items)
        Assert.Equal("|", Panels()(0))
    End Sub
End Class
