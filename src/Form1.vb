''' <summary>
''' Builds plain-text printer configuration and command strings from the form's controls and sends
''' them, through RawPrinterHelper, to a printer picked in a fresh PrintDialog, doing nothing when
''' that dialog is cancelled. The preset buttons fill the controls with fixed values and
''' Button3_Click reads the same controls back, so what goes out is whatever a preset or the user
''' last left in them. The radio buttons and the small-media box enable, disable or swap controls,
''' and RadioButton2 also decides which repeat-key box Button3_Click reads. Command and query
''' buttons report their outcome in BoxStatus, which single and double clicks on the picture hide
''' and show.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The single-threaded apartment is needed by the common dialogs and the COM query objects used
    ''' below.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Two dialogs run in turn, first the file and then the printer; cancelling either one
        ' means nothing is sent.
        Dim openFileDialog1 As New OpenFileDialog

        If openFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim printDialog1 As New PrintDialog

            ' A new PrinterSettings starts on the system default printer, so the dialog opens with
            ' that printer selected.
            printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

            If printDialog1.ShowDialog() = DialogResult.OK Then
                ' Calling the method defined in the RawPrinterHelper class
                ' to send a file to the specified printer.
                RawPrinterHelper.SendFileToPrinter(printDialog1.PrinterSettings.PrinterName, openFileDialog1.FileName)
            End If

        End If
End Sub

Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Dim printDialog1 As New PrintDialog
    Dim myString As String

    ' A fixed command string sent as-is, with no user input; nothing is written to BoxStatus
    ' either way.
    myString = Chr(2) & "Z" & "~WC" & vbCrLf
    printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

    If printDialog1.ShowDialog() = DialogResult.OK Then
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myString)
    End If


