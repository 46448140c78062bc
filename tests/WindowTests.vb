Imports System.IO
Imports Settings = net.homeip.ralsanix.amaban.My.MySettings

' The settings window, the about window.
Public Class WindowTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens the settings window from the menu, changes every kind of field, and confirms with
    ''' Button1. The test then checks that the main window uses the new values and that a newly
    ''' started main window reads them back.
    ''' </summary>
    <Fact>
    Public Sub ConfirmedSettingsTakeEffectAndAreKept()
        WriteIni({{"B000000001", "0"}})
        Dim form As Form1 = Start()
        Ui.Run(Sub() form.設定ToolStripMenuItem1.PerformClick())
        Dim window As Setting = Opened(Of Setting)()

        Ui.Run(Sub()
                   ' 15 is the interval shown when amaban.ini has no line for it.
                   Assert.Equal(15D, window.IntervalNumericUpDown.Value)
                   window.IntervalNumericUpDown.Value = 60
                   window.AmazonPasswordTextBox.Text = "shop secret"
                   window.EnableTurboCheckBox.Checked = True
                   window.SendMailCheckBox.Checked = True
                   window.SMTPServerTextBox.Text = "127.0.0.1"
                   window.SubjectTextBox.Text = "入荷しました"
                   window.PassTextBox.Text = "mail secret"
                   window.SoundEnabledCheckBox.Checked = False
                   window.SoundFileTextBox.Text = "/tmp/ding.wav"
                   window.Button1.PerformClick()
               End Sub)

        Assert.True(window.IsDisposed)
        ' The confirmed values reach the open main window's fields at once, with no restart.
        Assert.Equal(60, form.interval)
        Assert.True(form.enableTurbo)
        Assert.Equal("入荷しました", form.Subject)
        Assert.Equal("shop secret", Settings.Default.AmazonPassword)
        ' The mail password must not appear as plain text in amaban.ini, yet the second window
        ' below still reads it back.
        Assert.DoesNotContain("mail secret", File.ReadAllText(Path.Combine(Dir, "amaban.ini")))

        ' A second main window, started fresh in this test's folder, must load every value the
        ' first one confirmed.
        Dim again As Form1 = Start()
        Assert.Equal(60, again.interval)
        Assert.True(again.enableTurbo)
        Assert.True(again.sendMailFlag)
        Assert.Equal("127.0.0.1", again.SMTPServer)
        Assert.Equal("入荷しました", again.Subject)
        Assert.Equal("mail secret", again.pass)
        Assert.False(again.soundEnabled)
        Assert.Equal("/tmp/ding.wav", again.soundFile)
    End Sub

    <Fact>
    Public Sub CancelChangesNothing()
        WriteIni({{"B000000001", "0"}})
        ' Settings.Default lasts for the whole test process, so a known value is set before the
        ' window can change it.
        Settings.Default.AmazonPassword = "before"
        Dim form As Form1 = Start()
        Ui.Run(Sub() form.設定ToolStripMenuItem1.PerformClick())
        Dim window As Setting = Opened(Of Setting)()

        Ui.Run(Sub()
                   window.IntervalNumericUpDown.Value = 60
                   window.AmazonPasswordTextBox.Text = "after"
                   window.Button2.PerformClick()
               End Sub)

        Assert.True(window.IsDisposed)
        Assert.Equal(15, form.interval)
        Assert.Equal("before", Settings.Default.AmazonPassword)
        ' No Interval line means Cancel wrote none of the settings to amaban.ini.
        Assert.DoesNotContain("Interval", File.ReadAllText(Path.Combine(Dir, "amaban.ini")))
    End Sub

    <Fact>
    Public Sub TheAboutWindowShowsTheVersionAndClosesWithOK()
        ' A 0-by-2 array gives ItemNum=0 and no ASIN or Order lines.
        WriteIni(New String(-1, 1) {})
        Dim form As Form1 = Start()

        Ui.Run(Sub() form.バージョン情報ToolStripMenuItem.PerformClick())
        Dim about As Version = Opened(Of Version)()

        ' Runner makes the test assembly the entry assembly, so this is its plain version number.
        Assert.Contains(Application.ProductVersion, Ui.Run(Function() about.Label2.Text))
        Ui.Run(Sub() about.Button2.PerformClick())
        Assert.True(about.IsDisposed)
    End Sub
End Class
