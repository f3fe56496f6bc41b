Partial Friend Class Form1
    ' The last minute the every-day alarm showed, so that it shows once in its minute.
    Private lastAlarm As String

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

    ' Starts a program, or opens a folder, through the system's shell. One that can't be started
    ' is a wrong path typed in the settings: a message names it and the program goes on.
    Private Sub Launch(ByVal program As String, ByVal argument As String)
        Try
            Process.Start(program, argument)
        Catch ex As Exception
            MsgBox(program & " を起動できませんでした。", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Form1_DragEnter(ByVal sender As System.Object, ByVal e As DragEventArgs) Handles MyBase.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    ' Key state 4 is SHIFT: then the files open in the viewer instead of the editor.
    Private Sub Form1_DragDrop(ByVal sender As System.Object, ByVal e As DragEventArgs) Handles MyBase.DragDrop
        Dim program As String = GetSetting("PrireZa", "DesktopAI", "Editor", "Notepad.exe")
        If (e.KeyState And 4) <> 0 Then program = GetSetting("PrireZa", "DesktopAI", "Viewer", "Pbrush.exe")
        For Each file As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
            Launch(program, """" & file & """")
        Next
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        mnuLaunch1.Text = GetSetting("PrireZa", "DesktopAI", "Launcher1", "sol.exe")
        mnuLaunch2.Text = GetSetting("PrireZa", "DesktopAI", "Launcher2", "winword.exe")
    End Sub

    Private Sub mnuLaunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLaunch1.Click, mnuLaunch2.Click
        Launch(CType(sender, ToolStripItem).Text, "")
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

    ' Ticks twice a minute so that no minute is missed.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        CheckAlarm(Now)
    End Sub

    ' An alarm shows when it is ticked and Val of its saved hour and minute, which Form3 saves
    ' as typed, are the time's. The once-only alarm is then saved as unticked.
    Friend Sub CheckAlarm(ByVal time As Date)
        Dim minute As String = time.ToString("yyyyMMddHHmm")
        Dim everyDay As Boolean = AlarmDue("AEveryday", "AHour1", "AMin1", time) AndAlso minute <> lastAlarm
        Dim once As Boolean = AlarmDue("AOnce", "AHour2", "AMin2", time)
        If once Then SaveSetting("PrireZa", "DesktopAI", "AOnce", "0")
        If everyDay Or once Then
            lastAlarm = minute
            Say(YourName() & "、" & time.ToString("H:mm") & " になりましたよ！")
        End If
    End Sub

    Private Function AlarmDue(ByVal ticked As String, ByVal hour As String, ByVal minute As String, ByVal time As Date) As Boolean
        Return GetSetting("PrireZa", "DesktopAI", ticked, "0") = "1" _
            AndAlso Val(GetSetting("PrireZa", "DesktopAI", hour)) = time.Hour _
            AndAlso Val(GetSetting("PrireZa", "DesktopAI", minute)) = time.Minute
    End Function
End Class
