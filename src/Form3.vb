''' <summary>
''' A settings dialog that keeps its values in the Visual Basic application settings store, under
''' app "PrireZa" and section "DesktopAI". Load fills the fields from that store. Clicking Command1
''' first forces the hour and minute fields into range, then writes every field back and closes the
''' form. Two checkboxes each enable or disable their own hour, minute and label controls.
''' </summary>
Friend Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Val reads only the leading number, so non-numeric text gives 0 and is left as typed.
        ' Only values outside 0–23 or 0–59 become "00": for example "25" and "-3" both reset.
        If Val(txtHour1.Text) < 0 Then txtHour1.Text = "00"
        If Val(txtHour2.Text) < 0 Then txtHour2.Text = "00"
        If Val(txtMin1.Text) < 0 Then txtMin1.Text = "00"
        If Val(txtMin2.Text) < 0 Then txtMin2.Text = "00"
        If Val(txtHour1.Text) > 23 Then txtHour1.Text = "00"
        If Val(txtHour2.Text) > 23 Then txtHour2.Text = "00"
        If Val(txtMin1.Text) > 59 Then txtMin1.Text = "00"
        If Val(txtMin2.Text) > 59 Then txtMin2.Text = "00"

        ' Saving follows the range checks, so the stored hour and minute values are the corrected
        ' ones.
        SaveSetting("PrireZa", "DesktopAI", "Editor", txtEditor.Text)
        SaveSetting("PrireZa", "DesktopAI", "Viewer", txtViewer.Text)
        ' CheckState is stored as its numeric value: 0 unchecked, 1 checked, 2 indeterminate. Load
        ' turns it back with CShort.
        SaveSetting("PrireZa", "DesktopAI", "AEveryday", EveryDayARM.CheckState)
        SaveSetting("PrireZa", "DesktopAI", "AHour1", txtHour1.Text)
        SaveSetting("PrireZa", "DesktopAI", "AMin1", txtMin1.Text)
        SaveSetting("PrireZa", "DesktopAI", "AOnce", OneARM.CheckState)
        SaveSetting("PrireZa", "DesktopAI", "AHour2", txtHour2.Text)
        SaveSetting("PrireZa", "DesktopAI", "AMin2", txtMin2.Text)
        SaveSetting("PrireZa", "DesktopAI", "Launcher1", txtLaunch1.Text)
        SaveSetting("PrireZa", "DesktopAI", "Launcher2", txtLaunch2.Text)
        SaveSetting("PrireZa", "DesktopAI", "YourName", txtYobina.Text)
        Me.Close()
    End Sub

    Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        txtEditor.Text = GetSetting("PrireZa", "DesktopAI", "Editor")
        ' With nothing saved yet, the other fields keep their designer defaults.
        If GetAllSettings("PrireZa", "DesktopAI") IsNot Nothing Then
            txtViewer.Text = GetSetting("PrireZa", "DesktopAI", "Viewer")
            EveryDayARM.CheckState = CShort(GetSetting("PrireZa", "DesktopAI", "AEveryday"))
            txtHour1.Text = GetSetting("PrireZa", "DesktopAI", "AHour1")
            txtMin1.Text = GetSetting("PrireZa", "DesktopAI", "AMin1")
            OneARM.CheckState = CShort(GetSetting("PrireZa", "DesktopAI", "AOnce"))
            txtHour2.Text = GetSetting("PrireZa", "DesktopAI", "AHour2")
            txtMin2.Text = GetSetting("PrireZa", "DesktopAI", "AMin2")
            txtLaunch1.Text = GetSetting("PrireZa", "DesktopAI", "Launcher1")
            txtLaunch2.Text = GetSetting("PrireZa", "DesktopAI", "Launcher2")
            txtYobina.Text = GetSetting("PrireZa", "DesktopAI", "YourName")
        Else
            ' An empty section means nothing has been saved yet, so this replaces the empty string
            ' read above.
            txtEditor.Text = "Notepad.exe"
        End If
    End Sub

    Private Sub EveryDayARM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EveryDayARM.CheckedChanged
        ' A CheckState converts to Boolean as False only when unchecked. Checked and indeterminate
        ' both enable the controls.
        txtHour1.Enabled = EveryDayARM.CheckState
        txtMin1.Enabled = EveryDayARM.CheckState
        _Label4_0.Enabled = EveryDayARM.CheckState
    End Sub

    Private Sub OneARM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneARM.CheckedChanged
        txtHour2.Enabled = OneARM.CheckState
        txtMin2.Enabled = OneARM.CheckState
        _Label4_1.Enabled = OneARM.CheckState
    End Sub
End Class