End Sub

Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    Dim printDialog1 As New PrintDialog
    Dim myConf As String
    Dim strN As String
    Dim strINCH As String
    Dim strV As String
    Dim strBIT As String

    ' These pieces are reused on every line: a tab separates the value from its unit and CR LF
    ' ends the line. For example, the darkness line comes out as "PRINT DARKNESS:" tab "10" CR LF.
    strN = vbCrLf
    strINCH = Chr(9) & "INCH"
    strV = Chr(9) & "V"
    strBIT = Chr(9) & "bits"

    printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

    If printDialog1.ShowDialog() = DialogResult.OK Then
        'header
        myConf = "~!!" & strN & Chr(2) & Chr(27) & "~" & "A" & strN
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myConf)

        'page setup
        myConf = "PRINT SPEED:" & Chr(9) & BoxPrintSpeed.Text & strN
        ' With no pattern the value is the plain number, e.g. darkness 10 gives "10" and sensor
        ' level 1.5 gives "1.5". The invariant culture keeps the decimal point whatever the
        ' regional settings.
        myConf = myConf & "PRINT DARKNESS:" & Chr(9) & BoxPrintDarkness.Value.ToString(CultureInfo.InvariantCulture) & strN
        myConf = myConf & "DARKNESS ADJUST:" & Chr(9) & BoxDarknessAdjust.Value.ToString(CultureInfo.InvariantCulture) & strN
        ' Only the exact text "Direct Thermal" gives DT; any other text, including an empty box,
        ' sends TT.
        If StrComp(BoxPrintMethod.Text, "Direct Thermal") = 0 Then
            myConf = myConf & "PRINT METHOD:" & Chr(9) & "DT" & strN
        Else
            myConf = myConf & "PRINT METHOD:" & Chr(9) & "TT" & strN
        End If
        ' The "###0.00" pattern always gives two decimals, so 4 becomes "4.00" and -0.1 becomes
        ' "-0.10". With the unit added the line reads "CONTINUOUS MEDIA LENGTH:" tab "4.00" tab
        ' "INCH" CR LF.
        myConf = myConf & "CONTINUOUS MEDIA LENGTH:" & Chr(9) & BoxContMediaLength.Value.ToString("###0.00", CultureInfo.InvariantCulture) & strINCH & strN
        myConf = myConf & "VERTICAL POSITION:" & Chr(9) & BoxVerticalPosition.Value.ToString("###0.00", CultureInfo.InvariantCulture) & strINCH & strN
        myConf = myConf & "HORIZONTAL SHIFT:" & Chr(9) & BoxHorizontalShift.Value.ToString("###0.00", CultureInfo.InvariantCulture) & strINCH & strN
        ' Text-only controls are sent exactly as shown, without validation, so their displayed
        ' wording is the value the printer gets.
        myConf = myConf & "MEDIA SENSOR:" & Chr(9) & BoxMediaSensor.Text & strN
        myConf = myConf & "SMALL MEDIA ADJUSTMENT:" & Chr(9) & BoxSmallMediaAdj.Text & strN
        myConf = myConf & "SMALL MEDIA LENGTH:" & Chr(9) & BoxSmallMediaLength.Value.ToString("###0.00", CultureInfo.InvariantCulture) & strINCH & strN
        myConf = myConf & "SYMBOL SET:" & Chr(9) & BoxSymbolSet.Text & strN
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myConf)

        'system setup
        myConf = "SENSOR LEVEL:" & Chr(9) & BoxSensorLevel.Value.ToString(CultureInfo.InvariantCulture) & strV & strN
        myConf = myConf & "BUZZER SELECT:" & Chr(9) & BoxBuzzerSelect.Text & strN
        myConf = myConf & "METRIC/INCH:" & Chr(9) & BoxMetricInch.Text & strN
        myConf = myConf & "MAX MEDIA LENGTH:" & Chr(9) & BoxMaxMediaLength.Value.ToString("###0.00", CultureInfo.InvariantCulture) & strINCH & strN
        myConf = myConf & "SETTINGS LOCK:" & Chr(9) & BoxSettingsLock.Text & strN
        myConf = myConf & "KEYBOARD LOCK:" & Chr(9) & BoxKeyboardLock.Text & strN
        myConf = myConf & "CONTROL CODE:" & Chr(9) & BoxControlCode.Text & strN
        myConf = myConf & "EMULATION SELECT:" & Chr(9) & BoxEmulationSelect.Text & strN
        myConf = myConf & "MEDIA POWER UP:" & Chr(9) & BoxMediaPowerUp.Text & strN
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myConf)

        'after print setup
        myConf = "AUTOCONFIGURE:" & Chr(9) & BoxAutoConfigure.Text & strN
        myConf = myConf & "FUNCTION SELECT:" & Chr(9) & BoxFunctionSelect.Text & strN
        myConf = myConf & "CUTTER ACTION:" & Chr(9) & BoxCutterAction.Text & strN
        myConf = myConf & "PAPER POSITION:" & Chr(9) & BoxPaperPosition.Value.ToString("###0.00", CultureInfo.InvariantCulture) & strINCH & strN
        ' RadioButton2 decides which of the two repeat-key boxes is read, and its CheckedChanged
        ' handler shows that same box, so the value sent always matches the one on screen.
        If RadioButton2.Checked Then
            myConf = myConf & "MODE/REPEAT KEY:" & Chr(9) & BoxModeRepeatKey2.Text & strN
        Else
            myConf = myConf & "MODE/REPEAT KEY:" & Chr(9) & BoxModeRepeatKey.Text & strN
        End If
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myConf)

        'interface setup
        myConf = "RS-232C BAUD:" & Chr(9) & BoxBaudRate.Text & strN
        myConf = myConf & "RS-232C PARITY:" & Chr(9) & BoxParity.Text & strN
        ' Length and stop bits use the plain-number form followed by tab "bits", so 8 gives "8"
        ' tab "bits".
        myConf = myConf & "RS-232C LENGTH:" & Chr(9) & BoxLength.Value.ToString(CultureInfo.InvariantCulture) & strBIT & strN
        myConf = myConf & "RS-232C STOP BIT:" & Chr(9) & BoxStopBit.Value.ToString(CultureInfo.InvariantCulture) & strBIT & strN
        myConf = myConf & "RS-232C X-ON:" & Chr(9) & BoxXON.Text & strN
        myConf = myConf & "IEEE 1284:" & Chr(9) & BoxIEEE1284.Text & strN
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myConf)

        'footer
        myConf = "END" & strN
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myConf)
    End If
End Sub

