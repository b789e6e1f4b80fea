' A two-tab settings form that reads, shows and writes two per-user Explorer registry values: the
' taskbar thumbnail size (MaxThumbSizePx under Taskband) and the hover delay (ExtendedUIHoverTime
' under Advanced). Load copies the stored values into two trackbars and their labels. Apply writes
' either the label text or a fixed value chosen by a checkbox. Reset puts back 250 and 400. Every
' registry handler opens, uses and closes the shared regkey field itself. The Tweak and About
' links switch panels, and the remaining links open web pages.
Imports Microsoft.Win32


Public Class Form1

    ''' <summary>
    ''' Shared by every handler, but no handler expects it to stay open: each one opens the subkey
    ''' writable, uses it and closes it before the next step.
    ''' </summary>
    Dim regkey As RegistryKey
    ''' <summary>
    ''' These four are read only inside Form1_Load, each filled by its own Try block.
    ''' </summary>
    Dim widthvalue As Integer
    Dim delayvalue As Integer
    Dim onoroff As Integer
    Dim disablevalue As Integer

    ''' <summary>
    ''' The label is what Apply writes, so this copy is what carries a slider change into the
    ''' registry.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        Width.Text = TrackBar1.Value
    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        Delay.Text = TrackBar2.Value
    End Sub

    ''' <summary>
    ''' Shows the Tweaking panel first, then runs four independent Try blocks, so one failed read
    ''' leaves the others unaffected.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tweaking.BringToFront()
        Tweak.Font = New Font(Tweak.Font, FontStyle.Bold)
        About.Font = New Font(About.Font, FontStyle.Regular)

        Try
            regkey =
                    Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", True)
            ' A missing value makes GetValue return Nothing, and CInt turns that into 0. A missing
            ' key leaves regkey Nothing and throws on GetValue. A stored number outside the
            ' trackbar range throws when set. Each of these ends in the Catch, which falls back to
            ' 250.
            widthvalue = CInt(regkey.GetValue("MaxThumbSizePx"))
            regkey.Close()
            TrackBar1.Value = widthvalue
            Width.Text = TrackBar1.Value

        Catch ex As Exception
            TrackBar1.Value = 250
            Width.Text = TrackBar1.Value
        End Try

        Try
            regkey =
                    Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
            delayvalue = CInt(regkey.GetValue("ExtendedUIHoverTime"))
            regkey.Close()
            TrackBar2.Value = delayvalue
            Delay.Text = TrackBar2.Value

        Catch ex As Exception
            TrackBar2.Value = 400
            Delay.Text = TrackBar2.Value
        End Try

        ' Rereads the same value for the checkbox. Apply stores exactly 1 when CheckBox1 is
        ' checked, so a stored 1 ticks it and any other number, such as 180, leaves it clear.
        Try
            regkey =
                Registry.CurrentUser.OpenSubKey(
                    "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", True)
            onoroff = CInt(regkey.GetValue("MaxThumbSizePx"))
            regkey.Close()
            If onoroff = 1 Then
                ' Setting CheckState raises CheckedChanged, which disables GroupBox1, so the
                ' loaded state also locks the slider group.
                CheckBox1.CheckState = CheckState.Checked
            Else
                CheckBox1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception
            CheckBox1.CheckState = CheckState.Unchecked
        End Try

        Try
            regkey =
                Registry.CurrentUser.OpenSubKey(
                    "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
            disablevalue = CInt(regkey.GetValue("ExtendedUIHoverTime"))
            regkey.Close()
            ' 1000000 is the value Apply writes when CheckBox2 is checked. Only that exact number
            ' ticks the box; for example, 400 leaves it clear.
            If disablevalue = 1000000 Then
                CheckBox2.CheckState = CheckState.Checked
            Else
                CheckBox2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
            CheckBox2.CheckState = CheckState.Unchecked
        End Try

    End Sub

    ''' <summary>
    ''' Each setting is handled on its own: a checked box writes its fixed value, otherwise the
    ''' label text is written. The closing message appears after both branches run, even if a write
    ''' failed.
    ''' </summary>
    Private Sub Applybtn_Click(sender As Object, e As EventArgs) Handles Applybtn.Click
        If CheckBox1.CheckState = CheckState.Checked Then
            regkey =
                    Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", True)
            regkey.SetValue("MaxThumbSizePx", 1, RegistryValueKind.DWord)
            regkey.Close()
        Else
            Try
                regkey =
                        Registry.CurrentUser.OpenSubKey(
                            "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", True)
                ' SetValue with DWord kind has to turn the label string into a 32-bit number. Text
                ' that cannot be converted throws and reaches the Catch message.
                regkey.SetValue("MaxThumbSizePx", Width.Text, RegistryValueKind.DWord)
            Catch ex As Exception
                MsgBox("Failed writing valuse to registry")
            Finally
                ' The null-conditional call skips Close when OpenSubKey found no key and returned
                ' Nothing.
                regkey?.Close()
            End Try


        End If

        If CheckBox2.CheckState = CheckState.Checked Then
            regkey =
                    Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
            ' Stored as a DWord so that Form1_Load's CInt and its 1000000 comparison read it back
            ' unchanged.
            regkey.SetValue("ExtendedUIHoverTime", 1000000, RegistryValueKind.DWord)
            regkey.Close()
        Else
            Try
                regkey =
                    Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
                regkey.SetValue("ExtendedUIHoverTime", Delay.Text, RegistryValueKind.DWord)
            Catch ex As Exception
                MsgBox("Failed writing valuse to registry")
            Finally
                regkey?.Close()
            End Try


        End If
        MsgBox("Logoff and login back to see changes")
    End Sub

    ''' <summary>
    ''' Resets the sliders and labels in the UI, but leaves the checkboxes and group enabling as
    ''' they are.
    ''' </summary>
    Private Sub Resetbtn_Click(sender As Object, e As EventArgs) Handles Resetbtn.Click
        TrackBar1.Value = 250
        Width.Text = TrackBar1.Value
        TrackBar2.Value = 400
        Delay.Text = TrackBar2.Value
        Try
            regkey =
                    Registry.CurrentUser.OpenSubKey(
                        "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband", True)
            ' The thumbnail value is removed rather than set to 250. DeleteValue throws when the
            ' value is already absent, and the empty Catch makes that a silent no-op.
            regkey.DeleteValue("MaxThumbSizePx")
        Catch ex As Exception

        Finally
            regkey?.Close()
        End Try
        ' Unlike the thumbnail size, the hover delay is written back explicitly as 400, with no
        ' Try around it.
        regkey =
                Registry.CurrentUser.OpenSubKey(
                    "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True)
        regkey.SetValue("ExtendedUIHoverTime", 400, RegistryValueKind.DWord)
        regkey.Close()
        MsgBox("Logoff and login back to see changes")

    End Sub

    ''' <summary>
    ''' Every link handler below follows the same pattern. Shell tries to run the address as a
    ''' program, and only when that throws does Process.Start open it through the system's handler.
    ''' </summary>
    Private Sub Prevent_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Prevent.LinkClicked
        Try
            Shell("http://www.publisher.example/prevent-cut-paste-copy-delete-re-naming-of-files-folders")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/prevent-cut-paste-copy-delete-re-naming-of-files-folders")
        End Try
    End Sub

    Private Sub HandyShortcuts_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles HandyShortcuts.LinkClicked
        Try
            Shell("http://www.publisher.example/create-windows-desktop-shortcuts-easily-with-handy-shortcuts")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/create-windows-desktop-shortcuts-easily-with-handy-shortcuts")
        End Try
    End Sub

    Private Sub WindowsAccessPanel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WindowsAccessPanel.LinkClicked
        Try
            Shell("http://www.publisher.example/windows-access-panel-for-windows-7-vista")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/windows-access-panel-for-windows-7-vista")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Shell("http://www.publisher.example/file-association-fixer-for-windows-7-vista-released")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/file-association-fixer-for-windows-7-vista-released")
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Shell("http://www.publisher.example/clean-junk-files-in-windows-7-vista-with-quick-clean")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/clean-junk-files-in-windows-7-vista-with-quick-clean")
        End Try
    End Sub

    Private Sub LinkLabel32_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        Try
            Shell("http://www.publisher.example/godmode-creator-windows-7-vista-released")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/godmode-creator-windows-7-vista-released")
        End Try
    End Sub

    Private Sub beinpc_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles beinpc.LinkClicked
        Try
            Shell("http://developer.example/")
        Catch ex As Exception
            Process.Start("http://developer.example/")
        End Try
    End Sub

    Private Sub ietips_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ietips.LinkClicked
        Try
            Shell("http://www.publisher.example/")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/")
        End Try
    End Sub

    Private Sub PictureBox35_Click(sender As Object, e As EventArgs) Handles PictureBox35.Click
        Try
            Shell("http://www.publisher.example/")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/")
        End Try
    End Sub

    Private Sub LinkLabel47_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel47.LinkClicked
        Try
            Shell("http://www.publisher.example/")
        Catch ex As Exception
            Process.Start("http://www.publisher.example/")
        End Try
    End Sub

    ''' <summary>
    ''' Brings the Tweaking panel to the front and bolds its link, the same steps Form1_Load runs.
    ''' This keeps the bold link in step with the panel on top.
    ''' </summary>
    Private Sub Tweak_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Tweak.LinkClicked

        Tweaking.BringToFront()
        Tweak.Font = New Font(Tweak.Font, FontStyle.Bold)
        About.Font = New Font(About.Font, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Mirror of Tweak_LinkClicked: About goes to the front, and the bold style moves to its link.
    ''' </summary>
    Private Sub About_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles About.LinkClicked

        AboutPanel.BringToFront()
        Tweak.Font = New Font(Tweak.Font, FontStyle.Regular)
        About.Font = New Font(About.Font, FontStyle.Bold)


    End Sub

    ''' <summary>
    ''' A checked box means the fixed value will be written, so the slider group is disabled while
    ''' it is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.CheckState = CheckState.Checked Then
            GroupBox1.Enabled = False
        Else
            GroupBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the delay group. The fixed value here is the 1000000 hover time written by
    ''' Apply.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.CheckState = CheckState.Checked Then
            GroupBox2.Enabled = False

        Else
            GroupBox2.Enabled = True
        End If
    End Sub
End Class
