Imports System.Reflection
Imports DevExpress.XtraTab

''' <summary>
''' Each test starts Form1 as the program does, through My.Application's OnCreateMainForm, and
''' shows it (under Xvfb where there is no display).
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Subclassing the project's My.MyApplication gives the test the protected OnCreateMainForm, so
    ''' Form1 is built the way the application framework builds it at startup.
    ''' </summary>
    Private Class Program
        Inherits Global.Gold_DriveSpace.My.MyApplication

        ''' <summary>
        ''' Shows the form and pumps pending messages once, so that load-time handlers, layout and
        ''' the first paint have run before any assertion reads the controls.
        ''' </summary>
        Public Function StartMainForm() As Form1
            OnCreateMainForm()
            MainForm.Show()
            Application.DoEvents()
            Return CType(MainForm, Form1)
        End Function
    End Class

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test gets its own
    ''' application object and form. app must stay declared above form: field initializers run in
    ''' order, and StartMainForm is called on app.
    ''' </summary>
    Private ReadOnly app As New Program()
    Private ReadOnly form As Form1 = app.StartMainForm()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>Chooses a page through XtraTabControl2 and checks that it alone is shown.</summary>
    Private Sub ShowPage(page As XtraTabPage)
        ' Pumping messages lets the tab control switch pages. The assert then expects exactly one
        ' visible page, the chosen one, because a TabControl hides every unselected page.
        form.XtraTabControl2.SelectedTabPage = page
        Application.DoEvents()
        Assert.Equal({page.Name}, form.XtraTabControl2.TabPages.Cast(Of TabPage)().Where(Function(p) p.Visible).Select(Function(p) p.Name))
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowOnItsHomeTabAndClosingItEndsTheProgram()
        Assert.Equal("Gold! DriveSpace 4.0", form.Text)
        ' This order matters: ClickingATabHeaderShowsItsPage relies on index 3 being TabSettings.
        Assert.Equal({"TabHome", "XtraTabPage2", "TabActivation", "TabSettings", "TabAbout"},
                     form.XtraTabControl2.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
        Assert.Same(form.TabHome, form.XtraTabControl2.SelectedTabPage)
        Assert.True(form.TabHome.Visible)
        For Each image In {form.TabHome.Image, form.XtraTabPage2.Image, form.TabActivation.Image, form.TabSettings.Image,
                           form.TabAbout.Image, form.PictureBox1.Image, form.PictureBox2.Image, form.PictureBox3.Image,
                           form.KryptonGroup2.StateCommon.Back.Image, form.KryptonPanel2.StateCommon.Image}
            Assert.NotNull(image)
        Next
        Assert.NotNull(form.niNotify.Icon)
        ' A Windows Forms timer ticks only while a message loop runs, so this Close happens about
        ' 200 ms after app.Run starts its loop. The handler stops the timer first, so Close is
        ' called once. Run blocks until its loop ends, and the test expects closing the main form
        ' to end it and leave the form disposed.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    form.Close()
                                End Sub
        closer.Start()
        app.Run(New String() {})
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HomeTabShowsStatusUpdateActivationAndStatistics()
        ' Leaving the Home tab and coming back checks that its content survives a page switch, not
        ' only the first display.
        ShowPage(form.XtraTabPage2)
        ShowPage(form.TabHome)
        Assert.Equal("Stav programu", form.KryptonLabel1.Text)
        Assert.True(form.KryptonGroup2.Visible AndAlso form.panAktual.Visible AndAlso form.panAktiv.Visible AndAlso form.KryptonGroup4.Visible)
        Assert.Equal("Kontrola nové verze programu", form.KryptonLabel3.Text)
        Assert.Equal("Aktivovat program", form.btnAktivovat.Text)
        ' CopyFromScreen reads what is really on screen, so the form must be shown. The pixel read
        ' is at mid width, 5 pixels above the bottom, for example (100, 95) for a 200 by 100
        ' group.
        Using shot As New Bitmap(form.KryptonGroup4.Width, form.KryptonGroup4.Height), screen = Graphics.FromImage(shot)
            screen.CopyFromScreen(form.KryptonGroup4.PointToScreen(Point.Empty), Point.Empty, shot.Size)
            Assert.Equal(Color.FromArgb(244, 244, 244).ToArgb(), shot.GetPixel(shot.Width \ 2, shot.Height - 5).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub DriveUsageTabShowsQuickOverviewDetailsAndHistoryChart()
        ShowPage(form.XtraTabPage2)
        ' ListOfDrives holds one entry per letter from C to Z: C is the 3rd letter and Z the 26th,
        ' so 26 − 3 + 1 = 24.
        Assert.Equal({"C", "D", "E", "F"}, {form.lblDrv1.Text, form.lblDrv2.Text, form.lblDrv3.Text, form.lblDrv4.Text})
        Assert.Equal("C", form.ListOfDrives.Items(0))
        Assert.Equal(24, form.ListOfDrives.Items.Count)
        Assert.Equal("Detaily jednotky", form.KryptonLabel42.Text)
        Assert.True(form.KryptonGroup11.Visible AndAlso form.KryptonGroup12.Visible AndAlso form.Chart1.Visible)
        Assert.Equal({"Series2", "Series5"}, form.Chart1.Series.Select(Function(s) s.Name))
        Assert.Equal(10, form.Chart1.Series(1).Points.Count)
        ' DrawToBitmap runs the chart stub's OnPaint. That method throws if a series names a
        ' legend the chart lacks, and otherwise draws a ControlDark outline, so a ControlDark
        ' pixel on the left edge shows that the paint completed.
        Using shot As New Bitmap(form.Chart1.Width, form.Chart1.Height)
            form.Chart1.DrawToBitmap(shot, New Rectangle(Point.Empty, shot.Size))
            Assert.Equal(SystemColors.ControlDark.ToArgb(), shot.GetPixel(0, shot.Height \ 2).ToArgb())
        End Using
        Assert.Equal(25, form.cbNeidentifikovanéJednotky.Items.Count)
    End Sub

    <Fact>
    Public Sub ActivationTabShowsKeyEntryProgramListAndHelpTexts()
        ShowPage(form.TabActivation)
        ' In a MaskedTextBox mask each 0 requires a digit and the dashes are fixed literals, so
        ' the key is 16 digits in four groups.
        Assert.Equal("0000-0000-0000-0000", form.tbActOverKlic.Mask)
        Assert.True(form.tbActOverMail.Visible AndAlso form.KryptonListBox1.Visible)
        Assert.Equal("Ověření klíče", form.btnOverKlic.Text)
        Assert.Contains("Aktivační klíč získáte", form.KryptonLabel12.Text)
        Assert.Contains("aktivace selže", form.KryptonLabel14.Text)
    End Sub

    <Fact>
    Public Sub ActivationKeyFieldTakesDigitsAndRefusesLetters()
        ShowPage(form.TabActivation)
        ' Assigning Text fills the digit slots in order and skips the literal dashes, so 16 digits
        ' become 1234-5678-9012-3456. Letters are refused at digit slots, which leaves the mask
        ' incomplete.
        form.tbActOverKlic.Text = "1234567890123456"
        Assert.Equal("1234-5678-9012-3456", form.tbActOverKlic.Text)
        Assert.True(form.tbActOverKlic.MaskCompleted)
        form.tbActOverKlic.Text = "abcdefghijklmnop"
        Assert.DoesNotContain("a", form.tbActOverKlic.Text)
        Assert.False(form.tbActOverKlic.MaskCompleted)
    End Sub

    <Fact>
    Public Sub SettingsTabShowsWindowOptionsAndQuickOverviewDrives()
        ShowPage(form.TabSettings)
        Assert.Equal({25, 100, 100}, {form.numOpacity.Minimum, form.numOpacity.Maximum, form.numOpacity.Value})
        Assert.Equal({False, False, True}, {form.chbOnTop.Checked, form.chbHideToSysTray.Checked, form.chbInTask.Checked})
        Dim combos = {form.KryptonComboBox1, form.KryptonComboBox2, form.KryptonComboBox3, form.KryptonComboBox4}
        Assert.Equal({"C", "D", "E", "F"}, combos.Select(Function(c) CStr(c.SelectedItem)))
        Assert.True(form.KryptonGroup13.Visible AndAlso form.KryptonGroup14.Visible)
    End Sub

    <Fact>
    Public Sub AboutTabShowsVersionLogoAndContactButtons()
        ShowPage(form.TabAbout)
        Assert.Contains("4.0", form.KryptonLabel25.Text)
        Assert.True(form.KryptonPanel2.Visible)
        Assert.Equal({"Přejít na web programu", "Zaslat email autorovi"}, {form.KryptonButton3.Text, form.KryptonButton2.Text})
    End Sub

    <Fact>
    Public Sub ClickingATabHeaderShowsItsPage()
        Dim tabs = form.XtraTabControl2
        ' Index 3 is the fourth header, TabSettings. OnMouseDown is protected, so reflection calls
        ' it through Control with a left click at the centre of that header, without moving the
        ' pointer.
        Dim header = tabs.GetTabRect(3)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, header.X + header.Width \ 2, header.Y + header.Height \ 2, 0)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tabs, {click})
        Application.DoEvents()
        Assert.Same(form.TabSettings, tabs.SelectedTabPage)
        Assert.True(form.TabSettings.Visible)
        Assert.False(form.TabHome.Visible)
    End Sub

End Class
