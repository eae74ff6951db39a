''' <summary>
''' Turns a minutes:seconds time plus a frame count into a sector total at 75 sectors per second,
''' then adds a start offset to get an end sector. Every edit to the time, frame or start box reruns
''' calc, which rewrites the total and end boxes. The button copies the end value to the clipboard.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

    Sub calc()
        Dim ColonPos As Short = InStr(TimeTxt.Text, ":")
        Dim Sectors As Long
        ' Val reads only the leading digits, so "2:05" gives 2 minutes.
        Dim Mins As Short = Val(TimeTxt.Text)
        Dim Secs As Short
        ' Only two characters after the colon are read as seconds.
        If ColonPos > 0 Then Secs = Val(Mid(TimeTxt.Text, ColonPos + 1, 2))
        ' Example: "2:05" with 10 frames gives 9000 + 375 + 10 = 9385, and a start of 100 gives an
        ' end of 9485.
        Sectors = (75 * 60 * Mins) + (Secs * 75) + Val(FrameTxt.Text)
        TotalTxt.Text = Str(Sectors)
        EndTxt.Text = Str(Sectors + Val(StartTxt.Text))
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TimeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeTxt.TextChanged
        Dim ColonPos As Short = InStr(TimeTxt.Text, ":")
        If (ColonPos = 0) Then
            ' Changing Text raises this event again, but the colon is then present, so calc simply
            ' runs twice.
            TimeTxt.Text = TimeTxt.Text & ":"
            'move cursor to end of string after automatic insertion of colon
            TimeTxt.Select(TimeTxt.Text.Length, 0)
        End If
        calc()

    End Sub

    Private Sub FrameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameTxt.TextChanged
        'Frames MUST be in range 0-75
        If (Val(FrameTxt.Text) > 75) Then FrameTxt.Text = "75"
        ' Resetting Text raises this handler again with a value that is now in range.
        If (Val(FrameTxt.Text) < 0) Then FrameTxt.Text = "0"
        calc()

    End Sub

    Private Sub TotalTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalTxt.TextChanged

    End Sub

    Private Sub StartTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTxt.TextChanged
        calc()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'copy the end value to clipboard
        Clipboard.SetDataObject(EndTxt.Text)
    End Sub
End Class
