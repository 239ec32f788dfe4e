''' <summary>
''' Runs a stopwatch whose only state is the text of three labels. Each timer tick adds one to the
''' seconds label, carries into minutes at 60 and into hours at 60 minutes, and plays a ticking
''' sound on each carry. Start turns the timer on, plays the sound and disables itself; Stop halts
''' the timer and enables Start again. Reset writes "00" to all three labels and leaves the timer as
''' it is. Menu items show help text, open a web page, or recolour the form background or the label
''' text.
''' </summary>
Public Class Form1

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' The label text is converted to a number, incremented and written back, so each label
        ' must always hold numeric text.
        secondlabel.Text = secondlabel.Text + 1
        If secondlabel.Text = "60" Then
            Minutelabel.Text = Minutelabel.Text + 1
            secondlabel.Text = 0
            My.Computer.Audio.Play(My.Resources.clock_ticking_3, AudioPlayMode.Background)
        End If

        ' This is checked on every tick, not just after a minute carry. At 0:59:59 the next tick
        ' sets seconds to 0 and minutes to 60, and this block then adds one hour and sets minutes
        ' to 0.
        If Minutelabel.Text = 60 Then
            Hourlabel.Text = Hourlabel.Text + 1
            Minutelabel.Text = 0

            My.Computer.Audio.Play(My.Resources.clock_ticking_3, AudioPlayMode.Background)


        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Timer1.Enabled = True
        Timer1.Start()

        My.Computer.Audio.Play(My.Resources.clock_ticking_3, AudioPlayMode.Background)

        ' Start stays disabled while the timer runs, so a second click cannot restart it or replay
        ' the sound.
        If Timer1.Enabled = True Then
            Button1.Enabled = False

        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Timer1.Stop()
        ' Stop has just cleared Enabled, so this branch always runs.
        If Timer1.Enabled = False Then
            Button1.Enabled = True
        End If
        Exit Sub
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' The timer keeps running if it was started, so counting goes on from zero.
        secondlabel.Text = "00"
        Minutelabel.Text = "00"
        Hourlabel.Text = "00"


    End Sub

    Private Sub ModificaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModificaToolStripMenuItem.Click


    End Sub

    Private Sub ComeFunzionaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComeFunzionaToolStripMenuItem.Click
        MsgBox("Start=Avvia il cronometro ; Stop=Ferma il cronometro ; Azzera=Azzera il cronometro")
        Exit Sub
    End Sub

    Private Sub ComeCreareQuestoProgrammaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComeCreareQuestoProgrammaToolStripMenuItem.Click
        MsgBox("Un Form con tre Label (ore, minuti, secondi), i Button Start, Stop e Azzera e un Timer con Interval 1000: ogni Tick aggiunge un secondo, a 60 secondi un minuto e a 60 minuti un'ora")
    End Sub

    Private Sub ProgrammatoDaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ProgrammatoDaToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/user/welvevel") ' apre il canale YouTube
        MsgBox("Questo era il mio canale YT", MsgBoxStyle.MsgBoxRtlReading)

    End Sub

    Private Sub ColoreDiSfondoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColoreDiSfondoToolStripMenuItem.Click
        Dim SfondoColore As New ColorDialog

        ' Only an OK result changes the colour; cancelling keeps the current one.
        If SfondoColore.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.BackColor = SfondoColore.Color
        End If
    End Sub

    Private Sub ColoreDeiTestiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ColoreDeiTestiToolStripMenuItem.Click
        Dim TestoColore As New ColorDialog

        If TestoColore.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The one chosen colour goes to the three counters and to two other labels.
            Hourlabel.ForeColor = TestoColore.Color
            Minutelabel.ForeColor = TestoColore.Color
            secondlabel.ForeColor = TestoColore.Color
            Label4.ForeColor = TestoColore.Color
            Label6.ForeColor = TestoColore.Color
        End If


    End Sub
End Class
