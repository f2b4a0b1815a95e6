' Keeps a code of one letter and three digits in TextBox1, lets the user pick an icon from a
' 48-box grid to set that code, and lists a chosen folder's files in ten title/type panels. The
' plus and minus buttons share the Scroller flag: MouseDown sets the direction and starts Timer1,
' each tick steps the code, and MouseUp stops it. Form1_Load must fill pBA, Lttl and Ltpe before
' the category, grid or page handlers run, since they index these arrays. Each grid box's Tag
' carries its ImageList1 index, and listCount, set when browsing, bounds the page loop.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        Scroller = True
        ' Click arrives after MouseUp, so with the timer stopped this adds exactly one upward step
        ' to any ticks made while the button was held.
        Timer1.Enabled = False
        Dim TempStr As String = TextBox1.Text
        Dim FirstCharStr As String = Microsoft.VisualBasic.Left(TempStr, 1)
        Dim LastNumInt As Integer = CInt(Val(Microsoft.VisualBasic.Right(TempStr, 3)))
        ' T461 is the ceiling and stays put, and S999 rolls over to T001; otherwise, for example,
        ' S012 gives 12, then 13, and D3 pads it back to S013.
        If FirstCharStr = "T" And LastNumInt = 461 Then
            TextBox1.Text = "T461"
        ElseIf FirstCharStr = "S" And LastNumInt = 999 Then
            TextBox1.Text = "T001"
        Else
            LastNumInt += 1
            TextBox1.Text = FirstCharStr & LastNumInt.ToString("D3")
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Scroller picks the direction; the upward branch keeps the same ceiling and rollover as
        ' btnPlus_Click.
        If Scroller = True Then
            Dim TempStr As String = TextBox1.Text
            Dim FirstCharStr As String = Microsoft.VisualBasic.Left(TempStr, 1)
            Dim LastNumInt As Integer = CInt(Val(Microsoft.VisualBasic.Right(TempStr, 3)))
            If FirstCharStr = "T" And LastNumInt = 461 Then
                TextBox1.Text = "T461"
            ElseIf FirstCharStr = "S" And LastNumInt = 999 Then
                TextBox1.Text = "T001"
            Else
                LastNumInt += 1
                TextBox1.Text = FirstCharStr & LastNumInt.ToString("D3")
            End If
        Else
            Dim TempStr As String = TextBox1.Text
            Dim FirstCharStr As String = Microsoft.VisualBasic.Left(TempStr, 1)
            Dim LastNumInt As Integer = CInt(Val(Microsoft.VisualBasic.Right(TempStr, 3)))
            ' Counting down, T000 falls back to S999 and S000 is the floor; otherwise, for
            ' example, T010 becomes T009.
            If FirstCharStr = "T" And LastNumInt = 0 Then
                TextBox1.Text = "S999"
            ElseIf FirstCharStr = "S" And LastNumInt = 0 Then
                TextBox1.Text = "S000"
            Else
                LastNumInt -= 1
                TextBox1.Text = FirstCharStr & LastNumInt.ToString("D3")
            End If
        End If
    End Sub

    Private Sub btnPlus_MouseUp(sender As Object, e As MouseEventArgs) Handles btnPlus.MouseUp
        ' Releasing either button stops the repeat, whichever direction was running.
        Timer1.Enabled = False
    End Sub

    Private Sub btnMin_MouseUp(sender As Object, e As MouseEventArgs) Handles btnMin.MouseUp
        Timer1.Enabled = False
    End Sub

    Private Sub btnMin_MouseDown(sender As Object, e As MouseEventArgs) Handles btnMin.MouseDown
        ' btnMin has no Click handler, so minus steps come only from timer ticks while the button
        ' is held down.
        Scroller = False
        Timer1.Enabled = True
    End Sub

    Private Sub btnPlus_MouseDown(sender As Object, e As MouseEventArgs) Handles btnPlus.MouseDown
        Scroller = True
        Timer1.Enabled = True
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' pBA(i) is the grid box pBii.
        pBA = New Object() {pB00, pB01, pB02, pB03, pB04, pB05, pB06, pB07, pB08, pB09, pB10, pB11,
            pB12, pB13, pB14, pB15, pB16, pB17, pB18, pB19, pB20, pB21, pB22, pB23,
            pB24, pB25, pB26, pB27, pB28, pB29, pB30, pB31, pB32, pB33, pB34, pB35,
            pB36, pB37, pB38, pB39, pB40, pB41, pB42, pB43, pB44, pB45, pB46, pB47}
        ' Lttl(i) and Ltpe(i) are the title and type labels lTitlei and lTypei of the folder panels.
        Lttl = New Object() {lTitle0, lTitle1, lTitle2, lTitle3, lTitle4, lTitle5, lTitle6, lTitle7, lTitle8, lTitle9}
        Ltpe = New Object() {lType0, lType1, lType2, lType3, lType4, lType5, lType6, lType7, lType8, lType9}
    End Sub

    Private Sub bC_Click(sender As Object, e As EventArgs) Handles bC0.Click, bC1.Click, bC2.Click, bC3.Click,
            bC4.Click, bC5.Click, bC6.Click, bC7.Click, bC8.Click, bC9.Click, bC10.Click
        ' Category k holds ImageList1's images k*36 to k*36+35; the boxes past them stay empty.
        Dim k As Integer = CInt(Mid(sender.Name, 3))
        ' k is the button name after its first two characters, so bC10 gives 10 and shows images
        ' 360 to 395.
        For i As Integer = 0 To 47
            If i < 36 Then
                pBA(i).Image = ImageList1.Images(k * 36 + i)
                pBA(i).Tag = k * 36 + i
            Else
                ' The Tag keeps its old value here, but the empty image makes pB_Click ignore the
                ' box.
                pBA(i).Image = Nothing
            End If
        Next
    End Sub

    Private Sub pB_Click(sender As Object, e As EventArgs) Handles pB00.Click, pB01.Click, pB02.Click, pB03.Click,
            pB04.Click, pB05.Click, pB06.Click, pB07.Click, pB08.Click, pB09.Click, pB10.Click, pB11.Click,
            pB12.Click, pB13.Click, pB14.Click, pB15.Click, pB16.Click, pB17.Click, pB18.Click, pB19.Click,
            pB20.Click, pB21.Click, pB22.Click, pB23.Click, pB24.Click, pB25.Click, pB26.Click, pB27.Click,
            pB28.Click, pB29.Click, pB30.Click, pB31.Click, pB32.Click, pB33.Click, pB34.Click, pB35.Click,
            pB36.Click, pB37.Click, pB38.Click, pB39.Click, pB40.Click, pB41.Click, pB42.Click, pB43.Click,
            pB44.Click, pB45.Click, pB46.Click, pB47.Click
        ' The code of an icon is S and its index in ImageList1, kept in the box's Tag.
        If sender.Image IsNot Nothing Then
            ' For example, box 5 under category 2 has Tag 77, so the code becomes S077.
            pBmain.Image = sender.Image
            TextBox1.Text = "S" & CInt(sender.Tag).ToString("D3")
        End If
    End Sub

    Private Sub bBrowse_Click(sender As Object, e As EventArgs) Handles bBrowse.Click
        If fBrowse.ShowDialog() = DialogResult.OK Then
            Dim folder As New IO.DirectoryInfo(fBrowse.SelectedPath)
            lblPath.Text = fBrowse.SelectedPath
            ' The spaces keep room for PictureBox3 in front of the name.
            LFolder.Text = "     " & folder.Name
            ' Only the names are kept, sorted, so the ListBox order is also the order in which the
            ' panels show the files.
            Dim names() As String = Array.ConvertAll(folder.GetFiles(), Function(f) f.Name)
            Array.Sort(names)
            ListBox1.Items.Clear()
            ListBox1.Items.AddRange(names)
            ' listCount tells bPage0_Click how many panels have a file behind them.
            listCount = names.Length
            ' Called directly so a new folder always opens on its first page.
            bPage0_Click(bPage0, EventArgs.Empty)
        End If
    End Sub

    Private Sub bPage0_Click(sender As Object, e As EventArgs) Handles bPage0.Click
        ' Page 1 shows the first ten files; the panels past the last file are emptied.
        For i As Integer = 0 To 9
            If i < listCount Then
                Lttl(i).Text = IO.Path.GetFileNameWithoutExtension(ListBox1.Items(i))
                ' For example, notes.txt shows the title notes and the type txt; a file with no
                ' extension gets an empty type.
                Ltpe(i).Text = IO.Path.GetExtension(ListBox1.Items(i)).TrimStart("."c)
            Else
                Lttl(i).Text = ""
                Ltpe(i).Text = ""
            End If
        Next
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
