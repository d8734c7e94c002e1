Option Explicit On

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDue As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDaystogo As System.Windows.Forms.Label
    Friend WithEvents lblDaysIn As System.Windows.Forms.Label
    Friend WithEvents lblWeeksIn As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDaysHeading As System.Windows.Forms.Label
    Friend WithEvents lblWeeksHeading As System.Windows.Forms.Label
    Friend WithEvents lblWeeksToGo As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents ProgressBar1T As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2T As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3T As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl1T As System.Windows.Forms.Label
    Friend WithEvents lbl2T As System.Windows.Forms.Label
    Friend WithEvents lbl3T As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.lblDue = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.lblDaystogo = New System.Windows.Forms.Label
        Me.lblDaysIn = New System.Windows.Forms.Label
        Me.lblWeeksIn = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblDaysHeading = New System.Windows.Forms.Label
        Me.lblWeeksHeading = New System.Windows.Forms.Label
        Me.lblWeeksToGo = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.ProgressBar1T = New System.Windows.Forms.ProgressBar
        Me.ProgressBar2T = New System.Windows.Forms.ProgressBar
        Me.ProgressBar3T = New System.Windows.Forms.ProgressBar
        Me.lbl1T = New System.Windows.Forms.Label
        Me.lbl2T = New System.Windows.Forms.Label
        Me.lbl3T = New System.Windows.Forms.Label
        Me.lblName1 = New System.Windows.Forms.Label
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'lblDue
        '
        Me.lblDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDue.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDue.Location = New System.Drawing.Point(8, 8)
        Me.lblDue.Name = "lblDue"
        Me.lblDue.Size = New System.Drawing.Size(128, 17)
        Me.lblDue.TabIndex = 0
        Me.lblDue.Text = "Due Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(144, 8)
        Me.DateTimePicker1.MinDate = New Date(2002, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(224, 23)
        Me.DateTimePicker1.TabIndex = 2
        '
        'lblDaystogo
        '
        Me.lblDaystogo.BackColor = System.Drawing.SystemColors.Window
        Me.lblDaystogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDaystogo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaystogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaystogo.Location = New System.Drawing.Point(152, 96)
        Me.lblDaystogo.Name = "lblDaystogo"
        Me.lblDaystogo.Size = New System.Drawing.Size(64, 24)
        Me.lblDaystogo.TabIndex = 3
        '
        'lblDaysIn
        '
        Me.lblDaysIn.BackColor = System.Drawing.SystemColors.Window
        Me.lblDaysIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDaysIn.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDaysIn.Location = New System.Drawing.Point(152, 64)
        Me.lblDaysIn.Name = "lblDaysIn"
        Me.lblDaysIn.Size = New System.Drawing.Size(64, 24)
        Me.lblDaysIn.TabIndex = 4
        '
        'lblWeeksIn
        '
        Me.lblWeeksIn.BackColor = System.Drawing.SystemColors.Window
        Me.lblWeeksIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeeksIn.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeeksIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWeeksIn.Location = New System.Drawing.Point(256, 64)
        Me.lblWeeksIn.Name = "lblWeeksIn"
        Me.lblWeeksIn.Size = New System.Drawing.Size(64, 24)
        Me.lblWeeksIn.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Time Left"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Time Along"
        '
        'lblDaysHeading
        '
        Me.lblDaysHeading.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysHeading.Location = New System.Drawing.Point(152, 40)
        Me.lblDaysHeading.Name = "lblDaysHeading"
        Me.lblDaysHeading.Size = New System.Drawing.Size(48, 23)
        Me.lblDaysHeading.TabIndex = 8
        Me.lblDaysHeading.Text = "Days"
        '
        'lblWeeksHeading
        '
        Me.lblWeeksHeading.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeeksHeading.Location = New System.Drawing.Point(256, 40)
        Me.lblWeeksHeading.Name = "lblWeeksHeading"
        Me.lblWeeksHeading.Size = New System.Drawing.Size(56, 23)
        Me.lblWeeksHeading.TabIndex = 9
        Me.lblWeeksHeading.Text = "Weeks"
        '
        'lblWeeksToGo
        '
        Me.lblWeeksToGo.BackColor = System.Drawing.SystemColors.Window
        Me.lblWeeksToGo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeeksToGo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeeksToGo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWeeksToGo.Location = New System.Drawing.Point(256, 96)
        Me.lblWeeksToGo.Name = "lblWeeksToGo"
        Me.lblWeeksToGo.Size = New System.Drawing.Size(64, 24)
        Me.lblWeeksToGo.TabIndex = 10
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem2, Me.MenuItem3})
        Me.MenuItem1.Text = "&File"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "Enter &Title"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "&About"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "E&xit"
        '
        'ProgressBar1T
        '
        Me.ProgressBar1T.Location = New System.Drawing.Point(21, 160)
        Me.ProgressBar1T.Maximum = 91
        Me.ProgressBar1T.Name = "ProgressBar1T"
        Me.ProgressBar1T.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBar1T.Step = 1
        Me.ProgressBar1T.TabIndex = 14
        '
        'ProgressBar2T
        '
        Me.ProgressBar2T.Location = New System.Drawing.Point(141, 160)
        Me.ProgressBar2T.Maximum = 182
        Me.ProgressBar2T.Minimum = 91
        Me.ProgressBar2T.Name = "ProgressBar2T"
        Me.ProgressBar2T.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBar2T.Step = 1
        Me.ProgressBar2T.TabIndex = 15
        Me.ProgressBar2T.Value = 91
        '
        'ProgressBar3T
        '
        Me.ProgressBar3T.Location = New System.Drawing.Point(261, 160)
        Me.ProgressBar3T.Maximum = 281
        Me.ProgressBar3T.Minimum = 182
        Me.ProgressBar3T.Name = "ProgressBar3T"
        Me.ProgressBar3T.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBar3T.Step = 1
        Me.ProgressBar3T.TabIndex = 16
        Me.ProgressBar3T.Value = 182
        '
        'lbl1T
        '
        Me.lbl1T.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl1T.Location = New System.Drawing.Point(21, 136)
        Me.lbl1T.Name = "lbl1T"
        Me.lbl1T.Size = New System.Drawing.Size(108, 16)
        Me.lbl1T.TabIndex = 17
        Me.lbl1T.Text = "First Trimester"
        '
        'lbl2T
        '
        Me.lbl2T.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl2T.Location = New System.Drawing.Point(133, 136)
        Me.lbl2T.Name = "lbl2T"
        Me.lbl2T.Size = New System.Drawing.Size(108, 16)
        Me.lbl2T.TabIndex = 18
        Me.lbl2T.Text = "Second Trimester"
        '
        'lbl3T
        '
        Me.lbl3T.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl3T.Location = New System.Drawing.Point(253, 136)
        Me.lbl3T.Name = "lbl3T"
        Me.lbl3T.Size = New System.Drawing.Size(108, 16)
        Me.lbl3T.TabIndex = 19
        Me.lbl3T.Text = "Third Trimester"
        '
        'lblName1
        '
        Me.lblName1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblName1.Location = New System.Drawing.Point(11, 200)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(360, 24)
        Me.lblName1.TabIndex = 20
        Me.lblName1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6})
        Me.MenuItem5.Text = "&Update"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "&Now"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(382, 231)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblName1, Me.lbl3T, Me.lbl2T, Me.lbl1T, Me.ProgressBar3T, Me.ProgressBar2T, Me.ProgressBar1T, Me.lblWeeksToGo, Me.lblWeeksHeading, Me.lblDaysHeading, Me.Label2, Me.Label1, Me.lblWeeksIn, Me.lblDaysIn, Me.lblDaystogo, Me.DateTimePicker1, Me.lblDue})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Pregnancy Progress"
        Me.ResumeLayout(False)

    End Sub

End Class
