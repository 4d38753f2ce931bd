''' <summary>
''' Drives the real form: buttons are clicked, the timers' Tick events are fired, and the display
''' is read back from the visibility of the segment PictureBoxes.
''' </summary>
Public Class MainTests
    ' Segments of each digit, minutes tens first, in the order top, upper right, lower right,
    ' bottom, lower left, upper left, middle.
    Private Shared ReadOnly Digits As Integer()() = {
        New Integer() {30, 34, 35, 33, 32, 31, 29},
        New Integer() {37, 41, 42, 40, 39, 38, 36},
        New Integer() {23, 27, 28, 26, 25, 24, 22},
        New Integer() {16, 20, 21, 19, 18, 17, 15},
        New Integer() {9, 13, 14, 12, 11, 10, 8},
        New Integer() {6, 2, 1, 3, 5, 4, 7}}
    ' The lit segments of 0 to 9, in the same order.
    Private Shared ReadOnly Patterns As String() = {"1111110", "0110000", "1101101", "1111001", "0110011",
                                                    "1011011", "1011111", "1110000", "1111111", "1111011"}

    Private Shared Function Shown() As Main
        Dim form As New Main
        ' Showing the form matters because a control's Visible reads False while its parent is not
        ' shown, which would make every digit read "?".
        form.Show()
        Return form
    End Function

    ''' <summary>Reads the six digits as "mm:ss.hh"; a pattern that is no digit reads "?".</summary>
    Private Shared Function Display(form As Main) As String
        Dim text = ""
        For Each segments In Digits
            ' Concatenates one "1" or "0" per segment in the order of that digit's row, so a digit
            ' lit everywhere but the middle yields "1111110", which Array.IndexOf finds in
            ' Patterns at index 0.
            Dim lit = String.Concat(segments.Select(Function(n) If(form.Controls("PictureBox" & n).Visible, "1", "0")))
            Dim digit = Array.IndexOf(Patterns, lit)
            text &= If(digit < 0, "?", CStr(digit))
        Next
        ' The dot is inserted at index 4 before the colon at index 2 so the first insertion does
        ' not shift the second: "000103" becomes "0001.03" and then "00:01.03".
        Return text.Insert(4, ".").Insert(2, ":")
    End Function

    Private Shared Function TimerOf(form As Main, name As String) As Timer
        ' The timers are read through reflection as non-public instance properties; a misspelled
        ' name makes GetProperty return Nothing and the GetValue call then throws.
        Return CType(GetType(Main).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Timer)
    End Function

    Private Shared Sub Tick(form As Main, name As String, Optional times As Integer = 1)
        ' Calling the protected OnTick raises Tick at once, without waiting for the interval and
        ' whether or not the timer is enabled, so each test sets the exact count of hundredths and
        ' seconds.
        Dim onTick = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i = 1 To times
            ' The timer is looked up again on each pass, and a count of zero or less fires
            ' nothing.
            onTick.Invoke(TimerOf(form, name), New Object() {EventArgs.Empty})
        Next
    End Sub

    Private Shared Function ButtonOf(form As Main, name As String) As Button
        ' The lookup only searches the form's direct children by name, so a button inside a
        ' container would come back as Nothing.
        Return CType(form.Controls(name), Button)
    End Function

    <Fact>
    Public Sub StartCountsAndEnablesPauseAndStop()
        Using form = Shown()
            Assert.Equal("00:00.00", Display(form))
            ButtonOf(form, "Button1").PerformClick()
            Tick(form, "Timer1", 3)
            Assert.Equal("00:00.03", Display(form))
            ' One Timer2 tick adds a second; the assertion that follows expects the hundredths to
            ' start again from zero, hence "00:01.01" after one more Timer1 tick.
            Tick(form, "Timer2")
            Tick(form, "Timer1")
            Assert.Equal("00:01.01", Display(form))
            Assert.True(TimerOf(form, "Timer1").Enabled AndAlso TimerOf(form, "Timer2").Enabled)
            Assert.Equal("Continue", ButtonOf(form, "Button1").Text)
            Assert.False(ButtonOf(form, "Button1").Enabled)
            Assert.True(ButtonOf(form, "Button2").Enabled AndAlso ButtonOf(form, "Button3").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PauseStopsTheTimersAndContinueResumesFromTheLastSecond()
        Using form = Shown()
            ButtonOf(form, "Button1").PerformClick()
            Tick(form, "Timer2")
            Tick(form, "Timer1", 5)
            ButtonOf(form, "Button2").PerformClick()
            Assert.Equal("00:01.05", Display(form))
            Assert.False(TimerOf(form, "Timer1").Enabled OrElse TimerOf(form, "Timer2").Enabled)
            Assert.True(ButtonOf(form, "Button1").Enabled)
            Assert.False(ButtonOf(form, "Button2").Enabled)
            Assert.Equal("Continue", ButtonOf(form, "Button1").Text)

            ButtonOf(form, "Button1").PerformClick()
            Tick(form, "Timer1")
            ' After Continue, the second is kept but the hundredths start from zero again, so one
            ' tick shows "01.01" rather than "01.06".
            Assert.Equal("00:01.01", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub StopReturnsEveryDigitToZero()
        Using form = Shown()
            ButtonOf(form, "Button1").PerformClick()
            ' 71 seconds carry into one minute and 11 seconds, then 38 hundredths give "01:11.38".
            Tick(form, "Timer2", 71)
            Tick(form, "Timer1", 38)
            Assert.Equal("01:11.38", Display(form))
            ButtonOf(form, "Button3").PerformClick()
            Assert.Equal("00:00.00", Display(form))
            Assert.False(TimerOf(form, "Timer1").Enabled OrElse TimerOf(form, "Timer2").Enabled)
            Assert.Equal("Start", ButtonOf(form, "Button1").Text)
            Assert.True(ButtonOf(form, "Button1").Enabled)
            Assert.False(ButtonOf(form, "Button2").Enabled OrElse ButtonOf(form, "Button3").Enabled)

            ButtonOf(form, "Button1").PerformClick()
            Tick(form, "Timer2")
            Tick(form, "Timer1")
            Assert.Equal("00:01.01", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub HundredthsShowEveryValue()
        Using form = Shown()
            ' No Start click is needed here, since Tick fires the handler even while the timer is
            ' disabled.
            For hundredths = 1 To 99
                Tick(form, "Timer1")
                Assert.Equal("00:00." & hundredths.ToString("00"), Display(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SecondsCarryIntoANewMinuteThatCountsHundredthsFromZero()
        Using form = Shown()
            For seconds = 1 To 59
                Tick(form, "Timer2")
                Assert.Equal("00:" & seconds.ToString("00") & ".00", Display(form))
            Next
            Tick(form, "Timer1", 42)
            Tick(form, "Timer2")
            ' Only the minutes and seconds are pinned here, as the hundredths left after the carry
            ' are checked only by the following tick.
            Assert.StartsWith("01:00.", Display(form))
            Tick(form, "Timer1")
            Assert.Equal("01:00.01", Display(form))
        End Using
    End Sub

    <Fact>
    Public Sub MinutesShowEveryValueUpToNinetyNine()
        Using form = Shown()
            For minutes = 1 To 99
                ' Each pass of 60 seconds should carry into exactly one more minute, so 99 passes
                ' cover every two-digit minute value.
                Tick(form, "Timer2", 60)
                Assert.Equal(minutes.ToString("00") & ":00.00", Display(form))
            Next
        End Using
    End Sub
End Class
