' Runs a cycle of five spoken prompts, each followed by a beep and a countdown. Button1 or
' PictureBox1 plays prompt 1 and starts Timer1, whose single tick hides Label1, beeps and starts
' Timertime, which counts Label2 down to 0. At zero the counter in TextBox1 goes up, the next
' prompt plays and Timer1 starts again, until the counter reaches 6 and Normal resets everything.
' All state is kept in control text: Button1's caption is the mode, Label2 holds the countdown and
' TextBox1 the prompt number.
Imports System
Imports System.Media
Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The caption picks the action, so a caption other than "Start" or "Stop" makes the click
        ' do nothing.
        If Button1.Text = "Stop" Then
            Call Normal()
        ElseIf Button1.Text = "Start" Then
            Label1.Visible = True

            My.Computer.Audio.Play(My.Resources.S2_PC_SELECTION_1_LINE_1, AudioPlayMode.Background)

            Timer1.Enabled = True

            Button1.Text = "Stop"
            PictureBox2.Visible = True

        End If
    End Sub
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Label1.Visible = False
        Timertime.Enabled = True

        Label2.Visible = True
        ' Stopping Timer1 here makes it fire once per prompt, and Timertime_Tick starts it again
        ' for the next one.
        Timer1.Stop()
        My.Computer.Audio.Play(My.Resources.beep_10, AudioPlayMode.Background)

    End Sub

    Private Sub Timertime_Tick(sender As System.Object, e As System.EventArgs) Handles Timertime.Tick
        ' The text is converted to a number and back implicitly, so from 20 it takes twenty ticks
        ' to reach 0.
        Label2.Text = Label2.Text - 1
        If Label2.Text = 0 Then
            Label2.Visible = False
            Label2.Text = 20
            Timertime.Stop()
            ' Example: after prompt 5 the counter goes from 5 to 6, no prompt branch matches, and
            ' the last branch calls Normal.
            TextBox1.Text = TextBox1.Text + 1
            Label1.Visible = True
            If TextBox1.Text = 2 Then
                My.Computer.Audio.Play(My.Resources.S2_PC_SELECTION_1_LINE_2, AudioPlayMode.Background)

                Timer1.Start()
            ElseIf TextBox1.Text = 3 Then
                My.Computer.Audio.Play(My.Resources.S2_PC_SELECTION_1_LINE_3, AudioPlayMode.Background)

                Timer1.Start()
            ElseIf TextBox1.Text = 4 Then
                My.Computer.Audio.Play(My.Resources.S2_PC_SELECTION_1_LINE_4, AudioPlayMode.Background)

                Timer1.Start()
            ElseIf TextBox1.Text = 5 Then
                My.Computer.Audio.Play(My.Resources.S2_PC_SELECTION_1_LINE_5, AudioPlayMode.Background)

                Timer1.Start()
            ElseIf TextBox1.Text = 6 Then
                Call Normal()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops both timers and the audio, hides the status labels, puts the countdown back at 20 and
    ''' resets the counter to 1, so Start begins again from prompt 1 with a full answer window.
    ''' </summary>
    Private Sub Normal()
        Timer1.Enabled = False
        Timertime.Enabled = False
        My.Computer.Audio.Stop()
        Label1.Visible = False

        Label2.Visible = False
        Label2.Text = 20
        Button1.Text = "Start"
        TextBox1.Text = 1
        PictureBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Unlike Normal, this leaves the audio playing and leaves Label2's count and PictureBox2's
    ''' visibility unchanged, and it disables itself after one tick.
    ''' </summary>
    Private Sub timerstop_Tick(sender As System.Object, e As System.EventArgs) Handles timerstop.Tick

        Timer1.Enabled = False
        Timertime.Enabled = False

        Label1.Visible = False
        Label2.Visible = False
        Button1.Text = "Start"
        TextBox1.Text = 1
        timerstop.Stop()

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' This only starts a cycle and never stops one; PictureBox2 does the stopping.
        If Button1.Text = "Start" Then
            Label1.Visible = True

            My.Computer.Audio.Play(My.Resources.S2_PC_SELECTION_1_LINE_1, AudioPlayMode.Background)

            Timer1.Enabled = True

            Button1.Text = "Stop"
            PictureBox2.Visible = True

        End If
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Call Normal()
    End Sub
End Class
