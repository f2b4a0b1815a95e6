Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        Scroller = True
        Timer1.Enabled = True
        Dim TempStr As String = TextBox1.Text
        Dim FirstCharStr As String = Microsoft.VisualBasic.Left(TempStr, 1)
        ' Val reads only the leading digits and gives 0 for text without them, so a box not ending
        ' in three digits is counted as 0.
        Dim LastNumInt As Integer = CInt(Val(Microsoft.VisualBasic.Right(TempStr, 3)))
        ' T461 is the top of the sequence, so stepping up from it leaves the code unchanged.
        If FirstCharStr = "T" And LastNumInt = 461 Then
            TextBox1.Text = "T461"
        ElseIf FirstCharStr = "S" And LastNumInt = 999 Then
            ' After S999 the up sequence goes to T001, skipping T000.
            TextBox1.Text = "T001"
        Else
            LastNumInt += 1
            ' D3 pads to three digits, so S7 becomes S007.
            TextBox1.Text = FirstCharStr & LastNumInt.ToString("D3")
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Scroller, set on mouse down, chooses the direction for every tick.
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
            If FirstCharStr = "T" And LastNumInt = 0 Then
                TextBox1.Text = "S999"
            ElseIf FirstCharStr = "S" And LastNumInt = 0 Then
                ' S000 is the bottom of the sequence, so stepping down from it leaves the code
                ' unchanged.
                TextBox1.Text = "S000"
            Else
                LastNumInt -= 1
                TextBox1.Text = FirstCharStr & LastNumInt.ToString("D3")
            End If
        End If
    End Sub

    Private Sub btnPlus_MouseUp(sender As Object, e As MouseEventArgs) Handles btnPlus.MouseUp
        Timer1.Enabled = False
    End Sub

    Private Sub btnMin_MouseUp(sender As Object, e As MouseEventArgs) Handles btnMin.MouseUp
        Timer1.Enabled = False
    End Sub

    Private Sub btnMin_MouseDown(sender As Object, e As MouseEventArgs) Handles btnMin.MouseDown
        Scroller = False
        Timer1.Enabled = True
    End Sub

    Private Sub btnPlus_MouseDown(sender As Object, e As MouseEventArgs) Handles btnPlus.MouseDown
        Scroller = True
        Timer1.Enabled = True
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally runs the base dispose even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
