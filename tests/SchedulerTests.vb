Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Collection("DorreRia")>
Public Class SchedulerTests

    <Fact>
    Public Sub OpeningTheSchedulerLoadsTheQueueAndATickFiresTheDueJob()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        ' Opening the scheduler is expected to show grpSetTimes and load the first queued job from
        ' TimedEvents.txt in the exe folder.
        form.AutomationSchedulerToolStripMenuItem.PerformClick()
        Assert.True(form.grpSetTimes.Visible)
        Assert.Equal(New String() {"6:00:00 AM", "Giza Feed"}, {form.txtNextFireTime.Text, form.txtJobToFire.Text})

        ' The tick fires the job whose time, written as TimedEvents.txt writes it, is the current second.
        Do While Now.Millisecond > 500
            ' Waiting until the first half of a second gives the time written next and the tick
            ' that follows the best chance of falling in the same second.
            Threading.Thread.Sleep(20)
        Loop
        ' The invariant culture gives forms such as 6:00:00 AM, matching how the queue's times
        ' appear in txtNextFireTime.
        form.txtNextFireTime.Text = Now.ToString("h:mm:ss tt", Globalization.CultureInfo.InvariantCulture)
        ' Button11 runs one tick by hand. The due job moves to lstCompletedJobs, and the next
        ' queued job, at 12:00:00 PM, takes its place.
        form.Button11.PerformClick()

        Assert.Equal(New Object() {"Giza Feed"}, form.lstCompletedJobs.Items.Cast(Of Object)().ToArray())
        Assert.Equal(New String() {"12:00:00 PM", "Delete Orders"}, {form.txtNextFireTime.Text, form.txtJobToFire.Text})
        form.Button15.PerformClick()
        Assert.False(form.grpSetTimes.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub WithNoTimedEventsFileTheSchedulerOpensEmpty()
        Dim timedEvents As String = StandIns.ExeFolder & "TimedEvents.txt"
        ' The queue file is moved aside, not deleted, and Finally moves it back, so later tests
        ' still find it even if an assert fails.
        File.Move(timedEvents, timedEvents & ".kept")
        Try
            Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
            Using answers As New DialogAnswers()
                form.AutomationSchedulerToolStripMenuItem.PerformClick()
                ' A missing TimedEvents.txt must open the scheduler without any message box,
                ' leaving both fields empty.
                Assert.Empty(answers.Messages)
            End Using

            Assert.True(form.grpSetTimes.Visible)
            Assert.Equal(New String() {"", ""}, {form.txtNextFireTime.Text, form.txtJobToFire.Text})
            form.Close()
        Finally
            File.Move(timedEvents & ".kept", timedEvents)
        End Try
    End Sub

    <Fact>
    Public Sub AJobWhoseTimeHasPassedIsSkippedNotFired()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()
        form.AutomationSchedulerToolStripMenuItem.PerformClick()
        ' A time five minutes back is already past, so the tick skips the job without firing it
        ' and still advances to the next one. ToLongTimeString uses the current culture.
        form.txtNextFireTime.Text = Now.AddMinutes(-5).ToLongTimeString

        form.Button11.PerformClick()

        Assert.Empty(form.lstCompletedJobs.Items)
        Assert.Equal(New String() {"12:00:00 PM", "Delete Orders"}, {form.txtNextFireTime.Text, form.txtJobToFire.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub StopAndStartTimerSwitchTheTimer()
        Dim form As DorreRia.SalesOrderCreate = StandIns.OpenMainForm()

        ' Start enables tmrEvents. Stop disables it and writes the notice text into TextBox1.
        form.StartTimerToolStripMenuItem.PerformClick()
        Assert.True(form.tmrEvents.Enabled)
        form.StopTimerToolStripMenuItem.PerformClick()

        Assert.False(form.tmrEvents.Enabled)
        Assert.Equal(">>>NOTICE: TIMER IS OFF!!! <<<<", form.TextBox1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SchedulerSettingsAreSavedAndLoadedBack()
        ' With events.txt deleted, loading the settings form shows the no-file message, which
        ' DialogAnswers records.
        File.Delete(StandIns.ExeFolder & "events.txt")
        Dim settings As New DorreRia.frmScheduler
        Using answers As New DialogAnswers()
            settings.Show()
            Assert.Equal(New String() {"No event file found."}, answers.Messages)
        End Using
        settings.txtEvent1_Description.Text = "Giza Feed"
        settings.txtEvent1_Frequency.Text = "Daily"
        settings.txtEvent1_Time1.Text = "6:00:00 AM"
        settings.txtEvent1_Time2.Text = "6:00:00 PM"
        settings.txtEvent6_Description.Text = "Delete Orders"
        settings.txtEvent6_Time1.Text = "11:30:00 PM"
        ' Saving asks for confirmation, answered here with OK, before events.txt is written.
        Using New DialogAnswers(DialogResult.OK)
            settings.btnEventsSave.PerformClick()
        End Using
        settings.Close()

        Dim reopened As New DorreRia.frmScheduler
        reopened.Show()

        ' The saved file holds six lines, one per event, and a freshly created form reads the
        ' entered values back from it.
        Assert.Equal(6, File.ReadAllLines(StandIns.ExeFolder & "events.txt").Length)
        Assert.Equal(New String() {"Giza Feed", "Daily", "6:00:00 AM", "6:00:00 PM", "Delete Orders", "11:30:00 PM"},
                     {reopened.txtEvent1_Description.Text, reopened.txtEvent1_Frequency.Text, reopened.txtEvent1_Time1.Text,
                      reopened.txtEvent1_Time2.Text, reopened.txtEvent6_Description.Text, reopened.txtEvent6_Time1.Text})
        reopened.Close()

        ' A file cut short keeps the designer's values for the events it lacks.
        File.WriteAllLines(StandIns.ExeFolder & "events.txt", {"Giza Feed" & vbTab & "Daily" & vbTab & "7:00:00 AM" & vbTab & "7:00:00 PM", "Delete Orders"})
        ' A line holds an event's tab-separated fields in order. Here the second line has only a
        ' description, and a short file loads without any message.
        Dim shortened As New DorreRia.frmScheduler
        Using answers As New DialogAnswers()
            shortened.Show()
            Assert.Empty(answers.Messages)
        End Using
        Assert.Equal(New String() {"7:00:00 AM", "Get Shop.com Orders"}, {shortened.txtEvent1_Time1.Text, shortened.txtEvent2_Description.Text})
        shortened.Close()
    End Sub
End Class
