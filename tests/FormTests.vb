' Runs the forms as the program joins them: Form1 and Form2 are the default instances that
' My.Application starts, and Form3 opens from Form1's right-click menu.
Public Class FormTests
    ''' <summary>
    ''' Each test gets its own random folder under the temp path, because xUnit builds a new
    ''' instance per test, so recorder scripts and their output never mix between tests.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ' Each test starts from nothing saved.
    Public Sub New()
        ' DeleteSetting throws when the section is absent, so one value is saved first to be sure
        ' there is something to delete.
        SaveSetting("PrireZa", "DesktopAI", "Editor", "")
        DeleteSetting("PrireZa")
        Directory.CreateDirectory(folder)
    End Sub

    <Fact>
    Public Sub StartShowsTheBalloonOnTopOfForm1WithTheSavedName()
        SaveSetting("PrireZa", "DesktopAI", "YourName", "佐藤さん")
        Dim main As Form = Global.DeskWorkAi2006.My.MyProject.Forms.Form1
        main.Show()
        ' Shown is posted to the message queue after the form first appears, so it has to be
        ' pumped before Form1_Shown can show the balloon.
        Application.DoEvents()
        Dim balloon = Global.DeskWorkAi2006.My.MyProject.Forms.Form2
        Assert.True(balloon.Visible)
        ' Form2_Load places the balloon on top of Form1, with its bottom on Form1's top and its
        ' left edge on Form1's left edge.
        Assert.Equal(main.Top, balloon.Bottom)
        Assert.Equal(main.Left, balloon.Left)
        Assert.Contains("佐藤さん", balloon.Label1.Text)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedOnOKAndShownWhenReopened()
        ' The menu dialog is opened through BeginInvoke in InSettings, which needs a window
        ' handle, so the form is shown first.
        Using main As New Form1
            main.Show()
            Dim hourEnabled As Boolean
            InSettings(main, Sub(settings)
                                 settings.txtYobina.Text = "佐藤さん"
                                 settings.txtEditor.Text = ""
                                 settings.EveryDayARM.Checked = True
                                 ' The hour and minute boxes are read only after the every-day box
                                 ' is ticked, to show that ticking enables them.
                                 hourEnabled = settings.txtHour1.Enabled And settings.txtMin1.Enabled
                                 settings.txtHour1.Text = "25"
                             End Sub)
            Assert.True(hourEnabled)
            ' The test expects an hour past 23 to be saved as 00.
            Assert.Equal("00", GetSetting("PrireZa", "DesktopAI", "AHour1"))
            Dim name As String = Nothing
            InSettings(main, Sub(settings)
                                 name = settings.txtYobina.Text
                                 hourEnabled = settings.txtHour1.Enabled
                             End Sub)
            Assert.Equal("佐藤さん", name)
            ' The hour box is still enabled on reopening, because the ticked every-day box was
            ' saved.
            Assert.True(hourEnabled)
        End Using
    End Sub

    <Fact>
    Public Sub DroppedFilesOpenInTheEditorOrWithShiftInTheViewer()
        SaveSetting("PrireZa", "DesktopAI", "Editor", Recorder("editor"))
        SaveSetting("PrireZa", "DesktopAI", "Viewer", Recorder("viewer"))
        Using main As New Form1
            ' Key state 0 sends the files to the editor. The space in the first name checks that
            ' the quoting in Form1 keeps it as one argument.
            Drop(main, 0, "a b.txt", "c.txt")
            Drop(main, 4, "d.png")
        End Using
        ' The two editor processes run side by side and may append in either order, so the lines
        ' are sorted before comparing.
        Assert.Equal({"a b.txt", "c.txt"}, Recorded("editor", 2).OrderBy(Function(line) line))
        Assert.Equal({"d.png"}, Recorded("viewer", 1))
    End Sub

    <Fact>
    Public Sub LauncherItemsShowTheSavedNamesAndStartThem()
        Dim one = Recorder("one"), two = Recorder("two")
        SaveSetting("PrireZa", "DesktopAI", "Launcher1", one)
        SaveSetting("PrireZa", "DesktopAI", "Launcher2", two)
        Using main As New Form1
            main.Show()
            ' Showing the menu raises Opening, which is what loads the saved names into the two
            ' items.
            main.ContextMenuStrip1.Show(main, 10, 10)
            Assert.Equal(one, main.mnuLaunch1.Text)
            Assert.Equal(two, main.mnuLaunch2.Text)
            main.mnuLaunch1.PerformClick()
            main.mnuLaunch2.PerformClick()
        End Using
        ' echo writes one line even for the empty argument, so each script is expected to have run
        ' exactly once.
        Assert.Single(Recorded("one", 1))
        Assert.Single(Recorded("two", 1))
    End Sub

    <Fact>
    Public Sub EveryDayAlarmShowsWithTheNameOnceInItsMinute()
        SaveSetting("PrireZa", "DesktopAI", "YourName", "佐藤さん")
        SaveSetting("PrireZa", "DesktopAI", "AEveryday", "1")
        SaveSetting("PrireZa", "DesktopAI", "AHour1", "7")
        SaveSetting("PrireZa", "DesktopAI", "AMin1", "05")
        Dim label = Global.DeskWorkAi2006.My.MyProject.Forms.Form2.Label1
        Using main As New Form1
            ' The default Form2 is shared across tests, so its label is cleared first.
            label.Text = ""
            main.CheckAlarm(Today.AddHours(7).AddMinutes(6))
            Assert.Equal("", label.Text)
            main.CheckAlarm(Today.AddHours(7).AddMinutes(5))
            Assert.Contains("佐藤さん", label.Text)
            Assert.Contains("7:05", label.Text)
            label.Text = ""
            ' The same minute 30 seconds later matches lastAlarm's yyyyMMddHHmm text, so nothing
            ' shows.
            main.CheckAlarm(Today.AddHours(7).AddMinutes(5).AddSeconds(30))
            Assert.Equal("", label.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OnceOnlyAlarmShowsAndIsThenUnticked()
        SaveSetting("PrireZa", "DesktopAI", "AOnce", "1")
        SaveSetting("PrireZa", "DesktopAI", "AHour2", "23")
        SaveSetting("PrireZa", "DesktopAI", "AMin2", "59")
        Dim label = Global.DeskWorkAi2006.My.MyProject.Forms.Form2.Label1
        Using main As New Form1
            main.CheckAlarm(Today.AddHours(23).AddMinutes(59))
            ' No name is saved, so Form1's default name appears.
            Assert.Contains("鈴木くん", label.Text)
            Assert.Equal("0", GetSetting("PrireZa", "DesktopAI", "AOnce"))
            label.Text = ""
            ' The box was saved as unticked, so the same time on the next day stays silent.
            main.CheckAlarm(Today.AddDays(1).AddHours(23).AddMinutes(59))
            Assert.Equal("", label.Text)
        End Using
    End Sub

    ' Opens Form3 from the menu; what the dialog does runs inside it, then O K is pressed.
    Private Shared Sub InSettings(ByVal main As Form1, ByVal use As Action(Of Form3))
        Dim failure As Exception = Nothing
        ' The queued call runs only once ShowDialog's modal loop pumps messages, which is when
        ' Form3 is open.
        main.BeginInvoke(Sub()
                             Dim settings = Application.OpenForms.OfType(Of Form3)().Single()
                             Try
                                 use(settings)
                             Catch ex As Exception
                                 ' The exception is kept so that OK is still pressed; otherwise
                                 ' ShowDialog would never return. It is thrown again once the
                                 ' dialog has closed.
                                 failure = ex
                             End Try
                             settings.Command1.PerformClick()
                         End Sub)
        main.mnuSettings.PerformClick()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Sub Drop(ByVal main As Form1, ByVal keyState As Integer, ByVal ParamArray files() As String)
        Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, files), keyState, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' OnDragDrop is protected, so it is called through reflection to raise DragDrop without a
        ' real drag.
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {e})
    End Sub

    ' A script that adds the argument it is started with to name.out beside it.
    Private Function Recorder(ByVal name As String) As String
        Dim script = Path.Combine(folder, name)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & script & ".out""" & vbLf)
        ' The script is started directly as a program, so it needs the execute bit before use.
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Return script
    End Function

    Private Function Recorded(ByVal name As String, ByVal count As Integer) As String()
        Dim output = Path.Combine(folder, name & ".out")
        ' Launched processes run asynchronously, so this polls for up to about ten seconds, at 100
        ' ms a try, until enough lines exist.
        For tries = 1 To 100
            If File.Exists(output) AndAlso File.ReadAllLines(output).Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(File.Exists(output), File.ReadAllLines(output), New String() {})
    End Function
End Class
