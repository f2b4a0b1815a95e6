Imports System.Reflection

' The form's windows are made on whichever thread runs a test, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Raises an event through the control's own protected On... method, as a real input would.
    Private Shared Sub Raise(target As Object, onEvent As String, args As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    Private Shared Function LeftButton() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function

    <Fact>
    Public Sub StartShowsTheWindowAndClosingDisposesIt()
        Assert.Equal("ValneBex", form.Text)
        Assert.True(form.Visible)
        Assert.Equal(396, form.ImageList1.Images.Count)
        form.Close()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub PlusClickStepsTheCodeUp()
        For Each stepUp In {({"S007", "S008"}), ({"S999", "T001"}), ({"T461", "T461"})}
            form.TextBox1.Text = stepUp(0)
            form.btnPlus.PerformClick()
            Assert.Equal(stepUp(1), form.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub HoldingMinusOrPlusStepsOnEveryTickUntilReleased()
        Raise(form.btnMin, "OnMouseDown", LeftButton())
        Assert.True(form.Timer1.Enabled)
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
        Return CType(form.Controls("pB" & i.ToString("D2")), PictureBox)
    End Function

    <Fact>
    Public Sub CategoryButtonShowsItsIconsInTheGrid()
        form.bC10.PerformClick()
        For i As Integer = 0 To 47
            Assert.Equal(i < 36, GridBox(i).Image IsNot Nothing)
        Next
    End Sub

    <Fact>
    Public Sub GridBoxShowsItsIconAndCode()
        form.bC2.PerformClick()
        Raise(form.pB04, "OnClick", EventArgs.Empty)
        Assert.Equal("S076", form.TextBox1.Text)
        Assert.NotNull(form.pBmain.Image)
    End Sub

    <Fact>
    Public Sub EmptyGridBoxChangesNothing()
        form.bC0.PerformClick()
        form.TextBox1.Text = "S123"
        Raise(form.pB40, "OnClick", EventArgs.Empty)
        Assert.Equal("S123", form.TextBox1.Text)
        Assert.Null(form.pBmain.Image)
    End Sub
End Class