''' <summary>
''' Preset that fills every control Button3_Click reads, without sending anything. It differs from
''' Button4 only in MAX MEDIA LENGTH, 10 here against 15 there.
''' </summary>
Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    'page setup
    BoxPrintSpeed.Text = "4 IPS"
    BoxPrintDarkness.Value = 10
    BoxDarknessAdjust.Value = 0
    BoxPrintMethod.Text = "Direct Thermal"
    BoxContMediaLength.Value = 4
    BoxVerticalPosition.Value = 0
    BoxHorizontalShift.Value = 0
    BoxMediaSensor.Text = "See Through"
    BoxSmallMediaAdj.Text = "Off"
    BoxSmallMediaLength.Value = 1
    BoxSymbolSet.Text = "PM"

    'system setup
    BoxSensorLevel.Value = 1.5
    BoxBuzzerSelect.Text = "On"
    BoxMetricInch.Text = "Inch"
    BoxMaxMediaLength.Value = 10
    BoxSettingsLock.Text = "Off"
    BoxKeyboardLock.Text = "Off"
    BoxControlCode.Text = "STD"
    BoxEmulationSelect.Text = "DM4"
    BoxMediaPowerUp.Text = "Off"

    'after print setup
    BoxAutoConfigure.Text = "On"
    BoxFunctionSelect.Text = "Tear"
    BoxCutterAction.Text = "Backfeed"
    BoxPaperPosition.Value = 0
    BoxModeRepeatKey.Text = "Disabled"
    ' Both repeat-key boxes are set, so the preset holds whichever radio button is checked.
    BoxModeRepeatKey2.Text = "Disabled"

    'interface setup
    BoxBaudRate.Text = "9600"
    BoxParity.Text = "None"
    BoxLength.Value = 8
    BoxStopBit.Value = 1
    BoxXON.Text = "Yes"
    BoxIEEE1284.Text = "On"
End Sub

Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
    Application.Exit()
End Sub

