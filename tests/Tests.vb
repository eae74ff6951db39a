' Opens Form1 as the program does, types into its boxes and reads what it shows.
Module Tests
    Dim passed, failed As Integer

    Sub Check(name As String, actual As String, expected As String)
        If actual = expected Then
            passed += 1
        Else
            failed += 1
            Console.WriteLine("FAIL " & name & ": got [" & actual & "], expected [" & expected & "]")
        End If
    End Sub

    Function Typed(time As String, frames As String, start As String) As Form
        Dim f As New WindowsApplication2.Form1()
        f.Show()
        ' The first key replaces the selected text; each next one goes at the end, after the added colon.
        f.Controls("TimeTxt").Text = Left(time, 1)
        For Each c In Mid(time, 2)
            f.Controls("TimeTxt").Text &= c
        Next
        f.Controls("FrameTxt").Text = frames
        f.Controls("StartTxt").Text = start
        Return f
    End Function

    <STAThread>
    Function Main() As Integer
        Dim f = Typed("3", "0", "0")
        Check("colon added", f.Controls("TimeTxt").Text, "3:")
        ' Minutes are converted at 75 sectors per second, so 3 × 60 × 75 = 13500. Totals are
        ' expected with a leading space.
        Check("minutes alone", f.Controls("TotalTxt").Text, " 13500")
        f.Controls("TimeTxt").Text = "3:36"
        ' 3:36 is 216 seconds, and 216 × 75 = 16200.
        Check("track time to sectors", f.Controls("TotalTxt").Text, " 16200")

        f = Typed("336", "10", "0")
        Check("frames added", f.Controls("TotalTxt").Text, " 16210")
        f.Controls("FrameTxt").Text = "99"
        ' Frame values are held in the range 0 to 75.
        Check("frames above 75", f.Controls("FrameTxt").Text, "75")
        ' The clamped 75 frames are added to 16200.
        Check("frames above 75 total", f.Controls("TotalTxt").Text, " 16275")
        f.Controls("FrameTxt").Text = "-5"
        Check("frames below 0", f.Controls("FrameTxt").Text, "0")

        f = Typed("336", "10", "150")
        Check("typed time", f.Controls("TimeTxt").Text, "3:36")
        ' The end sector is the start plus the total: 150 + 16210 = 16360.
        Check("end sector", f.Controls("EndTxt").Text, " 16360")

        CType(f.Controls("Button1"), Button).PerformClick()
        Check("copy", Clipboard.GetText(), " 16360")

        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' The exit code is nonzero if any check failed.
        Return If(failed = 0, 0, 1)
    End Function
End Module
