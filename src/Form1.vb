<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Some variables
    Dim pBA() As Object
    ''' <summary>
    ''' These Object arrays have no bounds, so each is Nothing until code assigns or ReDims it, and
    ''' indexing one before that throws NullReferenceException; because the elements are typed
    ''' Object, any member calls on them are late-bound.
    ''' </summary>
    Dim pIco() As Object
    Dim Lttl() As Object
    Dim Ltpe() As Object
    Dim Ltmp() As Object
    Dim pNot() As Object
    Dim rBtn() As Object
    Dim bPag() As Object
    ''' <summary>
    ''' toolTip1 is a plain field, not WithEvents, so it stays Nothing until code creates one and
    ''' cannot be wired up with Handles clauses.
    ''' </summary>
    Dim toolTip1 As ToolTip
    Dim IcoDefault As String
    Dim IiType As String
    ''' <summary>
    ''' Dim inside a class declares private fields, so listCount, whereAreWe and selLetter start at
    ''' 0 and Scroller at False.
    ''' </summary>
    Dim listCount As Integer
    Dim whereAreWe As Integer
    Dim selLetter As Integer
    Dim Scroller As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the form's methods attach to these controls' events with Handles clauses,
    ''' and assigning another instance to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents bPage1 As Button
    Friend WithEvents bPage2 As Button
    Friend WithEvents bPage3 As Button
    Friend WithEvents bPage5 As Button
    Friend WithEvents bPage4 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents rBut0 As RadioButton
    Friend WithEvents rBut1 As RadioButton
    Friend WithEvents rBut2 As RadioButton
    Friend WithEvents rBut3 As RadioButton
    Friend WithEvents rBut4 As RadioButton
    Friend WithEvents rBut9 As RadioButton
    Friend WithEvents rBut8 As RadioButton
    Friend WithEvents rBut7 As RadioButton
    Friend WithEvents rBut6 As RadioButton
    Friend WithEvents rBut5 As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents pBmain As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents btnPlus As Button
    Friend WithEvents btnMin As Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer

End Class
