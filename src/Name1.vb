''' <summary>
''' Saves the entered name to the per-user settings store when OK is clicked, and reloads it into
''' the text box when the form opens.
''' </summary>
Public Class Name1

    Private Sub btnNameOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnNameOK.Click
        SaveSetting("LifeTrack", "Default Settings", "Name1", txtEnterName.Text)
        Form.ActiveForm.Update()
    End Sub

    Private Sub Name1_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        ' Uses the same application, section and key as the OK handler, so the last saved name
        ' reappears.
        txtEnterName.Text = GetSetting("LifeTrack", "Default Settings", "Name1", "")
    End Sub
End Class
