''' <summary>
''' Runs a stopwatch that shows minutes, seconds and hundredths on six seven-segment digits, where
''' each segment is a PictureBox that is shown or hidden. Timer1 adds one to the count in Label1 on
''' each tick and redraws the two hundredths digits. Timer2 adds one to the seconds in Label2 and
''' zeroes Label1 on each tick; once the seconds are already at 59, it zeroes them and adds a minute
''' to Label3. The labels are the only place the counts are kept: each tick reads them back with Val
''' and draws a digit from Mod 10 and from integer division by 10. Button1 starts or resumes both
''' timers, Button2 pauses, Button3 stops and zeroes every count and digit, Button4 shows Label4's
''' text and Button5 ends the program.
''' </summary>
Public Class Main
    ''' <summary>
    ''' No digit is drawn here, so every display keeps the segment visibility the form starts with
    ''' until a timer tick or Button3 redraws it.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Draws 0 on the seconds units digit. The DrawSecondsUnits routines use PictureBox16 for the top,
    ''' 20 and 21 for the right, 19 for the bottom, 17 and 18 for the left and 15 for the middle. Each
    ''' routine sets all seven, so no segment of the previous digit stays lit.
    ''' </summary>
    Private Sub DrawSecondsUnits0()
        ' Timer2 calls this when the seconds end in 0 (10, 20, 30, 40 or 50). The minute rollover
        ' branch and the Button3 reset also call it.
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox17.Show()
        PictureBox18.Show()
        PictureBox19.Show()
        PictureBox21.Show()
        PictureBox15.Hide()
    End Sub
    ''' <summary>
    ''' The DrawHundredthsUnits routines use PictureBox6 top, 2 and 1 right, 3 bottom, 4
    ''' and 5 left, 7 middle. Each sets all seven segments.
    ''' </summary>
    Private Sub DrawHundredthsUnits1()
        ' A 1 lights only the right pair, PictureBox1 and 2.
        PictureBox1.Show()
        PictureBox2.Show()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Hide()
    End Sub
    ''' <summary>
    ''' The usual shape of a 2 is top, upper right, middle, lower left and bottom. Lighting 6, 2, 7,
    ''' 5 and 3 for it makes PictureBox2 the upper right and 5 the lower left, which leaves 1 as the
    ''' lower right and 4 as the upper left.
    ''' </summary>
    Private Sub DrawHundredthsUnits2()
        PictureBox6.Show()
        PictureBox2.Show()
        PictureBox7.Show()
        PictureBox5.Show()
        PictureBox3.Show()
        PictureBox1.Hide()
        PictureBox4.Hide()
    End Sub
    Private Sub DrawHundredthsUnits3()
        PictureBox6.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox3.Show()
        PictureBox7.Show()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
    ''' <summary>
    ''' Read against that map, a 4 lights the upper left (4), both right segments (2 and 1) and the
    ''' middle (7).
    ''' </summary>
    Private Sub DrawHundredthsUnits4()
        PictureBox4.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox7.Show()
        PictureBox3.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
    End Sub
    Private Sub DrawHundredthsUnits5()
        PictureBox6.Show()
        PictureBox7.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox1.Show()
        PictureBox2.Hide()
        PictureBox5.Hide()
    End Sub
    Private Sub DrawHundredthsUnits6()
        PictureBox6.Show()
        PictureBox7.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox5.Show()
        PictureBox1.Show()
        PictureBox2.Hide()
    End Sub
    Private Sub DrawHundredthsUnits7()
        PictureBox6.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox7.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
    ''' <summary>
    ''' An 8 is the only digit that hides nothing and shows all seven boxes.
    ''' </summary>
    Private Sub DrawHundredthsUnits8()
        PictureBox1.Show()
        PictureBox2.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox5.Show()
        PictureBox6.Show()
        PictureBox7.Show()
    End Sub
    Private Sub DrawHundredthsUnits9()
        PictureBox6.Show()
        PictureBox7.Show()
        PictureBox4.Show()
        PictureBox3.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox5.Hide()
    End Sub
    ''' <summary>
    ''' Val turns the label text back into a number, and assigning the sum to Text stores it as a
    ''' string again. Label1 is therefore the running count and its only storage.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = Val(Label1.Text) + 1
        ' The ElseIf chain reads Label1 again in every test and picks the units routine from the
        ' last decimal digit. For example, a count of 63 gives 63 Mod 10 = 3 and calls
        ' DrawHundredthsUnits3.
        If Val(Label1.Text) Mod 10 = 0 Then
            Call DrawHundredthsUnits0()
        ElseIf Val(Label1.Text) Mod 10 = 1 Then
            Call DrawHundredthsUnits1()
        ElseIf Val(Label1.Text) Mod 10 = 2 Then
            Call DrawHundredthsUnits2()
        ElseIf Val(Label1.Text) Mod 10 = 3 Then
            Call DrawHundredthsUnits3()
        ElseIf Val(Label1.Text) Mod 10 = 4 Then
            Call DrawHundredthsUnits4()
        ElseIf Val(Label1.Text) Mod 10 = 5 Then
            Call DrawHundredthsUnits5()
        ElseIf Val(Label1.Text) Mod 10 = 6 Then
            Call DrawHundredthsUnits6()
        ElseIf Val(Label1.Text) Mod 10 = 7 Then
            Call DrawHundredthsUnits7()
        ElseIf Val(Label1.Text) Mod 10 = 8 Then
            Call DrawHundredthsUnits8()
        ElseIf Val(Label1.Text) Mod 10 = 9 Then
            Call DrawHundredthsUnits9()
        End If
        ' Label1 \ 10 is the tens digit of the hundredths. For example, 47 \ 10 = 4 and 47 Mod 10
        ' = 7. At 100 or more no case matches and the tens digit is left as it was. Timer2 resets
        ' Label1 to 0 on every tick.
        Select Case Val(Label1.Text) \ 10
            Case 0 : Call DrawHundredthsTens0()
            Case 1 : Call DrawHundredthsTens1()
            Case 2 : Call DrawHundredthsTens2()
            Case 3 : Call DrawHundredthsTens3()
            Case 4 : Call DrawHundredthsTens4()
            Case 5 : Call DrawHundredthsTens5()
            Case 6 : Call DrawHundredthsTens6()
            Case 7 : Call DrawHundredthsTens7()
            Case 8 : Call DrawHundredthsTens8()
            Case 9 : Call DrawHundredthsTens9()
        End Select
    End Sub

    ''' <summary>
    ''' Counts seconds and carries them into minutes.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The test is made before the increment, so counts 0 to 58 step to 1 to 59 on this path.
        ' Only a count that is already 59 takes the rollover branch.
        If Val(Label2.Text) <= 58 Then
            ' Zeroing Label1 restarts the hundredths count each second. The hundredths digits are
            ' not redrawn here; Timer1 redraws them on its next tick, from the reset count.
            Label1.Text = 0
            Label2.Text = Val(Label2.Text) + 1
            ' For example, a new count of 36 gives 36 Mod 10 = 6, which calls DrawSecondsUnits6,
            ' and 36 \ 10 = 3, which calls DrawSecondsTens3.
            If Val(Label2.Text) Mod 10 = 0 Then
                Call DrawSecondsUnits0()
            ElseIf Val(Label2.Text) Mod 10 = 1 Then
                Call DrawSecondsUnits1()
            ElseIf Val(Label2.Text) Mod 10 = 2 Then
                Call DrawSecondsUnits2()
            ElseIf Val(Label2.Text) Mod 10 = 3 Then
                Call DrawSecondsUnits3()
            ElseIf Val(Label2.Text) Mod 10 = 4 Then
                Call DrawSecondsUnits4()
            ElseIf Val(Label2.Text) Mod 10 = 5 Then
                Call DrawSecondsUnits5()
            ElseIf Val(Label2.Text) Mod 10 = 6 Then
                Call DrawSecondsUnits6()
            ElseIf Val(Label2.Text) Mod 10 = 7 Then
                Call DrawSecondsUnits7()
            ElseIf Val(Label2.Text) Mod 10 = 8 Then
                Call DrawSecondsUnits8()
            ElseIf Val(Label2.Text) Mod 10 = 9 Then
                Call DrawSecondsUnits9()
            End If
            ' After the increment Label2 is at most 59, so \ 10 gives at most 5. That is the
            ' highest DrawSecondsTens routine.
            Select Case Val(Label2.Text) \ 10
                Case 0 : Call DrawSecondsTens0()
                Case 1 : Call DrawSecondsTens1()
                Case 2 : Call DrawSecondsTens2()
                Case 3 : Call DrawSecondsTens3()
                Case 4 : Call DrawSecondsTens4()
                Case 5 : Call DrawSecondsTens5()
            End Select
        ElseIf Val(Label2.Text) > 58 Then
            ' This branch draws 0 on both seconds digits directly,
            ' because the digit calls below only follow Label3.
            Label1.Text = 0
            ' Seconds go from 59 straight back to 0, so the seconds display runs 00 to 59.
            Label2.Text = 0
            ' Label3 is raised only here, once per rollover, so it counts completed minutes.
            Label3.Text = Val(Label3.Text) + 1
            Call DrawSecondsUnits0()
            Call DrawSecondsTens0()
            ' Stopping and starting Timer2 inside its own Tick handler makes its interval count
            ' begin again from this rollover.
            Call Timer2.Stop()
            Call Timer2.Start()
            ' For example, 12 minutes gives 12 Mod 10 = 2, which calls DrawMinutesUnits2, and 12 \
            ' 10 = 1, which calls DrawMinutesTens1.
            If Val(Label3.Text) Mod 10 = 0 Then
                Call DrawMinutesUnits0()
            ElseIf Val(Label3.Text) Mod 10 = 1 Then
                Call DrawMinutesUnits1()
            ElseIf Val(Label3.Text) Mod 10 = 2 Then
                Call DrawMinutesUnits2()
            ElseIf Val(Label3.Text) Mod 10 = 3 Then
                Call DrawMinutesUnits3()
            ElseIf Val(Label3.Text) Mod 10 = 4 Then
                Call DrawMinutesUnits4()
            ElseIf Val(Label3.Text) Mod 10 = 5 Then
                Call DrawMinutesUnits5()
            ElseIf Val(Label3.Text) Mod 10 = 6 Then
                Call DrawMinutesUnits6()
            ElseIf Val(Label3.Text) Mod 10 = 7 Then
                Call DrawMinutesUnits7()
            ElseIf Val(Label3.Text) Mod 10 = 8 Then
                Call DrawMinutesUnits8()
            ElseIf Val(Label3.Text) Mod 10 = 9 Then
                Call DrawMinutesUnits9()
            End If
            ' Minutes have tens routines up to 9, so 0 to 99 are drawn. At 100 the units digit
            ' draws 0, but 100 \ 10 = 10 matches no case, so the tens digit keeps showing 9.
            Select Case Val(Label3.Text) \ 10
                Case 0 : Call DrawMinutesTens0()
                Case 1 : Call DrawMinutesTens1()
                Case 2 : Call DrawMinutesTens2()
                Case 3 : Call DrawMinutesTens3()
                Case 4 : Call DrawMinutesTens4()
                Case 5 : Call DrawMinutesTens5()
                Case 6 : Call DrawMinutesTens6()
                Case 7 : Call DrawMinutesTens7()
                Case 8 : Call DrawMinutesTens8()
                Case 9 : Call DrawMinutesTens9()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The DrawHundredthsTens routines use PictureBox9 top, 13 and 14 right, 12 bottom,
    ''' 10 and 11 left, 8 middle.
    ''' </summary>
    Private Sub DrawHundredthsTens0()
        ' Timer1 calls this while the count is 0 to 9, and Button3 calls it on reset. Only the
        ' middle segment, PictureBox8, is hidden.
        PictureBox14.Show()
        PictureBox13.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox11.Show()
        PictureBox9.Show()
        PictureBox8.Hide()
    End Sub
    Private Sub DrawHundredthsTens1()
        ' A 1 lights only the right pair, PictureBox13 and 14.
        PictureBox14.Show()
        PictureBox13.Show()
        PictureBox12.Hide()
        PictureBox10.Hide()
        PictureBox11.Hide()
        PictureBox9.Hide()
        PictureBox8.Hide()
    End Sub
    Private Sub DrawHundredthsTens2()
        ' A 2 lights 9, 13, 8, 11 and 12, which by the usual shape of a 2 makes 13 the upper right
        ' and 11 the lower left. So 14 is the lower right and 10 the upper left.
        PictureBox9.Show()
        PictureBox13.Show()
        PictureBox8.Show()
        PictureBox11.Show()
        PictureBox12.Show()
        PictureBox14.Hide()
        PictureBox10.Hide()
    End Sub
    Private Sub DrawHundredthsTens3()
        PictureBox9.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox12.Show()
        PictureBox8.Show()
        PictureBox10.Hide()
        PictureBox11.Hide()
    End Sub
    Private Sub DrawHundredthsTens4()
        PictureBox10.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox8.Show()
        PictureBox12.Hide()
        PictureBox11.Hide()
        PictureBox9.Hide()
    End Sub
    Private Sub DrawHundredthsTens5()
        PictureBox9.Show()
        PictureBox8.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox14.Show()
        PictureBox13.Hide()
        PictureBox11.Hide()
    End Sub
    Private Sub DrawHundredthsTens6()
        PictureBox9.Show()
        PictureBox8.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox11.Show()
        PictureBox14.Show()
        PictureBox13.Hide()
    End Sub
    Private Sub DrawHundredthsTens7()
        PictureBox9.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox8.Hide()
        PictureBox12.Hide()
        PictureBox10.Hide()
        PictureBox11.Hide()
    End Sub
    Private Sub DrawHundredthsTens8()
        ' All seven tens segments are shown and none is hidden.
        PictureBox14.Show()
        PictureBox13.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox11.Show()
        PictureBox9.Show()
        PictureBox8.Show()
    End Sub
    Private Sub DrawHundredthsTens9()
        PictureBox9.Show()
        PictureBox8.Show()
        PictureBox10.Show()
        PictureBox12.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox11.Hide()
    End Sub
    ''' <summary>
    ''' This routine follows the same segment map as the other hundredths units routines. It hides
    ''' only the middle, PictureBox7, and is called by Timer1 when the count ends in 0 and by
    ''' Button3.
    ''' </summary>
    Private Sub DrawHundredthsUnits0()
        PictureBox6.Show()
        PictureBox5.Show()
        PictureBox4.Show()
        PictureBox3.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox7.Hide()
    End Sub
    Private Sub DrawSecondsUnits1()
        ' A 1 lights only the right pair, PictureBox20 and 21.
        PictureBox21.Show()
        PictureBox20.Show()
        PictureBox19.Hide()
        PictureBox17.Hide()
        PictureBox18.Hide()
        PictureBox16.Hide()
        PictureBox15.Hide()
    End Sub
    Private Sub DrawSecondsUnits2()
        ' A 2 lights 16, 20, 15, 18 and 19, making 20 the upper right and 18 the lower left. So 21
        ' is the lower right and 17 the upper left.
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox15.Show()
        PictureBox18.Show()
        PictureBox19.Show()
        PictureBox21.Hide()
        PictureBox17.Hide()
    End Sub
    Private Sub DrawSecondsUnits3()
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox19.Show()
        PictureBox15.Show()
        PictureBox17.Hide()
        PictureBox18.Hide()
    End Sub
    Private Sub DrawSecondsUnits4()
        PictureBox17.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox15.Show()
        PictureBox19.Hide()
        PictureBox18.Hide()
        PictureBox16.Hide()
    End Sub
    Private Sub DrawSecondsUnits5()
        PictureBox16.Show()
        PictureBox15.Show()
        PictureBox19.Show()
        PictureBox17.Show()
        PictureBox21.Show()
        PictureBox20.Hide()
        PictureBox18.Hide()
    End Sub
    Private Sub DrawSecondsUnits6()
        PictureBox16.Show()
        PictureBox15.Show()
        PictureBox19.Show()
        PictureBox17.Show()
        PictureBox18.Show()
        PictureBox21.Show()
        PictureBox20.Hide()
    End Sub
    Private Sub DrawSecondsUnits7()
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox15.Hide()
        PictureBox19.Hide()
        PictureBox17.Hide()
        PictureBox18.Hide()
    End Sub
    Private Sub DrawSecondsUnits8()
        PictureBox21.Show()
        PictureBox20.Show()
        PictureBox19.Show()
        PictureBox17.Show()
        PictureBox18.Show()
        PictureBox16.Show()
        PictureBox15.Show()
    End Sub
    Private Sub DrawSecondsUnits9()
        PictureBox16.Show()
        PictureBox15.Show()
        PictureBox17.Show()
        PictureBox19.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox18.Hide()
    End Sub
    ''' <summary>
    ''' The DrawSecondsTens routines use PictureBox23 top, 27 and 28 right, 26 bottom,
    ''' 24 and 25 left, 22 middle. Only 0 to 5 exist.
    ''' </summary>
    Private Sub DrawSecondsTens0()
        ' Timer2 calls this for seconds 1 to 9, the rollover branch calls it when the seconds
        ' return to 0, and Button3 calls it on reset.
        PictureBox28.Show()
        PictureBox27.Show()
        PictureBox26.Show()
        PictureBox24.Show()
        PictureBox25.Show()
        PictureBox23.Show()
        PictureBox22.Hide()
    End Sub
    Private Sub DrawSecondsTens1()
        PictureBox28.Show()
        PictureBox27.Show()
        PictureBox26.Hide()
        PictureBox24.Hide()
        PictureBox25.Hide()
        PictureBox23.Hide()
        PictureBox22.Hide()
    End Sub
    Private Sub DrawSecondsTens2()
        ' A 2 lights 23, 27, 22, 25 and 26, making 27 the upper right and 25 the lower left. So 28
        ' is the lower right and 24 the upper left.
        PictureBox23.Show()
        PictureBox27.Show()
        PictureBox22.Show()
        PictureBox25.Show()
        PictureBox26.Show()
        PictureBox28.Hide()
        PictureBox24.Hide()
    End Sub
    Private Sub DrawSecondsTens3()
        PictureBox23.Show()
        PictureBox27.Show()
        PictureBox28.Show()
        PictureBox26.Show()
        PictureBox22.Show()
        PictureBox24.Hide()
        PictureBox25.Hide()
    End Sub
    Private Sub DrawSecondsTens4()
        PictureBox24.Show()
        PictureBox27.Show()
        PictureBox28.Show()
        PictureBox22.Show()
        PictureBox26.Hide()
        PictureBox25.Hide()
        PictureBox23.Hide()
    End Sub
    ''' <summary>
    ''' Because Label2 never passes 59 on the drawing path, 5 is the highest tens digit this display
    ''' ever needs.
    ''' </summary>
    Private Sub DrawSecondsTens5()
        PictureBox23.Show()
        PictureBox22.Show()
        PictureBox26.Show()
        PictureBox24.Show()
        PictureBox28.Show()
        PictureBox27.Hide()
        PictureBox25.Hide()
    End Sub
    ''' <summary>
    ''' The DrawMinutesUnits routines use PictureBox37 top, 41 and 42 right, 40 bottom,
    ''' 38 and 39 left, 36 middle.
    ''' </summary>
    Private Sub DrawMinutesUnits0()
        ' The rollover branch calls this when the minute count ends in 0, and Button3 calls it on
        ' reset. Only the middle segment, PictureBox36, is hidden.
        PictureBox42.Show()
        PictureBox41.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox39.Show()
        PictureBox37.Show()
        PictureBox36.Hide()
    End Sub
    Private Sub DrawMinutesUnits1()
        PictureBox42.Show()
        PictureBox41.Show()
        PictureBox40.Hide()
        PictureBox38.Hide()
        PictureBox39.Hide()
        PictureBox37.Hide()
        PictureBox36.Hide()
    End Sub
    Private Sub DrawMinutesUnits2()
        ' A 2 lights 37, 41, 36, 39 and 40, making 41 the upper right and 39 the lower left. So 42
        ' is the lower right and 38 the upper left.
        PictureBox37.Show()
        PictureBox41.Show()
        PictureBox36.Show()
        PictureBox39.Show()
        PictureBox40.Show()
        PictureBox42.Hide()
        PictureBox38.Hide()
    End Sub
    Private Sub DrawMinutesUnits3()
        PictureBox37.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox40.Show()
        PictureBox36.Show()
        PictureBox38.Hide()
        PictureBox39.Hide()
    End Sub
    Private Sub DrawMinutesUnits4()
        PictureBox38.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox36.Show()
        PictureBox40.Hide()
        PictureBox39.Hide()
        PictureBox37.Hide()
    End Sub
    Private Sub DrawMinutesUnits5()
        PictureBox37.Show()
        PictureBox36.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox42.Show()
        PictureBox41.Hide()
        PictureBox39.Hide()
    End Sub
    Private Sub DrawMinutesUnits6()
        PictureBox37.Show()
        PictureBox36.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox39.Show()
        PictureBox42.Show()
        PictureBox41.Hide()
    End Sub
    Private Sub DrawMinutesUnits7()
        PictureBox37.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox36.Hide()
        PictureBox40.Hide()
        PictureBox38.Hide()
        PictureBox39.Hide()
    End Sub
    Private Sub DrawMinutesUnits8()
        PictureBox42.Show()
        PictureBox41.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox39.Show()
        PictureBox37.Show()
        PictureBox36.Show()
    End Sub
    Private Sub DrawMinutesUnits9()
        PictureBox37.Show()
        PictureBox36.Show()
        PictureBox38.Show()
        PictureBox40.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox39.Hide()
    End Sub
    ''' <summary>
    ''' The DrawMinutesTens routines use PictureBox30 top, 34 and 35 right, 33 bottom,
    ''' 31 and 32 left, 29 middle.
    ''' </summary>
    Private Sub DrawMinutesTens0()
        ' This shows the minutes tens digit for counts 0 to 9, and Button3 calls it on reset.
        PictureBox35.Show()
        PictureBox34.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox32.Show()
        PictureBox30.Show()
        PictureBox29.Hide()
    End Sub
    Private Sub DrawMinutesTens1()
        PictureBox35.Show()
        PictureBox34.Show()
        PictureBox33.Hide()
        PictureBox31.Hide()
        PictureBox32.Hide()
        PictureBox30.Hide()
        PictureBox29.Hide()
    End Sub
    Private Sub DrawMinutesTens2()
        ' A 2 lights 30, 34, 29, 32 and 33, making 34 the upper right and 32 the lower left. So 35
        ' is the lower right and 31 the upper left.
        PictureBox30.Show()
        PictureBox34.Show()
        PictureBox29.Show()
        PictureBox32.Show()
        PictureBox33.Show()
        PictureBox35.Hide()
        PictureBox31.Hide()
    End Sub
    Private Sub DrawMinutesTens3()
        PictureBox30.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox33.Show()
        PictureBox29.Show()
        PictureBox31.Hide()
        PictureBox32.Hide()
    End Sub
    Private Sub DrawMinutesTens4()
        PictureBox31.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox29.Show()
        PictureBox33.Hide()
        PictureBox32.Hide()
        PictureBox30.Hide()
    End Sub
    Private Sub DrawMinutesTens5()
        PictureBox30.Show()
        PictureBox29.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox35.Show()
        PictureBox34.Hide()
        PictureBox32.Hide()
    End Sub
    Private Sub DrawMinutesTens6()
        PictureBox30.Show()
        PictureBox29.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox32.Show()
        PictureBox35.Show()
        PictureBox34.Hide()
    End Sub
    Private Sub DrawMinutesTens7()
        PictureBox30.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox29.Hide()
        PictureBox33.Hide()
        PictureBox31.Hide()
        PictureBox32.Hide()
    End Sub
    Private Sub DrawMinutesTens8()
        PictureBox35.Show()
        PictureBox34.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox32.Show()
        PictureBox30.Show()
        PictureBox29.Show()
    End Sub
    Private Sub DrawMinutesTens9()
        PictureBox30.Show()
        PictureBox29.Show()
        PictureBox31.Show()
        PictureBox33.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox32.Hide()
    End Sub

    ''' <summary>
    ''' Both timers resume from whatever Label2 and Label3 hold, which is why the caption changes to
    ''' Continue. Button3 sets it back to Start.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Start()
        Timer2.Start()
        ' While the stopwatch runs, Button1 is disabled and pause and reset are enabled, so the
        ' only next steps are Button2 or Button3.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        Button1.Text = "Continue"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pausing zeroes only the hundredths count; seconds and minutes stay in Label2 and Label3
        ' for Button1 to continue from. The hundredths digits keep their last drawing until Timer1
        ' ticks again.
        Label1.Text = 0
        Timer1.Stop()
        Timer2.Stop()
        Button1.Enabled = True
        ' Button3 is left enabled, so a paused run can still be reset.
        Button2.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' All three counts are zeroed and both timers stopped. Nothing redraws the digits while
        ' the timers are stopped, so each of the six displays is set to 0 here directly.
        Label1.Text = 0
        Label2.Text = 0
        Label3.Text = 0
        Timer1.Stop()
        Timer2.Stop()
        Call DrawHundredthsUnits0()
        Call DrawHundredthsTens0()
        Call DrawSecondsUnits0()
        Call DrawSecondsTens0()
        Call DrawMinutesUnits0()
        Call DrawMinutesTens0()
        ' With Button2 and Button3 both disabled, only Button1 can follow, and it starts a fresh
        ' run from zero.
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
        Button1.Text = "Start"
    End Sub

    ''' <summary>
    ''' End halts the program at once instead of closing the form.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Label4 supplies the message text. Adding MsgBoxRight and MsgBoxRtlReading to Information
        ' in one style value right-aligns the text and uses right-to-left reading order.
        MsgBox(Label4.Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "...About me")
    End Sub
End Class
