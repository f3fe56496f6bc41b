Partial Friend Class Form1
    Private Sub Form1_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Shown
        Say(YourName() & "、こんにちは！")
    End Sub

    ' Form3's default name stands until one is saved.
    Private Function YourName() As String
        Return GetSetting("PrireZa", "DesktopAI", "YourName", "鈴木くん")
    End Function

    ' The balloon's Form2_Load sets it on top of this form the first time it is shown.
    Private Sub Say(ByVal words As String)
        Form2.Label1.Text = words
        Form2.Show()
    End Sub

    ' A new Form3 each time, so that its Form3_Load shows what is saved.
    Private Sub mnuSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSettings.Click
        Using settings As New Form3
            settings.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