''' <summary>
''' Same preset as Button6 except MAX MEDIA LENGTH, which is 15 and is sent as "15.00" tab "INCH".
''' </summary>
Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    'page setup
    BoxPrintSpeed.Text = "4 IPS"
    BoxPrintDarkness.Value = 10
    BoxDarknessAdjust.Value = 0
    BoxPrintMethod.Text = "Direct Thermal"
    BoxContMediaLength.Value = 4
    BoxVerticalPosition.Value = 0
    BoxHorizontalShift.Value = 0
    BoxMediaSensor.Text = "See Through"
    BoxSmallMediaAdj.Text = "Off"
    BoxSmallMediaLength.Value = 1
    BoxSymbolSet.Text = "PM"

    'system setup
    BoxSensorLevel.Value = 1.5
    BoxBuzzerSelect.Text = "On"
    BoxMetricInch.Text = "Inch"
    BoxMaxMediaLength.Value = 15
    BoxSettingsLock.Text = "Off"
    BoxKeyboardLock.Text = "Off"
    BoxControlCode.Text = "STD"
    BoxEmulationSelect.Text = "DM4"
    BoxMediaPowerUp.Text = "Off"

    'after print setup
    BoxAutoConfigure.Text = "On"
    BoxFunctionSelect.Text = "Tear"
    BoxCutterAction.Text = "Backfeed"
    BoxPaperPosition.Value = 0
    BoxModeRepeatKey.Text = "Disabled"
    BoxModeRepeatKey2.Text = "Disabled"

    'interface setup
    BoxBaudRate.Text = "9600"
    BoxParity.Text = "None"
    BoxLength.Value = 8
    BoxStopBit.Value = 1
    BoxXON.Text = "Yes"
    BoxIEEE1284.Text = "On"
End Sub

''' <summary>
''' A variant of the Button6 preset with two changes: HORIZONTAL SHIFT is -0.1, sent as "-0.10", and
''' SETTINGS LOCK is "On".
''' </summary>
Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    'page setup
    BoxPrintSpeed.Text = "4 IPS"
    BoxPrintDarkness.Value = 10
    BoxDarknessAdjust.Value = 0
    BoxPrintMethod.Text = "Direct Thermal"
    BoxContMediaLength.Value = 4
    BoxVerticalPosition.Value = 0
    ' A negative value, so BoxHorizontalShift must have a minimum at or below -0.1 for this
    ' assignment to be accepted.
    BoxHorizontalShift.Value = -0.1
    BoxMediaSensor.Text = "See Through"
    BoxSmallMediaAdj.Text = "Off"
    BoxSmallMediaLength.Value = 1
    BoxSymbolSet.Text = "PM"

    'system setup
    BoxSensorLevel.Value = 1.5
    BoxBuzzerSelect.Text = "On"
    BoxMetricInch.Text = "Inch"
    BoxMaxMediaLength.Value = 10
    BoxSettingsLock.Text = "On"
    BoxKeyboardLock.Text = "Off"
    BoxControlCode.Text = "STD"
    BoxEmulationSelect.Text = "DM4"
    BoxMediaPowerUp.Text = "Off"

    'after print setup
    BoxAutoConfigure.Text = "On"
    BoxFunctionSelect.Text = "Tear"
    BoxCutterAction.Text = "Backfeed"
    BoxPaperPosition.Value = 0
    BoxModeRepeatKey.Text = "Disabled"
    BoxModeRepeatKey2.Text = "Disabled"

    'interface setup
    BoxBaudRate.Text = "9600"
    BoxParity.Text = "None"
    BoxLength.Value = 8
    BoxStopBit.Value = 1
    BoxXON.Text = "Yes"
    BoxIEEE1284.Text = "On"
End Sub

Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
    Dim printDialog1 As New PrintDialog
    Dim myString As String


    ' A one-off command string sent unchanged; the status box echoes exactly what was sent, or
    ' shows "Action canceled" when the dialog is closed.
    myString = "~!/1"


    printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

    If printDialog1.ShowDialog() = DialogResult.OK Then
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myString)
        BoxStatus.Text = "command sent: " & myString
    Else
        BoxStatus.Text = "Action canceled"
    End If

End Sub

Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    Dim printDialog1 As New PrintDialog
    Dim myString As String


    ' The companion command to Button10's, handled the same way apart from the string.
    myString = "~!/0"


    printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

    If printDialog1.ShowDialog() = DialogResult.OK Then
        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myString)
        BoxStatus.Text = "command sent: " & myString
    Else
        BoxStatus.Text = "Action canceled"
    End If
End Sub

''' <summary>
''' Sends a query string and then reads a reply of up to five bytes into unmanaged memory. This
''' handler has no Handles clause, so it runs only if it is attached elsewhere.
''' </summary>
Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Dim printDialog1 As New PrintDialog
    Dim ptrToMem As IntPtr
    Dim myString As String

    Dim result As Integer

    ' Five bytes match the length passed to ReceiveBytesFromPrinter below, so the ReadByte offsets
    ' 0 to 4 stay inside the buffer.
    ptrToMem = Runtime.InteropServices.Marshal.AllocCoTaskMem(5)


    myString = "~!|"


    printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

    If printDialog1.ShowDialog() = DialogResult.OK Then

        RawPrinterHelper.SendStringToPrinter(printDialog1.PrinterSettings.PrinterName, myString)

        result = RawPrinterHelper.ReceiveBytesFromPrinter(printDialog1.PrinterSettings.PrinterName, ptrToMem, 5)

        ' A result of 0 is treated as a reply received; any other value is shown after the
        ' no-response message.
        If result = 0 Then
            myString = "Status: "
            ' Each byte is appended as a decimal number with no separator, so bytes 1, 0, 0, 12, 0
            ' show as "Status: 100120".
            myString = myString & System.Runtime.InteropServices.Marshal.ReadByte(ptrToMem, 0)
            myString = myString & System.Runtime.InteropServices.Marshal.ReadByte(ptrToMem, 1)
            myString = myString & System.Runtime.InteropServices.Marshal.ReadByte(ptrToMem, 2)
            myString = myString & System.Runtime.InteropServices.Marshal.ReadByte(ptrToMem, 3)
            myString = myString & System.Runtime.InteropServices.Marshal.ReadByte(ptrToMem, 4)
        Else
            myString = "command sent: ~!| (but no response from printer) "
            myString = myString & result.ToString()
        End If

        BoxStatus.Text = myString

    Else
        BoxStatus.Text = "Action canceled"
    End If

    ' The buffer is released on all three paths: reply, no reply, and cancel.
    Runtime.InteropServices.Marshal.FreeCoTaskMem(ptrToMem)
End Sub

Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
    Dim printDialog1 As New PrintDialog
    Dim sb As Text.StringBuilder
    ' Queries the printer through the driver's COM objects, not through RawPrinterHelper, and
    ' shows the reply in BoxStatus.
    Dim CIJPrinter As Seagull_Drivers.SDPrinter
    Dim CIJQuery As Seagull_Drivers.SDQueryRequest
    Dim CIJStatus As Seagull_Drivers.SDQueryStatus
    Dim I As Integer
    Dim CIJResponse As [Array]
    Dim CIJStatusChar As Char

    Try
        CIJQuery = New Seagull_Drivers.SDQueryRequestClass
        CIJPrinter = New Seagull_Drivers.SDPrinterClass
        sb = New System.Text.StringBuilder
        ' The query is set up before the dialog is shown, so cancelling only leaves unused objects
        ' behind.
        CIJQuery.Command = "~!|"

        printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

        If printDialog1.ShowDialog() = DialogResult.OK Then
            CIJPrinter.Open(printDialog1.PrinterSettings.PrinterName)
            CIJPrinter.ExecuteQuery(CIJQuery)

            CIJStatus = CIJQuery.Status()

            ' Only a succeeded query has a response to read; cancelled, failed and any other
            ' status each append a fixed message instead.
            If CIJStatus = Seagull_Drivers.SDQueryStatus.SDQUERY_SUCCEEDED Then
                'now translate the response
                CIJResponse = CIJQuery.Response

                For I = 0 To CIJResponse.Length - 1
                    ' Each element of the response array is converted to one character, so the
                    ' reply is shown as text and not as numbers.
                    CIJStatusChar = Convert.ToChar(CIJResponse.GetValue(I))
                    sb.Append(CIJStatusChar)
                Next
            ElseIf CIJStatus = Seagull_Drivers.SDQueryStatus.SDQUERY_CANCELLED Then
                sb.Append("Query Cancelled")
            ElseIf CIJStatus = Seagull_Drivers.SDQueryStatus.SDQUERY_FAILED Then
                sb.Append("Query Failed")
            Else
                sb.Append("Query Unknown Error")
            End If

            'now update the dialog with the status
            BoxStatus.Text = sb.ToString()
        End If

    Catch ex As System.Runtime.InteropServices.COMException
        ' Only COM errors are caught here; any other exception leaves this handler.
        System.Windows.Forms.MessageBox.Show("Query Error")

    End Try
End Sub

Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

End Sub


''' <summary>
''' Switches the form to the second mode: emulation select is disabled, media power-up is enabled,
''' and the second repeat-key box replaces the first, which is the box Button3_Click then reads.
''' </summary>
Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
    BoxEmulationSelect.Enabled = False
    Label12.Enabled = False

    Label25.Enabled = True
    BoxMediaPowerUp.Enabled = True
    BoxModeRepeatKey2.Visible = True
    BoxModeRepeatKey.Visible = False
End Sub

''' <summary>
''' The reverse of RadioButton2_CheckedChanged, restoring emulation select and the first repeat-key
''' box.
''' </summary>
Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
    BoxEmulationSelect.Enabled = True
    Label12.Enabled = True

    Label25.Enabled = False
    BoxMediaPowerUp.Enabled = False
    BoxModeRepeatKey2.Visible = False
    BoxModeRepeatKey.Visible = True
End Sub

''' <summary>
''' Reveals the query buttons, their labels and the status box. A double click also raises Click
''' first, which hides them, so this handler runs last and they end up visible.
''' </summary>
Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
    Button10.Visible = True
    Label38.Visible = True
    Button9.Visible = True
    Label37.Visible = True
    Button11.Visible = True
    Label36.Visible = True
    BoxStatus.Visible = True
    TabPage6.Visible = True
    TabPage6.Text = "PB"
End Sub

''' <summary>
''' A single click hides the query controls and clears the tab caption again.
''' </summary>
Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    Button10.Visible = False
    Label38.Visible = False
    Button9.Visible = False
    Label37.Visible = False
    Button11.Visible = False
    Label36.Visible = False
    BoxStatus.Visible = False
    TabPage6.Visible = False
    TabPage6.Text = ""
End Sub


''' <summary>
''' The length box and its label are enabled for any text other than exactly "Off", so an empty
''' value also enables them.
''' </summary>
Private Sub BoxSmallMediaAdj_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoxSmallMediaAdj.SelectedItemChanged
    If StrComp(BoxSmallMediaAdj.Text, "Off") = 0 Then
        BoxSmallMediaLength.Enabled = False
        Label10.Enabled = False
    Else
        BoxSmallMediaLength.Enabled = True
        Label10.Enabled = True
    End If
End Sub
End Class
