Imports WindowsApplication1
Imports Xunit

''' <summary>
''' These tests drive the forms through their controls, as a user would, and check the one shared
''' default settings object. That object keeps its values between tests, so several tests call
''' Reload first to drop in-memory edits that earlier tests left behind.
''' </summary>
Public Class FormsTests

    ''' <summary>
    ''' This is the same settings instance that the forms read and write, so any value set here is
    ''' what a form shows when it loads.
    ''' </summary>
    Private Shared ReadOnly Property Settings As WindowsApplication1.My.MySettings
        Get
            Return WindowsApplication1.My.MySettings.Default
        End Get
    End Property

    <Fact>
    Public Sub StartPrintingTogglesTheTimer()
        Dim f As New frmMain
        f.Show()
        f.btnStart.PerformClick()
        Assert.True(f.timerMain.Enabled)
        Assert.False(f.btnSettings.Enabled)
        Assert.Equal("Stop Printing", f.btnStart.Text)
        Assert.StartsWith("Application Started...", f.tbStatus.Text)

        ' A second click on the same button stops printing and undoes every change that the first
        ' click made.
        f.btnStart.PerformClick()
        Assert.False(f.timerMain.Enabled)
        Assert.True(f.btnSettings.Enabled)
        Assert.Equal("Start Printing", f.btnStart.Text)
        Assert.EndsWith("Application Stopped." & vbNewLine, f.tbStatus.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrinterSettingsLoadShowsTheStoredValues()
        Settings.Printer = "4"
        Settings.BadgeHeight = 300
        Settings.NameBold = "No"
        Settings.BCAlignment = "Center"
        Dim f As New frmSettings
        f.Show()
        Assert.Equal("4", f.tbPrinter.Text)
        ' The stored 300 is shown divided by 39.3 and rounded to two places: 300 / 39.3 = 7.633…,
        ' which is shown as "7.63".
        Assert.Equal(Format(300 / 39.3, "0.00"), f.tbBadgeHeight.Text)
        Assert.Equal("No", f.cbNameFontBold.SelectedItem)
        Assert.Equal("Center", f.cbBCFontAlignment.SelectedItem)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrinterSettingsSaveStoresWhatWasTyped()
        Dim f As New frmSettings
        f.Show()
        f.tbPrinter.Text = "7"
        f.tbBadgeWidth.Text = "2"
        f.tbNameFontSize.Text = "30"
        f.cbCompanyFontAlignment.SelectedItem = "Right"
        f.btnSave.PerformClick()
        Settings.Reload()
        Assert.Equal("7", Settings.Printer)
        ' The typed "2" is multiplied back by 39.3 to give 78.6, and the integer setting holds
        ' that as 79.
        Assert.Equal(79, Settings.BadgeWidth)
        Assert.Equal(30, Settings.NameFontSize)
        Assert.Equal("Right", Settings.CompanyAlignment)
    End Sub

    <Fact>
    Public Sub PrinterSettingsUneditedSaveChangesNothing()
        ' Every Integer setting is set to 300 and every other setting keeps its value. The 300
        ' survives the trip out and back: it is shown as 7.63, and 7.63 × 39.3 = 299.86, which
        ' rounds back to 300.
        For Each p As Configuration.SettingsProperty In Settings.Properties
            Settings(p.Name) = If(p.PropertyType Is GetType(Integer), 300, Settings(p.Name))
        Next
        Dim before = Stored()
        Dim f As New frmSettings
        f.Show()
        f.btnSave.PerformClick()
        Settings.Reload()
        ' Reload makes the comparison use what was actually persisted, not what is still in
        ' memory.
        Assert.Equal(before, Stored())
    End Sub

    <Fact>
    Public Sub PrinterSettingsCancelWritesNothing()
        Settings.Reload()
        Dim before = Stored()
        Dim f As New frmSettings
        f.Show()
        f.tbPrinter.Text = "9"
        f.btnCancel.PerformClick()
        ' The check runs both before and after Reload, so Cancel must leave both the in-memory
        ' values and the stored values unchanged.
        Assert.Equal(before, Stored())
        Settings.Reload()
        Assert.Equal(before, Stored())
    End Sub

    <Fact>
    Public Sub PrinterSettingsResetStoresTheDefaults()
        Settings.BadgeWidth = 1
        Settings.SNAlignment = "Right"
        Dim f As New frmSettings
        f.Show()
        f.btnReset.PerformClick()
        Settings.Reload()
        For Each p As Configuration.SettingsProperty In Settings.Properties
            ' Each default is compared with the value's text form.
            Assert.Equal(p.DefaultValue, Settings(p.Name).ToString())
        Next
    End Sub

    <Fact>
    Public Sub PrinterSettingsSaveRefusesALengthThatIsNotANumber()
        Settings.Reload()
        Dim before = Stored()
        Dim f As New frmSettings
        f.Show()
        f.tbPrinter.Text = "8"
        f.tbNameOffsetTop.Text = "wide"
        Dim shown As Boolean = False
        ' The click below blocks while the save is refused. A Windows Forms timer fires on the
        ' message loop, so it can still tick during that wait. The tick closes the most recently
        ' opened form and records whether that form was a window other than f.
        Dim answer As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler answer.Tick, Sub()
                                    answer.Stop()
                                    Dim box = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).Last()
                                    shown = box IsNot f
                                    box.Close()
                                End Sub
        answer.Start()
        f.btnSave.PerformClick()
        Assert.True(shown)
        ' A refused save keeps the settings form open.
        Assert.True(f.Visible)
        Assert.Equal(before, Stored())
        f.Close()
        Settings.Reload()
        Assert.Equal(before, Stored())
    End Sub

    ' Every setting as Name=value, in a fixed order.
    Private Shared Function Stored() As String
        ' Sorting by name gives two snapshots the same order no matter how Properties enumerates
        ' them, so comparing the strings is meaningful.
        Return String.Join(";", From p As Configuration.SettingsProperty In Settings.Properties
                                Order By p.Name Select p.Name & "=" & Settings(p.Name).ToString())
    End Function

End Class
