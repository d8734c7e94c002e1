<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Name1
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
    Friend WithEvents lblEnterName As System.Windows.Forms.Label
    Friend WithEvents txtEnterName As System.Windows.Forms.TextBox
    Friend WithEvents btnNameOK As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Name1))
        Me.lblEnterName = New System.Windows.Forms.Label
        Me.txtEnterName = New System.Windows.Forms.TextBox
        Me.btnNameOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblEnterName
        '
        Me.lblEnterName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterName.Location = New System.Drawing.Point(8, 8)
        Me.lblEnterName.Name = "lblEnterName"
        Me.lblEnterName.Size = New System.Drawing.Size(96, 24)
        Me.lblEnterName.TabIndex = 0
        Me.lblEnterName.Text = "Enter Title"
        '
        'txtEnterName
        '
        Me.txtEnterName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnterName.Location = New System.Drawing.Point(112, 8)
        Me.txtEnterName.Name = "txtEnterName"
        Me.txtEnterName.Size = New System.Drawing.Size(224, 27)
        Me.txtEnterName.TabIndex = 1
        Me.txtEnterName.Text = ""
        '
        'btnNameOK
        '
        Me.btnNameOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnNameOK.Location = New System.Drawing.Point(344, 8)
        Me.btnNameOK.Name = "btnNameOK"
        Me.btnNameOK.Size = New System.Drawing.Size(48, 24)
        Me.btnNameOK.TabIndex = 2
        Me.btnNameOK.Text = "OK"
        '
        'Name1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(402, 56)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnNameOK, Me.txtEnterName, Me.lblEnterName})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Name1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Title for Pregnancy Progress"
        Me.ResumeLayout(False)

    End Sub

End Class
