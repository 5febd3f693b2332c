''' <summary>The settings window, with the statistics and log options it shows.</summary>
Public Class SettingsTests
    Implements IDisposable

    Private ReadOnly Gauge As frmMain
    Private ReadOnly Settings As frmSettings

    ''' <summary>
    ''' Each test starts from a cleared store with DisplaySize 1, tips off, the slider on and theme
    ''' "0". DoEvents runs the messages queued by Show so the window's loading has finished before
    ''' any assertion.
    ''' </summary>
    Public Sub New()
        Store.Clear()
        SaveSetting("WiFiSiStr", "Options", "DisplaySize", 1)
        SaveSetting("WiFiSiStr", "Options", "WShowTips", False)
        SaveSetting("WiFiSiStr", "Options", "UseSlider", True)
        SelectedTheme = "0"
        Gauge = Store.NewGauge()
        Settings = New frmSettings
        Settings.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings.Close()
        Gauge.Dispose()
    End Sub

    <Fact>
    Public Sub LoadShowsTheStoredOptions()
        ' These expectations follow from the seeded options: DisplaySize 1 checks only CheckEdit3,
        ' UseSlider shows HScrollBar1, and theme "0" selects index 0.
        Assert.Equal(New Drawing.Size(510, 433), Settings.ClientSize)
        Assert.Equal(394, Settings.PanelControl2.Top)
        Assert.True(Settings.CheckEdit3.Checked)
        Assert.False(Settings.CheckEdit4.Checked Or Settings.CheckEdit5.Checked)
        Assert.False(Settings.CheckEdit1.Checked)
        Assert.Equal(0, Settings.ComboBoxEdit2.SelectedIndex)
        Assert.Equal(17, Settings.ComboBoxEdit1.Properties.Items.Count)
        Assert.True(Settings.HScrollBar1.Visible)
        Assert.False(Settings.CheckEdit15.Checked)
        Assert.Equal(Gauge.ProgressBarControl1.Properties.ProgressViewStyle.ToString(), Settings.ComboBoxEdit3.Text)
    End Sub

    <Fact>
    Public Sub AnOptionIsSavedAndTheGaugeFollows()
        ' The setting is expected to be saved at once, while the gauge only takes the new size,
        ' width 208, on its next Tick.
        Settings.CheckEdit5.Checked = True
        Assert.Equal("3", Store.Setting("DisplaySize"))
        Store.Tick(Gauge)
        Assert.Equal(208, Gauge.Width)
    End Sub

    <Fact>
    Public Sub SizeBoxesActAsOneRadioGroup()
        ' Unchecking the only checked size box is expected to leave it checked. DisplaySize keeps
        ' "2", the value for CheckEdit4.
        Settings.CheckEdit4.Checked = True
        Assert.False(Settings.CheckEdit3.Checked)
        Settings.CheckEdit4.Checked = False
        Assert.True(Settings.CheckEdit4.Checked)
        Assert.Equal("2", Store.Setting("DisplaySize"))
    End Sub

    <Fact>
    Public Sub AThemeRecoloursTheWindowAtOnceAndTheGaugeOnItsTick()
        Settings.ComboBoxEdit2.SelectedIndex = 2
        Assert.Equal("2", Store.Setting("SelectedTheme"))
        Assert.Equal(Drawing.Color.Firebrick, Settings.PanelControl1.Appearance.BackColor)
        Assert.Equal(Drawing.Color.Khaki, Settings.Label4.ForeColor)
        Store.Tick(Gauge)
        Assert.Equal(Drawing.Color.Firebrick, Gauge.PanelControl1.Appearance.BackColor)
    End Sub

    <Fact>
    Public Sub LogExportIsRefusedUntilAFolderIsSaved()
        ' The constructor cleared the store, so no export folder is saved; the check is expected
        ' to be undone and stored as "False".
        Settings.CheckEdit19.Checked = True
        Assert.False(Settings.CheckEdit19.Checked)
        Assert.Equal("False", Store.Setting("WExport_Use"))
    End Sub

    <Fact>
    Public Sub OpacitySliderAndSpinBoxKeepInStep()
        Settings.HScrollBar1.Value = 55
        Assert.Equal(55D, Settings.SpinEdit1.Value)
        Assert.Equal("55", Store.Setting("MainFormOpacity"))
    End Sub

    <Fact>
    Public Sub ResetZeroesTheStatistics()
        ' Non-zero limits are set first so that the reset's zeroing shows; the button handler is
        ' run by name through Store.Handle.
        StatValMin = -90 : StatValMax = -40
        Store.Handle(Settings, "SimpleButton15_Click")
        Assert.Equal(0, StatValMin)
        Assert.Equal(0, StatValMax)
    End Sub

End Class
