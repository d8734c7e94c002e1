''' <summary>
''' Drives Form1 inside the test process through its controls and menu items, checking the four
''' figure labels and three progress bars that Figures and Bars read. The constructor saves a due
''' date 100 days ahead and the name "Baby A" under the LifeTrack settings, then shows a new form
''' and pumps messages so it loads from them. Because xUnit builds a fresh instance for each test,
''' every test starts from those settings, even after one that saves another due date. Modal dialogs
''' are handled by OnDialog, which arms a timer before the dialog's blocking call, and WaitFor pumps
''' messages until a condition holds.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly main As New Form1

    Shared Sub New()
        ' A failure inside a dialog's event then fails the test instead of opening an error dialog.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
    End Sub

    Public Sub New()
        ' The due date is stored as a long date string, the same text the date picker shows in the
        ' start test.
        SaveSetting("LifeTrack", "Default Settings", "DueDate", Today.AddDays(100).ToLongDateString())
        SaveSetting("LifeTrack", "Default Settings", "Name1", "Baby A")
        main.Show()
        ' Pumping messages lets the form finish showing and loading before any test reads it.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    Private Function Figures() As String()
        ' The order is days in, weeks in, days to go, weeks to go.
        Return {main.lblDaysIn.Text, main.lblWeeksIn.Text, main.lblDaystogo.Text, main.lblWeeksToGo.Text}
    End Function

    Private Function Bars() As Integer()
        Return {main.ProgressBar1T.Value, main.ProgressBar2T.Value, main.ProgressBar3T.Value}
    End Function

    ' Runs open, which shows a dialog modally; act gets that dialog once it is up and must close it.
    Private Function OnDialog(ByVal open As Action, ByVal act As Action(Of Form)) As Form
        Dim dlg As Form = Nothing
        ' The timer is started before open because open blocks in the dialog's own message loop,
        ' and that loop is where the tick runs 300 ms later.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               ' The last open form is taken to be the dialog that open just
                               ' showed.
                               dlg = Application.OpenForms(Application.OpenForms.Count - 1)
                               act(dlg)
                           End Sub
        t.Start()
        open()
        ' If open returns without blocking, this can be Nothing because the tick has not run yet.
        Return dlg
    End Function

    Private Sub WaitFor(ByVal done As Func(Of Boolean))
        ' The five-second cap stops a condition that never holds from hanging the test; WaitFor
        ' then returns quietly and the next assert fails.
        Dim until = Now.AddSeconds(5)
        While Not done() AndAlso Now < until
            Application.DoEvents()
        End While
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndStaysOpen()
        ' With no startup form, or a form's resources missing, the program stops at once.
        Using program = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsTheSavedDueDateTitleAndFigures()
        Assert.Equal(Today.AddDays(100).ToLongDateString(), main.DateTimePicker1.Text)
        Assert.Equal("Baby A", main.lblName1.Text)
        ' 100 days before the due date is 280 - 100 = 180 days in, so 180 / 7 ≈ 25.7 weeks in and
        ' 100 / 7 ≈ 14.3 weeks to go.
        Assert.Equal({"180", "25.7", "100", "14.3"}, Figures())
        Assert.Equal({91, 180, 182}, Bars())
    End Sub

    <Fact>
    Public Sub PickingADueDateRecalculates()
        main.DateTimePicker1.Value = Today.AddDays(250)
        ' 250 days ahead gives 280 - 250 = 30 days in, 30 / 7 ≈ 4.3 weeks, and 250 / 7 ≈ 35.7
        ' weeks to go.
        Assert.Equal({"30", "4.3", "250", "35.7"}, Figures())
        Assert.Equal({30, 91, 182}, Bars())
    End Sub

    <Fact>
    Public Sub BarsFollowTheTrimesterAndDatesOutOfRangeLeaveThem()
        ' Due today counts 280 days in, at any time of day.
        main.DateTimePicker1.Value = Today
        Assert.Equal({91, 182, 280}, Bars())
        ' 91 days in is still the first trimester.
        main.DateTimePicker1.Value = Today.AddDays(189)
        Assert.Equal({91, 91, 182}, Bars())
        ' More than 280 days ahead leaves the bars as they were.
        main.DateTimePicker1.Value = Today.AddDays(400)
        Assert.Equal({91, 91, 182}, Bars())
        ' A due date already past clears the four boxes.
        main.DateTimePicker1.Value = Today.AddDays(-1)
        Assert.Equal({"", "", "", ""}, Figures())
    End Sub

    <Fact>
    Public Sub UpdateNowRecalculates()
        ' Clearing the label first proves that the click, not the earlier load, filled it.
        main.lblDaysIn.Text = ""
        main.MenuItem6.PerformClick()
        Assert.Equal("180", main.lblDaysIn.Text)
    End Sub

    <Fact>
    Public Sub EnterTitleSavesTheTitleAndTheMainWindowShowsIt()
        Dim shown As String = Nothing
        OnDialog(Sub() main.MenuItem4.PerformClick(),
                 Sub(d)
                     Dim dlg = CType(d, Name1)
                     shown = dlg.txtEnterName.Text
                     dlg.txtEnterName.Text = "Baby B"
                     ' The pointer goes to OK as a user's would, and twm makes the dialog active.
                     Cursor.Position = dlg.PointToScreen(dlg.btnNameOK.Location)
                     WaitFor(Function() Form.ActiveForm Is dlg)
                     dlg.btnNameOK.PerformClick()
                 End Sub)
        ' The dialog opens pre-filled with the name saved in the constructor.
        Assert.Equal("Baby A", shown)
        Assert.Equal("Baby B", GetSetting("LifeTrack", "Default Settings", "Name1", ""))
        ' The main window may update only after the dialog has closed, so the test waits for it.
        WaitFor(Function() main.lblName1.Text = "Baby B")
        Assert.Equal("Baby B", main.lblName1.Text)
    End Sub

    <Fact>
    Public Sub FileAboutOpensTheAboutDialogAndOKClosesIt()
        Dim owner As Form = Nothing
        Dim dlg = OnDialog(Sub() main.MenuItem2.PerformClick(),
                           Sub(d)
                               ' The owner is read while the dialog is still open.
                               owner = d.Owner
                               CType(d, about).btnAboutOK.PerformClick()
                           End Sub)
        Assert.IsType(Of about)(dlg)
        Assert.Same(main, owner)
        ' The dialog object is still returned after OK hides it.
        Assert.False(dlg.Visible)
    End Sub

    <Fact>
    Public Sub ExitAndClosingTheWindowSaveTheDueDate()
        main.DateTimePicker1.Value = Today.AddDays(50)
        main.MenuItem3.PerformClick()
        ' Exit saves the due date and disposes the form.
        Assert.True(main.IsDisposed)
        Using again As New Form1
            again.Show()
            ' A new form reads back the date that exit saved.
            Assert.Equal(Today.AddDays(50).ToLongDateString(), again.DateTimePicker1.Text)
            again.DateTimePicker1.Value = Today.AddDays(60)
            again.Close()
        End Using
        ' Closing the window also saves, so the later date replaces the one exit wrote.
        Assert.Equal(Today.AddDays(60).ToLongDateString(), GetSetting("LifeTrack", "Default Settings", "DueDate", ""))
    End Sub

End Class
