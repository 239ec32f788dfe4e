Imports System.Reflection
Imports Xunit

''' <summary>
''' Each test builds its own Form1, drives it through its public controls and pumps the message loop
''' itself, so no test depends on another's state.
''' </summary>
Public Class Form1Tests

    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        ' Showing the form makes its controls visible, which Button.PerformClick needs before it
        ' raises Click.
        form.Show()
        Return form
    End Function

    ' Raises Timer1's Tick as the timer itself does, so the form's Handles clause runs.
    Private Shared Sub Tick(form As Form1)
        ' OnTick is protected, so reflection is the only way to call it; it raises Tick at once,
        ' even while the timer is stopped, so each call advances the count by exactly one step.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
    End Sub

    ' Runs the message loop until the condition holds or the time is up.
    Private Shared Function Within(milliseconds As Integer, condition As Func(Of Boolean)) As Boolean
        Dim clock = Diagnostics.Stopwatch.StartNew()
        ' DoEvents dispatches pending messages, including the Forms timer's ticks, so the form can
        ' update while the test waits; the 20 ms sleep keeps the loop from spinning.
        Do Until condition() OrElse clock.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' The condition is checked once more here, so a change that lands during the last sleep
        ' still counts as success.
        Return condition()
    End Function

    ' Clicks the item and answers the modal window it opens with the given result; returns whether one opened.
    Private Shared Function AnswerDialog(item As ToolStripMenuItem, answer As DialogResult) As Boolean
        Dim opened = False
        ' A modal dialog runs its own message loop, which keeps dispatching this timer's Tick, so
        ' the handler can answer the dialog while PerformClick is still blocked.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    ' The snapshot is needed because setting DialogResult closes a
                                    ' modal form, which changes OpenForms during the loop.
                                    For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf open IsNot Form1 Then
                                            opened = True
                                            open.DialogResult = answer
                                        End If
                                    Next
                                End Sub
        closer.Start()
        item.PerformClick()
        ' This runs only after PerformClick returns, that is, once the modal window has closed.
        closer.Dispose()
        Return opened
    End Function

    <Fact>
    Public Sub ProgramStartsWithCronometroWindowAtZero()
        Dim seen As String = Nothing
        Dim closer As New Timer With {.Interval = 500}
        AddHandler closer.Tick, Sub()
                                    ' The timer stops itself first, so the text is read and the
                                    ' forms are closed only once.
                                    closer.Stop()
                                    For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
                                        Dim main = TryCast(open, Form1)
                                        If main IsNot Nothing Then seen = String.Join(" ", main.Text, main.Hourlabel.Text, main.Minutelabel.Text, main.secondlabel.Text,
                                                                                      main.Button1.Text, main.Button2.Text, main.Button3.Text, main.OpzioniToolStripMenuItem.Text)
                                        open.Close()
                                    Next
                                End Sub
        closer.Start()
        ' The program's own entry point runs here and blocks until the handler above closes its
        ' windows.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.Equal("Cronometro 00 00 00 Start Stop Azzera Opzioni", seen)
    End Sub

    <Fact>
    Public Sub StartRunsTimerAndCountsSeconds()
        Using form = Shown()
            form.Button1.PerformClick()
            Assert.True(form.Timer1.Enabled)
            Assert.False(form.Button1.Enabled)
            ' The tick sound resource must start with the RIFF header of a WAV container.
            Assert.StartsWith("RIFF", New IO.StreamReader(My.Resources.clock_ticking_3).ReadToEnd())
            ' After a tick the seconds show unpadded digits, as "1", while a fresh form shows
            ' "00".
            Assert.True(Within(2500, Function() form.secondlabel.Text = "1"))
            ' The timer is stopped here so it doesn't tick after Using disposes the form.
            form.Timer1.Stop()
        End Using
    End Sub

    <Fact>
    Public Sub SecondsAndMinutesCarryAtSixty()
        Using form = Shown()
            form.secondlabel.Text = "59"
            ' 59 seconds plus one tick gives seconds "0" and minutes "1", while the hours keep
            ' "00".
            Tick(form)
            Assert.Equal({"00", "1", "0"}, {form.Hourlabel.Text, form.Minutelabel.Text, form.secondlabel.Text})
            form.Minutelabel.Text = "59"
            form.secondlabel.Text = "59"
            Tick(form)
            ' 59:59 plus one tick carries twice, giving hours "1" and both lower fields "0".
            Assert.Equal({"1", "0", "0"}, {form.Hourlabel.Text, form.Minutelabel.Text, form.secondlabel.Text})
        End Using
    End Sub

    <Fact>
    Public Sub StopHaltsCountAndEnablesStart()
        Using form = Shown()
            form.Button1.PerformClick()
            form.Button2.PerformClick()
            Assert.False(form.Timer1.Enabled)
            Assert.True(form.Button1.Enabled)
            ' False means the seconds stayed "00" for the whole 1.5 s after Stop.
            Assert.False(Within(1500, Function() form.secondlabel.Text <> "00"))
        End Using
    End Sub

    <Fact>
    Public Sub AzzeraSetsAllToZero()
        Using form = Shown()
            form.Hourlabel.Text = "2"
            form.Minutelabel.Text = "5"
            form.secondlabel.Text = "9"
            form.Button3.PerformClick()
            ' The reset writes two-digit "00" into all three fields, unlike the single digits a
            ' tick writes.
            Assert.Equal({"00", "00", "00"}, {form.Hourlabel.Text, form.Minutelabel.Text, form.secondlabel.Text})
        End Using
    End Sub

    <Fact>
    Public Sub BackgroundColourChangesOnlyOnOk()
        Using form = Shown()
            Dim before = form.BackColor
            Assert.True(AnswerDialog(form.ColoreDiSfondoToolStripMenuItem, DialogResult.Cancel))
            Assert.Equal(before, form.BackColor)
            ' OK applies the colour picked in the dialog, which has to differ from the starting
            ' colour for this check to pass.
            Assert.True(AnswerDialog(form.ColoreDiSfondoToolStripMenuItem, DialogResult.OK))
            Assert.NotEqual(before, form.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub TextColourGoesToNumbersAndColons()
        Using form = Shown()
            ' Label4 and Label6 must follow the text colour together with the three counters.
            Dim labels = {form.Hourlabel, form.Minutelabel, form.secondlabel, form.Label4, form.Label6}
            For Each label In labels
                label.ForeColor = Drawing.Color.Red
            Next
            Assert.True(AnswerDialog(form.ColoreDeiTestiToolStripMenuItem, DialogResult.Cancel))
            For Each label In labels
                Assert.Equal(Drawing.Color.Red, label.ForeColor)
            Next
            Assert.True(AnswerDialog(form.ColoreDeiTestiToolStripMenuItem, DialogResult.OK))
            For Each label In labels
                Assert.NotEqual(Drawing.Color.Red, label.ForeColor)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("ComeFunzionaToolStripMenuItem")>
    <InlineData("ComeCreareQuestoProgrammaToolStripMenuItem")>
    Public Sub InfoItemShowsMessage(itemName As String)
        Using form = Shown()
            ' DropDownItems looks the entry up by its Name, and each entry must open a window that
            ' OK can close.
            Assert.True(AnswerDialog(form.InfoToolStripMenuItem.DropDownItems(itemName), DialogResult.OK))
        End Using
    End Sub

End Class
