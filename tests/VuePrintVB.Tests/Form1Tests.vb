''' <summary>
''' Uses Form1 as a person does: presses its buttons and answers the dialogs that they open. The printer is the
''' print dialog's default CUPS queue; what reaches it is read from PRINTER_DIR/NAME.prn (test.sh sets both up).
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own Form1
    ''' and constructor.
    ''' </summary>
    Private ReadOnly form As New VuePrintVB.Form1
    ''' <summary>
    ''' Base path for the default printer: whatever is sent is appended to this path plus ".prn",
    ''' and a file at this path plus ".reply" is what the printer answers to a query.
    ''' </summary>
    Private ReadOnly printerFile As String = IO.Path.Combine(Environment.GetEnvironmentVariable("PRINTER_DIR"),
                                                             New Drawing.Printing.PrinterSettings().PrinterName)

    ''' <summary>
    ''' Clears what earlier tests left, so Sent() starts out empty and the printer does not answer
    ''' unless a test writes a ".reply" file. Showing the form matters because a control of a form
    ''' that is not shown reports Visible as False.
    ''' </summary>
    Public Sub New()
        IO.File.Delete(printerFile & ".prn")
        IO.File.Delete(printerFile & ".reply")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Searches all nested controls and takes the first match; a name that matches nothing throws
    ''' and fails the test.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Private Function Sent() As String
        ' Nothing written yet reads as "", which lets tests assert that nothing was sent.
        If Not IO.File.Exists(printerFile & ".prn") Then Return ""
        ' Code page 28591 maps each byte to the character of the same value, so control bytes such
        ' as 2 and 27 compare equal to Chr(2) and Chr(27).
        Return Text.Encoding.GetEncoding(28591).GetString(IO.File.ReadAllBytes(printerFile & ".prn"))
    End Function

    ''' <summary>
    ''' Presses the button and answers each dialog that it opens with the next answer: the text of the dialog's
    ''' button to press, or the path of a file to open in a file dialog.
    ''' </summary>
    Private Sub Press(ByVal button As Button, ByVal ParamArray answers As String())
        ' A dialog that is still closing can be seen again on the next tick; remembering it keeps
        ' one dialog from using up two answers.
        Dim answered As Form = Nothing
        ' A Windows Forms timer ticks on the UI thread, and those ticks keep running inside a
        ' modal dialog's message loop while PerformClick waits.
        Dim timer As New Timer With {.Interval = 50}
        Dim n As Integer = 0

        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If TypeOf dialog Is VuePrintVB.Form1 OrElse dialog Is answered OrElse Not dialog.Visible Then Continue For
                    answered = dialog
                    Dim answer As String = answers(n)
                    n += 1
                    ' Stopping after the last answer keeps answers(n) in range when a later window
                    ' appears.
                    If n = answers.Length Then timer.Stop()
                    For Each box As ComboBox In All(Of ComboBox)(dialog)
                        ' In a file dialog the file name is typed into a drop-down style combo box
                        ' and the button to press becomes "Open". For example, answers (file,
                        ' "OK") fill and open the file dialog, then press OK in the print dialog
                        ' that follows.
                        If IO.File.Exists(answer) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown Then box.Text = answer : answer = "Open"
                    Next
                    ' First throws when the dialog has no button with that text, which fails the
                    ' test instead of leaving the dialog open.
                    All(Of Button)(dialog).First(Function(b) b.Text = answer).PerformClick()
                    Exit For
                Next
            End Sub
        ' With no answers the timer never starts, so buttons that open no dialog, such as the
        ' presets, are simply clicked.
        If answers.Length > 0 Then timer.Start()
        ' Returns only after every modal dialog that the click opened has closed.
        button.PerformClick()
        timer.Dispose()
    End Sub

    Private Shared Function All(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        ' Walks the whole tree: it yields matches from deeper levels first, then the parent's
        ' direct children of type T.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) All(Of T)(c)).Concat(parent.Controls.OfType(Of T)())
    End Function

    Private Sub Raise(ByVal control As Control, ByVal onEvent As String)
        ' The On* methods are protected, so reflection calls them. They are virtual, so the
        ' control's own override runs and its event handlers fire as if the user had clicked.
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Sub SelectTab(ByVal page As String)
        Find(Of TabControl)(form, "TabControl1").SelectedTab = Find(Of TabPage)(form, page)
    End Sub

    ''' <summary>
    ''' A click and then a double-click on the logo reveal the service page. Selecting its tab makes
    ''' its controls report Visible.
    ''' </summary>
    Private Sub ShowServicePage()
        Dim logo As PictureBox = Find(Of PictureBox)(form, "PictureBox1")
        Raise(logo, "OnClick")
        Raise(logo, "OnDoubleClick")
        SelectTab("TabPage6")
    End Sub

    Private Shared Function Lines(ByVal ParamArray fields As String()) As String
        ' Turns "|" into a tab and ends each field with CRLF, for example Lines("A:|1|INCH") gives
        ' "A:" & vbTab & "1" & vbTab & "INCH" & vbCrLf.
        Return String.Concat(fields.Select(Function(f) f.Replace("|", vbTab) & vbCrLf))
    End Function

    <Fact>
    Public Sub StartShowsTheTabsAndTheirImages()
        Dim tabs As TabControl = Find(Of TabControl)(form, "TabControl1")

        Assert.Equal({"General", "Page Setup", "System Setup", "After Print Setup", "Interface Setup", ""},
                     tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        Assert.Equal(New Drawing.Size(194, 63), Find(Of PictureBox)(form, "PictureBox1").Image.Size)
        Assert.Equal(New Drawing.Size(104, 104), Find(Of PictureBox)(form, "PictureBox2").Image.Size)
        Assert.Equal(New Drawing.Size(104, 104), Find(Of PictureBox)(form, "PictureBox3").Image.Size)
    End Sub

    <Fact>
    Public Sub PresetsPutBackTheirOwnValues()
        Dim maxLength As NumericUpDown = Find(Of NumericUpDown)(form, "BoxMaxMediaLength")
        Dim shift As NumericUpDown = Find(Of NumericUpDown)(form, "BoxHorizontalShift")
        Dim settingsLock As DomainUpDown = Find(Of DomainUpDown)(form, "BoxSettingsLock")
        Dim speed As DomainUpDown = Find(Of DomainUpDown)(form, "BoxPrintSpeed")

        ' Each value set here matches none of the presets, so every assertion below shows that the
        ' button wrote that value itself.
        maxLength.Value = 30 : shift.Value = 0.5D : settingsLock.Text = "On" : speed.Text = "2 IPS"
        Press(Find(Of Button)(form, "Button4"))
        Assert.Equal({15D, 0D}, {maxLength.Value, shift.Value})
        Assert.Equal({"Off", "4 IPS"}, {settingsLock.Text, speed.Text})

        Press(Find(Of Button)(form, "Button5"))
        Assert.Equal({10D, -0.1D}, {maxLength.Value, shift.Value})
        Assert.Equal("On", settingsLock.Text)

        Press(Find(Of Button)(form, "Button6"))
        Assert.Equal({10D, 0D}, {maxLength.Value, shift.Value})
        Assert.Equal("Off", settingsLock.Text)
    End Sub

    <Fact>
    Public Sub ModelChoiceSwitchesTheModelsControls()
        Dim modelControls As Control() = {Find(Of Control)(form, "BoxEmulationSelect"), Find(Of Control)(form, "Label12"),
                                          Find(Of Control)(form, "BoxMediaPowerUp"), Find(Of Control)(form, "Label25")}

        Find(Of RadioButton)(form, "RadioButton2").PerformClick()
        Assert.Equal({False, False, True, True}, modelControls.Select(Function(c) c.Enabled))
        ' Visible is checked only after the tab that holds the control is selected, because
        ' controls on a hidden tab page report False.
        SelectTab("TabPage3")
        Assert.True(Find(Of Control)(form, "BoxModeRepeatKey2").Visible)
        Assert.False(Find(Of Control)(form, "BoxModeRepeatKey").Visible)

        SelectTab("TabPage5")
        Find(Of RadioButton)(form, "RadioButton1").PerformClick()
        Assert.Equal({True, True, False, False}, modelControls.Select(Function(c) c.Enabled))
        SelectTab("TabPage3")
        Assert.False(Find(Of Control)(form, "BoxModeRepeatKey2").Visible)
        Assert.True(Find(Of Control)(form, "BoxModeRepeatKey").Visible)
    End Sub

    <Fact>
    Public Sub SmallMediaAdjustmentEnablesTheLengthOnlyWhenOn()
        Dim adjustment As DomainUpDown = Find(Of DomainUpDown)(form, "BoxSmallMediaAdj")
        Dim length As Control() = {Find(Of Control)(form, "BoxSmallMediaLength"), Find(Of Control)(form, "Label10")}

        SelectTab("TabPage1")
        ' Two steps down from the starting item land on "Off", and one step up returns to "On".
        ' Each step runs the form's change handler, which sets Enabled.
        adjustment.DownButton()
        adjustment.DownButton()
        Assert.Equal("Off", adjustment.Text)
        Assert.Equal({False, False}, length.Select(Function(c) c.Enabled))
        adjustment.UpButton()
        Assert.Equal("On", adjustment.Text)
        Assert.Equal({True, True}, length.Select(Function(c) c.Enabled))
    End Sub

    <Fact>
    Public Sub LogoShowsAndHidesTheServicePage()
        Dim servicePage As Control() = {"Button10", "Label38", "Button9", "Label37", "Button11", "Label36", "BoxStatus"}.
            Select(Function(name) Find(Of Control)(form, name)).ToArray()

        ShowServicePage()
        Assert.Equal("PB", Find(Of TabPage)(form, "TabPage6").Text)
        Assert.All(servicePage, Sub(c) Assert.True(c.Visible, c.Name))

        ' A single click with no double-click after it hides the page again and clears the tab's
        ' text.
        Raise(Find(Of PictureBox)(form, "PictureBox1"), "OnClick")
        Assert.Equal("", Find(Of TabPage)(form, "TabPage6").Text)
        Assert.All(servicePage, Sub(c) Assert.False(c.Visible, c.Name))
    End Sub

    <Fact>
    Public Sub SendWritesTheConfiguration()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Dim expected As String

        ' The preset first sets known values, which the expected text below then matches.
        Press(Find(Of Button)(form, "Button6"))
        Press(Find(Of Button)(form, "Button3"), "OK")
        ' Regional settings with a decimal comma send the same text.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Press(Find(Of Button)(form, "Button3"), "OK")
        ' The thread's culture outlives this test, so it is put back before the asserts can fail.
        Threading.Thread.CurrentThread.CurrentCulture = culture

        expected = Lines("~!!", Chr(2) & Chr(27) & "~A",
                           "PRINT SPEED:|4 IPS", "PRINT DARKNESS:|10", "DARKNESS ADJUST:|0", "PRINT METHOD:|DT",
                           "CONTINUOUS MEDIA LENGTH:|4.00|INCH", "VERTICAL POSITION:|0.00|INCH",
                           "HORIZONTAL SHIFT:|0.00|INCH", "MEDIA SENSOR:|See Through", "SMALL MEDIA ADJUSTMENT:|Off",
                           "SMALL MEDIA LENGTH:|1.00|INCH", "SYMBOL SET:|PM",
                           "SENSOR LEVEL:|1.5|V", "BUZZER SELECT:|On", "METRIC/INCH:|Inch", "MAX MEDIA LENGTH:|10.00|INCH",
                           "SETTINGS LOCK:|Off", "KEYBOARD LOCK:|Off", "CONTROL CODE:|STD", "EMULATION SELECT:|DM4",
                           "MEDIA POWER UP:|Off",
                           "AUTOCONFIGURE:|On", "FUNCTION SELECT:|Tear", "CUTTER ACTION:|Backfeed",
                           "PAPER POSITION:|0.00|INCH", "MODE/REPEAT KEY:|Disabled",
                           "RS-232C BAUD:|9600", "RS-232C PARITY:|None", "RS-232C LENGTH:|8|bits",
                           "RS-232C STOP BIT:|1|bits", "RS-232C X-ON:|Yes", "IEEE 1284:|On",
                           "END")
        ' Both sends are appended to the same ".prn" file, so it holds the configuration twice,
        ' once per culture, and the two copies must be identical.
        Assert.Equal(expected & expected, Sent())
    End Sub

    <Fact>
    Public Sub SendTakesThePrintMethodAndTheChosenModelsRepeatKey()
        Find(Of RadioButton)(form, "RadioButton2").PerformClick()
        Find(Of DomainUpDown)(form, "BoxModeRepeatKey2").Text = "Last One"
        Find(Of DomainUpDown)(form, "BoxPrintMethod").Text = "Thermal Transfer"
        Press(Find(Of Button)(form, "Button3"), "OK")

        ' Contains is enough here, since only these two lines depend on the changed choices.
        Assert.Contains(Lines("PRINT METHOD:|TT"), Sent())
        Assert.Contains(Lines("MODE/REPEAT KEY:|Last One"), Sent())
    End Sub

    <Fact>
    Public Sub SendFileSendsTheFileUnchanged()
        Dim file As String = IO.Path.GetTempFileName()
        ' The bytes include 0, CR, LF and values above 127, which any text encoding or line-ending
        ' change would alter.
        Dim bytes As Byte() = {2, 27, 0, 13, 10, 65, 255, 128}

        IO.File.WriteAllBytes(file, bytes)
        ' The first answer fills the open-file dialog and the second confirms the print dialog.
        Press(Find(Of Button)(form, "Button1"), file, "OK")
        IO.File.Delete(file)

        ' Raw bytes are compared here rather than Sent(), so no decoding step stands between the
        ' file and the check.
        Assert.Equal(bytes, IO.File.ReadAllBytes(printerFile & ".prn"))
    End Sub

    <Fact>
    Public Sub PrintConfigSendsTheCommand()
        Press(Find(Of Button)(form, "Button2"), "OK")

        Assert.Equal(Chr(2) & "Z~WC" & vbCrLf, Sent())
    End Sub

    <Fact>
    Public Sub PneOnAndOffSendTheirCommands()
        ShowServicePage()
        Press(Find(Of Button)(form, "Button10"), "OK")
        Assert.Equal("~!/1", Sent())
        Assert.Equal("command sent: ~!/1", Find(Of TextBox)(form, "BoxStatus").Text)

        Press(Find(Of Button)(form, "Button9"), "OK")
        ' Commands are appended with no separator, so the file holds both commands in the order
        ' they were sent.
        Assert.Equal("~!/1~!/0", Sent())
        Assert.Equal("command sent: ~!/0", Find(Of TextBox)(form, "BoxStatus").Text)
    End Sub

    <Fact>
    Public Sub CancellingThePrintDialogSendsNothing()
        Dim status As TextBox = Find(Of TextBox)(form, "BoxStatus")

        Press(Find(Of Button)(form, "Button3"), "Cancel")
        Press(Find(Of Button)(form, "Button2"), "Cancel")
        ShowServicePage()
        Press(Find(Of Button)(form, "Button10"), "Cancel")
        Assert.Equal("Action canceled", status.Text)
        ' The status is cleared first, so the next assert shows that the second cancel wrote the
        ' message again.
        status.Text = ""
        Press(Find(Of Button)(form, "Button9"), "Cancel")
        Assert.Equal("Action canceled", status.Text)

        Assert.Equal("", Sent())
    End Sub

    <Fact>
    Public Sub PneStatusShowsThePrintersAnswer()
        Dim status As TextBox = Find(Of TextBox)(form, "BoxStatus")

        IO.File.WriteAllText(printerFile & ".reply", "OK12")
        ShowServicePage()
        Press(Find(Of Button)(form, "Button11"), "OK")
        Assert.Equal("OK12", status.Text)
        ' The query's own command is appended to ".prn" as well, alongside the reply being read.
        Assert.Equal("~!|", Sent())

        IO.File.Delete(printerFile & ".reply")
        Press(Find(Of Button)(form, "Button11"), "OK")
        ' Without a ".reply" file the query reports failure, and the form shows that in place of
        ' an answer.
        Assert.Equal("Query Failed", status.Text)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim timer As New Timer With {.Interval = 50}
        Dim ticks As Integer = 0

        ' The first tick presses Exit on the window that Main opened; a window still open at a later tick is closed.
        AddHandler timer.Tick,
            Sub()
                ' The test's own form is also a Form1, so it is excluded in order to find the
                ' window that Main opened.
                Dim main As Form = Application.OpenForms.OfType(Of VuePrintVB.Form1)().FirstOrDefault(Function(f) f IsNot form)
                If main Is Nothing Then Return
                ticks += 1
                If ticks = 1 Then Find(Of Button)(main, "Button7").PerformClick() Else main.Close()
            End Sub
        timer.Start()
        ' Main runs its own message loop and returns only when its window closes. If Exit works,
        ' no later tick finds a window, so ticks stays at 1; if it does not, the window is closed
        ' on the next tick and the test fails on the count instead of hanging.
        VuePrintVB.Form1.Main()
        timer.Dispose()

        Assert.Equal(1, ticks)
    End Sub
End Class
