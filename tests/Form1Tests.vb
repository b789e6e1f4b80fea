''' <summary>
''' Tests Form1 against the current user's Explorer registry values: each test seeds the thumbnail
''' size and hover delay with Open, works the form's controls, then checks the form or reads the
''' stored values back with Stored. The form field holds the single live Form1 and is replaced on
''' each Open. Press drives buttons whose handlers block in modal message boxes by closing those
''' boxes from a timer. Raise and PageInFront reach protected event methods and z-order that the
''' form does not expose.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The tests change these keys for the account running them and never put back the earlier
    ''' values.
    ''' </summary>
    Const Taskband = "Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband"
    Const Advanced = "Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"

    ''' <summary>
    ''' Disposed when the next Open replaces it and again by Dispose, which xUnit calls after each
    ''' test.
    ''' </summary>
    Private form As Form1

    ''' <summary>
    ''' Sets both Explorer keys, as Windows has them, with the given values (Nothing: no value),
    ''' then shows Form1 so that its Load runs.
    ''' </summary>
    Private Sub Open(size As Object, delay As Object)
        Store(Taskband, "MaxThumbSizePx", size)
        Store(Advanced, "ExtendedUIHoverTime", delay)
        ' Without this, a test that calls Open twice would leave the first form open, and Press,
        ' which only skips the current form, would count that form as a message box.
        form?.Dispose()
        form = New Form1()
        form.Show()
    End Sub

    Private Shared Sub Store(path As String, name As String, value As Object)
        Using key = Registry.CurrentUser.CreateSubKey(path)
            If value Is Nothing Then
                ' Passing False makes a missing value no error, so seeding "no value" works
                ' whether or not one exists.
                key.DeleteValue(name, False)
            Else
                key.SetValue(name, value, RegistryValueKind.DWord)
            End If
        End Using
    End Sub

    Private Shared Function Stored(path As String, name As String) As Object
        Using key = Registry.CurrentUser.OpenSubKey(path)
            ' Gives Nothing when the value is absent, which the Reset test relies on. The key
            ' itself always exists once Open has run.
            Return key.GetValue(name)
        End Using
    End Function

    ''' <summary>
    ''' Clicks the button, closes each message box it shows, and counts them.
    ''' </summary>
    Private Function Press(button As Button) As Integer
        ' A set, so a box that is still open on a later tick is counted only once.
        Dim shown As New HashSet(Of Form)
        ' A Windows Forms timer ticks on the UI thread, and a modal message box keeps pumping that
        ' thread's messages, so the ticks run while PerformClick is still blocked inside the
        ' handler.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' ToList takes a snapshot because closing a box changes Application.OpenForms
                    ' while it is being read.
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                        If shown.Add(box) Then box.Close()
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return shown.Count
    End Function

    ''' <summary>
    ''' Raises a control's event as the control does when the user works it.
    ''' </summary>
    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        ' Only non-public instance methods are looked up, which covers the protected On… methods
        ' that raise the events.
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Private Function PageInFront() As Panel
        ' Child index 0 is the front of the z-order, so the panel with the lower index is the one
        ' shown.
        Return If(form.Controls.GetChildIndex(form.Tweaking) < form.Controls.GetChildIndex(form.AboutPanel),
                  form.Tweaking, form.AboutPanel)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form?.Dispose()
    End Sub

    <Fact>
    Public Sub Opening_shows_the_stored_size_and_delay_on_the_Home_page()
        Open(600, 300)
        Assert.Equal({"600", "300"}, {form.Width.Text, form.Delay.Text})
        Assert.Equal({600, 300}, {form.TrackBar1.Value, form.TrackBar2.Value})
        Assert.False(form.CheckBox1.Checked OrElse form.CheckBox2.Checked)
        Assert.Same(form.Tweaking, PageInFront())
        Assert.True(form.Tweak.Font.Bold AndAlso Not form.About.Font.Bold)
    End Sub

    <Fact>
    Public Sub Opening_reads_the_markers_and_falls_back_to_250_and_400()
        ' With 1 and 1000000 stored, the test expects both boxes ticked and the text to fall back
        ' to 250 and 400.
        Open(1, 1000000)
        Assert.True(form.CheckBox1.Checked AndAlso form.CheckBox2.Checked)
        Assert.Equal({"250", "400"}, {form.Width.Text, form.Delay.Text})

        Open(Nothing, 300)
        Assert.False(form.CheckBox1.Checked)
        Assert.Equal("250", form.Width.Text)
    End Sub

    <Fact>
    Public Sub Moving_a_slider_copies_its_value_into_its_box()
        Open(600, 300)
        ' Setting Value in code does not raise Scroll, so the scroll is raised by hand.
        form.TrackBar1.Value = 700
        Raise(form.TrackBar1, "OnScroll", EventArgs.Empty)
        form.TrackBar2.Value = 900
        Raise(form.TrackBar2, "OnScroll", EventArgs.Empty)
        Assert.Equal({"700", "900"}, {form.Width.Text, form.Delay.Text})
    End Sub

    <Fact>
    Public Sub Ticking_a_box_greys_its_group_and_unticking_enables_it()
        Open(600, 300)
        form.CheckBox1.Checked = True
        Assert.Equal({False, True}, {form.GroupBox1.Enabled, form.GroupBox2.Enabled})
        form.CheckBox2.Checked = True
        Assert.Equal({False, False}, {form.GroupBox1.Enabled, form.GroupBox2.Enabled})
        form.CheckBox1.Checked = False
        form.CheckBox2.Checked = False
        Assert.Equal({True, True}, {form.GroupBox1.Enabled, form.GroupBox2.Enabled})
    End Sub

    <Fact>
    Public Sub Apply_stores_the_typed_values_or_the_markers_as_DWORDs()
        Open(600, 300)
        form.Width.Text = "720"
        form.Delay.Text = "150"
        Assert.Equal(1, Press(form.Applybtn))
        Assert.Equal(Of Object)(720, Stored(Taskband, "MaxThumbSizePx"))
        Assert.Equal(Of Object)(150, Stored(Advanced, "ExtendedUIHoverTime"))

        form.CheckBox1.Checked = True
        form.CheckBox2.Checked = True
        Assert.Equal(1, Press(form.Applybtn))
        Assert.Equal(Of Object)(1, Stored(Taskband, "MaxThumbSizePx"))
        Assert.Equal(Of Object)(1000000, Stored(Advanced, "ExtendedUIHoverTime"))
    End Sub

    <Fact>
    Public Sub Apply_with_text_that_is_not_a_number_shows_the_failure_and_keeps_the_value()
        Open(600, 300)
        form.Width.Text = "abc"
        form.Delay.Text = "abc"
        ' The test expects three message boxes and the stored 600 and 300 left as they were.
        Assert.Equal(3, Press(form.Applybtn))
        Assert.Equal(Of Object)(600, Stored(Taskband, "MaxThumbSizePx"))
        Assert.Equal(Of Object)(300, Stored(Advanced, "ExtendedUIHoverTime"))
    End Sub

    <Fact>
    Public Sub Reset_shows_250_and_400_removes_the_size_and_stores_400()
        Open(600, 300)
        Assert.Equal(1, Press(form.Resetbtn))
        Assert.Equal({"250", "400"}, {form.Width.Text, form.Delay.Text})
        Assert.Equal({250, 400}, {form.TrackBar1.Value, form.TrackBar2.Value})
        ' Reset removes the size value, so Stored gives Nothing.
        Assert.Null(Stored(Taskband, "MaxThumbSizePx"))
        Assert.Equal(Of Object)(400, Stored(Advanced, "ExtendedUIHoverTime"))
    End Sub

    <Fact>
    Public Sub Reset_with_no_size_stored_still_stores_400()
        Open(Nothing, 300)
        Assert.Equal(1, Press(form.Resetbtn))
        Assert.Equal(Of Object)(400, Stored(Advanced, "ExtendedUIHoverTime"))
    End Sub

    <Fact>
    Public Sub The_page_links_bring_their_page_to_the_front_in_bold()
        Open(600, 300)
        ' The event arguments need a link, so the label's first link is used.
        Raise(form.About, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.About.Links(0)))
        Assert.Same(form.AboutPanel, PageInFront())
        Assert.True(form.About.Font.Bold AndAlso Not form.Tweak.Font.Bold)
        Raise(form.Tweak, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.Tweak.Links(0)))
        Assert.Same(form.Tweaking, PageInFront())
        Assert.True(form.Tweak.Font.Bold AndAlso Not form.About.Font.Bold)
    End Sub
End Class
