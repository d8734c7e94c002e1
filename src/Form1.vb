Option Explicit On

#Region "About_LifeTrack"

''  This module is the Main form of an app that tracks the
''  progress of a real-life event such as a Pregnancy.
''
''  The due date and the title are recorded in the settings.
''

#End Region


Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''Retrieve the Due Date
        ''
        DateTimePicker1.Text = GetSetting("LifeTrack", "Default Settings", "DueDate", "")

        '' Lables 04/11/01
        ''
        lblName1.Text = GetSetting("LifeTrack", "Default Settings", "Name1", "")


    End Sub


    Public Function ProgressCalc()
        ' Local Variable declarations
        Dim intDays, intToday, intDue As Integer
        Dim dtmDis As DateTime
        Dim sngWeeksIn, sngWeeksToGo As Single
        Dim intTotalPreg As Integer = 280

        ' Today is at midnight, so this is today's whole day number, as intDue is the due date's.
        intToday = DateTime.Today.ToOADate
        ' This parses the picker's display text using the current culture.
        dtmDis = CType(DateTimePicker1.Text, DateTime)
        intDue = dtmDis.ToOADate


        ' DateDiff counts calendar-day boundaries, so a due date of today gives 0 and still takes
        ' this branch.
        If DateDiff(DateInterval.Day, Date.Now, dtmDis) >= 0 Then
            ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++
            ' Date has not past so do the Progressbars

            ' Days To Go 
            intDays = intDue - intToday
            lblDaystogo.Text = CStr(intDays)

            ' Weeks To Go
            sngWeeksToGo = intDays / 7
            lblWeeksToGo.Text = String.Format("{0:n1}", sngWeeksToGo)

            ' Days In
            intDays = intTotalPreg - intDays
            lblDaysIn.Text = CStr(intDays)

            ' Weeks In
            sngWeeksIn = intDays / 7
            lblWeeksIn.Text = String.Format("{0:n1}", sngWeeksIn)

            ' Only the first matching Case runs, so 91 goes to the first trimester and 182 to the
            ' second. A negative count matches no Case and leaves the bars as they were.
            Select Case intDays
                Case 0 To 91
                    ' The value must stay within the bar's Minimum and Maximum from the designer
                    ' (0-91, 91-182 and 182-281), or the bar throws.
                    ProgressBar1T.Value = intDays
                    ProgressBar2T.Value = 91
                    ProgressBar3T.Value = 182
                Case 91 To 182
                    ProgressBar1T.Value = 91
                    ProgressBar2T.Value = intDays
                    ProgressBar3T.Value = 182
                Case 182 To 281
                    ProgressBar1T.Value = 91
                    ProgressBar2T.Value = 182
                    ProgressBar3T.Value = intDays
                Case > 281
                    ProgressBar1T.Value = 91
                    ProgressBar2T.Value = 182
                    ProgressBar3T.Value = 281
            End Select



        Else

            lblWeeksIn.Text = ""
            lblWeeksToGo.Text = ""
            lblDaystogo.Text = ""
            lblDaysIn.Text = ""


        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Load setting the Text raises this event when the saved date differs from the current one,
    ''' which runs the first calculation.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, _
             ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ProgressCalc()


    End Sub

    Public Function SaveDueDate()
        SaveSetting("LifeTrack", "Default Settings", "DueDate", DateTimePicker1.Text)


    End Function
    Private Sub Form1_Closing(ByVal sender As Object, _
            ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles MyBase.Closing

        SaveDueDate()

    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        SaveDueDate()
        ' Close raises Closing, which saves the date again.
        Me.Close()
    End Sub



    Public Sub ShowAboutBox()
        Dim dlgAbout As New about
        dlgAbout.ShowDialog(Me)
        dlgAbout.Dispose()
    End Sub
    Public Sub ShowName1Box()
        Dim dlgName1 As New Name1
        dlgName1.ShowDialog(Me)
        dlgName1.Dispose()

    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ShowAboutBox()

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ShowName1Box()

    End Sub

    Private Sub lblName1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblName1.Click
        ShowName1Box()
    End Sub

    ''' <summary>
    ''' The title is reloaded on every activation, so it updates when the title dialog closes.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.lblName1.Text = GetSetting("LifeTrack", "Default Settings", "Name1", "")

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ProgressCalc()
    End Sub

End Class
