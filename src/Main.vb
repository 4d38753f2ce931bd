Public Class Main
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Draws 0 on the seconds units digit. The ss routines use PictureBox16 for the top, 20 and 21
    ''' for the right, 19 for the bottom, 17 and 18 for the left and 15 for the middle. Each routine
    ''' sets all seven, so no segment of the previous digit stays lit.
    ''' </summary>
    Private Sub ss0()
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox17.Show()
        PictureBox18.Show()
        PictureBox19.Show()
        PictureBox21.Show()
        PictureBox15.Hide()
    End Sub
    ''' <summary>
    ''' The s routines draw the hundredths units digit: PictureBox6 top, 2 and 1 right, 3 bottom, 4
    ''' and 5 left, 7 middle. Each sets all seven segments.
    ''' </summary>
    Private Sub s1()
        PictureBox1.Show()
        PictureBox2.Show()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Hide()
    End Sub
    Private Sub s2()
        PictureBox6.Show()
        PictureBox2.Show()
        PictureBox7.Show()
        PictureBox5.Show()
        PictureBox3.Show()
        PictureBox1.Hide()
        PictureBox4.Hide()
    End Sub
    Private Sub s3()
        PictureBox6.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox3.Show()
        PictureBox7.Show()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
    Private Sub s4()
        PictureBox4.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox7.Show()
        PictureBox3.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
    End Sub
    Private Sub s5()
        PictureBox6.Show()
        PictureBox7.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox1.Show()
        PictureBox2.Hide()
        PictureBox5.Hide()
    End Sub
    Private Sub s6()
        PictureBox6.Show()
        PictureBox7.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox5.Show()
        PictureBox1.Show()
        PictureBox2.Hide()
    End Sub
    Private Sub s7()
        PictureBox6.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox7.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
    Private Sub s8()
        PictureBox1.Show()
        PictureBox2.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox5.Show()
        PictureBox6.Show()
        PictureBox7.Show()
    End Sub
    Private Sub s9()
        PictureBox6.Show()
        PictureBox7.Show()
        PictureBox4.Show()
        PictureBox3.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox5.Hide()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Label1 is a hidden label used as the hundredths counter, and Timer1 ticks every 10 ms.
        ' Val reads the text as a number, so the designer text "Label1" counts as 0 and the first
        ' tick gives 1.
        Label1.Text = Val(Label1.Text) + 1
        If Val(Label1.Text) Mod 10 = 0 Then
            Call s0()
        ElseIf Val(Label1.Text) Mod 10 = 1 Then
            Call s1()
        ElseIf Val(Label1.Text) Mod 10 = 2 Then
            Call s2()
        ElseIf Val(Label1.Text) Mod 10 = 3 Then
            Call s3()
        ElseIf Val(Label1.Text) Mod 10 = 4 Then
            Call s4()
        ElseIf Val(Label1.Text) Mod 10 = 5 Then
            Call s5()
        ElseIf Val(Label1.Text) Mod 10 = 6 Then
            Call s6()
        ElseIf Val(Label1.Text) Mod 10 = 7 Then
            Call s7()
        ElseIf Val(Label1.Text) Mod 10 = 8 Then
            Call s8()
        ElseIf Val(Label1.Text) Mod 10 = 9 Then
            Call s9()
        End If
        ' Label1 \ 10 is the tens digit of the hundredths. For example, 47 \ 10 = 4 and 47 Mod 10
        ' = 7. At 100 or more no case matches and the tens digit is left as it was. Timer2 resets
        ' Label1 to 0 on every tick.
        Select Case Val(Label1.Text) \ 10
            Case 0 : Call m0()
            Case 1 : Call m1()
            Case 2 : Call m2()
            Case 3 : Call m3()
            Case 4 : Call m4()
            Case 5 : Call m5()
            Case 6 : Call m6()
            Case 7 : Call m7()
            Case 8 : Call m8()
            Case 9 : Call m9()
        End Select
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Label2 holds whole seconds. A tick adds one while it is 58 or less, so it reaches 59.
        ' The next tick takes the other branch, which writes 0 and carries into the minutes.
        ' Example: 58 becomes 59 and shows 5 and 9; on the next tick 59 becomes 0 and Label3 goes
        ' from 0 to 1.
        If Val(Label2.Text) <= 58 Then
            ' Each new second restarts the hundredths count from 0. Only Timer1 redraws the
            ' hundredths digits, so they show the old value until its next tick.
            Label1.Text = 0
            Label2.Text = Val(Label2.Text) + 1
            If Val(Label2.Text) Mod 10 = 0 Then
                Call ss0()
            ElseIf Val(Label2.Text) Mod 10 = 1 Then
                Call ss1()
            ElseIf Val(Label2.Text) Mod 10 = 2 Then
                Call ss2()
            ElseIf Val(Label2.Text) Mod 10 = 3 Then
                Call ss3()
            ElseIf Val(Label2.Text) Mod 10 = 4 Then
                Call ss4()
            ElseIf Val(Label2.Text) Mod 10 = 5 Then
                Call ss5()
            ElseIf Val(Label2.Text) Mod 10 = 6 Then
                Call ss6()
            ElseIf Val(Label2.Text) Mod 10 = 7 Then
                Call ss7()
            ElseIf Val(Label2.Text) Mod 10 = 8 Then
                Call ss8()
            ElseIf Val(Label2.Text) Mod 10 = 9 Then
                Call ss9()
            End If
            ' Only 0 to 5 are needed because Label2 is at most 59 here.
            Select Case Val(Label2.Text) \ 10
                Case 0 : Call mm0()
                Case 1 : Call mm1()
                Case 2 : Call mm2()
                Case 3 : Call mm3()
                Case 4 : Call mm4()
                Case 5 : Call mm5()
            End Select
        ElseIf Val(Label2.Text) > 58 Then
            ' This branch draws 0 on both seconds digits directly,
            ' because the digit calls below only follow Label3.
            Label1.Text = 0
            Label2.Text = 0
            Label3.Text = Val(Label3.Text) + 1
            Call ss0()
            Call mm0()
            ' Stopping and starting Timer2 makes its next tick come a full interval from here.
            Call Timer2.Stop()
            Call Timer2.Start()
            If Val(Label3.Text) Mod 10 = 0 Then
                Call sss0()
            ElseIf Val(Label3.Text) Mod 10 = 1 Then
                Call sss1()
            ElseIf Val(Label3.Text) Mod 10 = 2 Then
                Call sss2()
            ElseIf Val(Label3.Text) Mod 10 = 3 Then
                Call sss3()
            ElseIf Val(Label3.Text) Mod 10 = 4 Then
                Call sss4()
            ElseIf Val(Label3.Text) Mod 10 = 5 Then
                Call sss5()
            ElseIf Val(Label3.Text) Mod 10 = 6 Then
                Call sss6()
            ElseIf Val(Label3.Text) Mod 10 = 7 Then
                Call sss7()
            ElseIf Val(Label3.Text) Mod 10 = 8 Then
                Call sss8()
            ElseIf Val(Label3.Text) Mod 10 = 9 Then
                Call sss9()
            End If
            Select Case Val(Label3.Text) \ 10
                Case 0 : Call mmm0()
                Case 1 : Call mmm1()
                Case 2 : Call mmm2()
                Case 3 : Call mmm3()
                Case 4 : Call mmm4()
                Case 5 : Call mmm5()
                Case 6 : Call mmm6()
                Case 7 : Call mmm7()
                Case 8 : Call mmm8()
                Case 9 : Call mmm9()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The m routines draw the hundredths tens digit: PictureBox9 top, 13 and 14 right, 12 bottom,
    ''' 10 and 11 left, 8 middle.
    ''' </summary>
    Private Sub m0()
        PictureBox14.Show()
        PictureBox13.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox11.Show()
        PictureBox9.Show()
        PictureBox8.Hide()
    End Sub
    Private Sub m1()
        PictureBox14.Show()
        PictureBox13.Show()
        PictureBox12.Hide()
        PictureBox10.Hide()
        PictureBox11.Hide()
        PictureBox9.Hide()
        PictureBox8.Hide()
    End Sub
    Private Sub m2()
        PictureBox9.Show()
        PictureBox13.Show()
        PictureBox8.Show()
        PictureBox11.Show()
        PictureBox12.Show()
        PictureBox14.Hide()
        PictureBox10.Hide()
    End Sub
    Private Sub m3()
        PictureBox9.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox12.Show()
        PictureBox8.Show()
        PictureBox10.Hide()
        PictureBox11.Hide()
    End Sub
    Private Sub m4()
        PictureBox10.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox8.Show()
        PictureBox12.Hide()
        PictureBox11.Hide()
        PictureBox9.Hide()
    End Sub
    Private Sub m5()
        PictureBox9.Show()
        PictureBox8.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox14.Show()
        PictureBox13.Hide()
        PictureBox11.Hide()
    End Sub
    Private Sub m6()
        PictureBox9.Show()
        PictureBox8.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox11.Show()
        PictureBox14.Show()
        PictureBox13.Hide()
    End Sub
    Private Sub m7()
        PictureBox9.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox8.Hide()
        PictureBox12.Hide()
        PictureBox10.Hide()
        PictureBox11.Hide()
    End Sub
    Private Sub m8()
        PictureBox14.Show()
        PictureBox13.Show()
        PictureBox12.Show()
        PictureBox10.Show()
        PictureBox11.Show()
        PictureBox9.Show()
        PictureBox8.Show()
    End Sub
    Private Sub m9()
        PictureBox9.Show()
        PictureBox8.Show()
        PictureBox10.Show()
        PictureBox12.Show()
        PictureBox13.Show()
        PictureBox14.Show()
        PictureBox11.Hide()
    End Sub
    Private Sub s0()
        PictureBox6.Show()
        PictureBox5.Show()
        PictureBox4.Show()
        PictureBox3.Show()
        PictureBox2.Show()
        PictureBox1.Show()
        PictureBox7.Hide()
    End Sub
    Private Sub ss1()
        PictureBox21.Show()
        PictureBox20.Show()
        PictureBox19.Hide()
        PictureBox17.Hide()
        PictureBox18.Hide()
        PictureBox16.Hide()
        PictureBox15.Hide()
    End Sub
    Private Sub ss2()
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox15.Show()
        PictureBox18.Show()
        PictureBox19.Show()
        PictureBox21.Hide()
        PictureBox17.Hide()
    End Sub
    Private Sub ss3()
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox19.Show()
        PictureBox15.Show()
        PictureBox17.Hide()
        PictureBox18.Hide()
    End Sub
    Private Sub ss4()
        PictureBox17.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox15.Show()
        PictureBox19.Hide()
        PictureBox18.Hide()
        PictureBox16.Hide()
    End Sub
    Private Sub ss5()
        PictureBox16.Show()
        PictureBox15.Show()
        PictureBox19.Show()
        PictureBox17.Show()
        PictureBox21.Show()
        PictureBox20.Hide()
        PictureBox18.Hide()
    End Sub
    Private Sub ss6()
        PictureBox16.Show()
        PictureBox15.Show()
        PictureBox19.Show()
        PictureBox17.Show()
        PictureBox18.Show()
        PictureBox21.Show()
        PictureBox20.Hide()
    End Sub
    Private Sub ss7()
        PictureBox16.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox15.Hide()
        PictureBox19.Hide()
        PictureBox17.Hide()
        PictureBox18.Hide()
    End Sub
    Private Sub ss8()
        PictureBox21.Show()
        PictureBox20.Show()
        PictureBox19.Show()
        PictureBox17.Show()
        PictureBox18.Show()
        PictureBox16.Show()
        PictureBox15.Show()
    End Sub
    Private Sub ss9()
        PictureBox16.Show()
        PictureBox15.Show()
        PictureBox17.Show()
        PictureBox19.Show()
        PictureBox20.Show()
        PictureBox21.Show()
        PictureBox18.Hide()
    End Sub
    ''' <summary>
    ''' The mm routines draw the seconds tens digit: PictureBox23 top, 27 and 28 right, 26 bottom,
    ''' 24 and 25 left, 22 middle. Only 0 to 5 exist.
    ''' </summary>
    Private Sub mm0()
        PictureBox28.Show()
        PictureBox27.Show()
        PictureBox26.Show()
        PictureBox24.Show()
        PictureBox25.Show()
        PictureBox23.Show()
        PictureBox22.Hide()
    End Sub
    Private Sub mm1()
        PictureBox28.Show()
        PictureBox27.Show()
        PictureBox26.Hide()
        PictureBox24.Hide()
        PictureBox25.Hide()
        PictureBox23.Hide()
        PictureBox22.Hide()
    End Sub
    Private Sub mm2()
        PictureBox23.Show()
        PictureBox27.Show()
        PictureBox22.Show()
        PictureBox25.Show()
        PictureBox26.Show()
        PictureBox28.Hide()
        PictureBox24.Hide()
    End Sub
    Private Sub mm3()
        PictureBox23.Show()
        PictureBox27.Show()
        PictureBox28.Show()
        PictureBox26.Show()
        PictureBox22.Show()
        PictureBox24.Hide()
        PictureBox25.Hide()
    End Sub
    Private Sub mm4()
        PictureBox24.Show()
        PictureBox27.Show()
        PictureBox28.Show()
        PictureBox22.Show()
        PictureBox26.Hide()
        PictureBox25.Hide()
        PictureBox23.Hide()
    End Sub
    Private Sub mm5()
        PictureBox23.Show()
        PictureBox22.Show()
        PictureBox26.Show()
        PictureBox24.Show()
        PictureBox28.Show()
        PictureBox27.Hide()
        PictureBox25.Hide()
    End Sub
    ''' <summary>
    ''' The sss routines draw the minutes units digit: PictureBox37 top, 41 and 42 right, 40 bottom,
    ''' 38 and 39 left, 36 middle.
    ''' </summary>
    Private Sub sss0()
        PictureBox42.Show()
        PictureBox41.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox39.Show()
        PictureBox37.Show()
        PictureBox36.Hide()
    End Sub
    Private Sub sss1()
        PictureBox42.Show()
        PictureBox41.Show()
        PictureBox40.Hide()
        PictureBox38.Hide()
        PictureBox39.Hide()
        PictureBox37.Hide()
        PictureBox36.Hide()
    End Sub
    Private Sub sss2()
        PictureBox37.Show()
        PictureBox41.Show()
        PictureBox36.Show()
        PictureBox39.Show()
        PictureBox40.Show()
        PictureBox42.Hide()
        PictureBox38.Hide()
    End Sub
    Private Sub sss3()
        PictureBox37.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox40.Show()
        PictureBox36.Show()
        PictureBox38.Hide()
        PictureBox39.Hide()
    End Sub
    Private Sub sss4()
        PictureBox38.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox36.Show()
        PictureBox40.Hide()
        PictureBox39.Hide()
        PictureBox37.Hide()
    End Sub
    Private Sub sss5()
        PictureBox37.Show()
        PictureBox36.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox42.Show()
        PictureBox41.Hide()
        PictureBox39.Hide()
    End Sub
    Private Sub sss6()
        PictureBox37.Show()
        PictureBox36.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox39.Show()
        PictureBox42.Show()
        PictureBox41.Hide()
    End Sub
    Private Sub sss7()
        PictureBox37.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox36.Hide()
        PictureBox40.Hide()
        PictureBox38.Hide()
        PictureBox39.Hide()
    End Sub
    Private Sub sss8()
        PictureBox42.Show()
        PictureBox41.Show()
        PictureBox40.Show()
        PictureBox38.Show()
        PictureBox39.Show()
        PictureBox37.Show()
        PictureBox36.Show()
    End Sub
    Private Sub sss9()
        PictureBox37.Show()
        PictureBox36.Show()
        PictureBox38.Show()
        PictureBox40.Show()
        PictureBox41.Show()
        PictureBox42.Show()
        PictureBox39.Hide()
    End Sub
    ''' <summary>
    ''' The mmm routines draw the minutes tens digit: PictureBox30 top, 34 and 35 right, 33 bottom,
    ''' 31 and 32 left, 29 middle.
    ''' </summary>
    Private Sub mmm0()
        PictureBox35.Show()
        PictureBox34.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox32.Show()
        PictureBox30.Show()
        PictureBox29.Hide()
    End Sub
    Private Sub mmm1()
        PictureBox35.Show()
        PictureBox34.Show()
        PictureBox33.Hide()
        PictureBox31.Hide()
        PictureBox32.Hide()
        PictureBox30.Hide()
        PictureBox29.Hide()
    End Sub
    Private Sub mmm2()
        PictureBox30.Show()
        PictureBox34.Show()
        PictureBox29.Show()
        PictureBox32.Show()
        PictureBox33.Show()
        PictureBox35.Hide()
        PictureBox31.Hide()
    End Sub
    Private Sub mmm3()
        PictureBox30.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox33.Show()
        PictureBox29.Show()
        PictureBox31.Hide()
        PictureBox32.Hide()
    End Sub
    Private Sub mmm4()
        PictureBox31.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox29.Show()
        PictureBox33.Hide()
        PictureBox32.Hide()
        PictureBox30.Hide()
    End Sub
    Private Sub mmm5()
        PictureBox30.Show()
        PictureBox29.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox35.Show()
        PictureBox34.Hide()
        PictureBox32.Hide()
    End Sub
    Private Sub mmm6()
        PictureBox30.Show()
        PictureBox29.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox32.Show()
        PictureBox35.Show()
        PictureBox34.Hide()
    End Sub
    Private Sub mmm7()
        PictureBox30.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox29.Hide()
        PictureBox33.Hide()
        PictureBox31.Hide()
        PictureBox32.Hide()
    End Sub
    Private Sub mmm8()
        PictureBox35.Show()
        PictureBox34.Show()
        PictureBox33.Show()
        PictureBox31.Show()
        PictureBox32.Show()
        PictureBox30.Show()
        PictureBox29.Show()
    End Sub
    Private Sub mmm9()
        PictureBox30.Show()
        PictureBox29.Show()
        PictureBox31.Show()
        PictureBox33.Show()
        PictureBox34.Show()
        PictureBox35.Show()
        PictureBox32.Hide()
    End Sub

    ''' <summary>
    ''' This button serves as both Start and Continue. Starting the timers again begins a fresh
    ''' interval for each, and counting resumes from the values left in Label1, Label2 and Label3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Start()
        Timer2.Start()
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        ' The caption stays "Continue" after Pause and goes back to "Start" only on Stop.
        Button1.Text = "Continue"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pause drops the hundredths count but keeps seconds and minutes. Continue then resumes
        ' from the last whole second, while the digits keep showing the paused value until the
        ' next tick.
        Label1.Text = 0
        Timer1.Stop()
        Timer2.Stop()
        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    ''' <summary>
    ''' Digits are redrawn only on timer ticks, so Stop draws 0 on all six digits as well as
    ''' clearing the three counters.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label1.Text = 0
        Label2.Text = 0
        Label3.Text = 0
        Timer1.Stop()
        Timer2.Stop()
        Call s0()
        Call m0()
        Call ss0()
        Call mm0()
        Call sss0()
        Call mmm0()
        Button1.Enabled = True
        Button2.Enabled = False
        ' Pause and Stop stay disabled until the next Start, so neither can run on an idle
        ' display.
        Button3.Enabled = False
        Button1.Text = "Start"
    End Sub

    ''' <summary>
    ''' End stops the program at once, and FormClosing and FormClosed are not raised. The form has
    ''' no control box, so this button is the way to close it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Label4 is hidden and only stores this text. MsgBoxRight and MsgBoxRtlReading right-align
        ' the text and show it right to left, matching Label4's RightToLeft setting.
        MsgBox(Label4.Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "...About me")
    End Sub
End Class
