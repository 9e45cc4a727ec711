Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The window's jobs, run through Form1 with its bound settings. One class: Windows Forms wants one thread.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Every test changes this shared default settings object, so the constructor resets it before
    ''' each test runs.
    ''' </summary>
    Private ReadOnly settings As Global.DorraRio.My.MySettings = Global.DorraRio.My.MySettings.Default
    ''' <summary>
    ''' data.txt is read from the folder that holds the application assembly, not from the test's
    ''' working folder.
    ''' </summary>
    Private ReadOnly appPath As String = Path.GetDirectoryName(GetType(Global.DorraRio.Form1).Assembly.Location)
    Private ReadOnly yesterday As Date = Today.AddDays(-1)
    Private form As Global.DorraRio.Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this reset and the removal of data.txt run
    ''' before every test. AssertRecord can then expect a single line.
    ''' </summary>
    Public Sub New()
        settings.Reset()
        File.Delete(Path.Combine(appPath, "data.txt"))
    End Sub

    ''' <summary>
    ''' Dispose releases the window opened by OpenForm once each test ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
    End Sub

    Private Function OpenForm() As Global.DorraRio.Form1
        ' The form is kept in the field so that Dispose can release it and the helpers can reach
        ' its controls.
        form = New Global.DorraRio.Form1()
        form.Show()
        Return form
    End Function

    ' One table row as the page has it: day cell, time cell on the next line, then 15 cells,
    ' rainfall in the 12th and ETo in the 15th (the default column settings).
    Private Shared Function Row(day As Date, time As String, rain As String, eTo As String) As String
        ' The day cell holds only the day of the month, so a row from the 5th of any month reads
        ' "<td>5</td>".
        Dim lines As New List(Of String) From {"<tr>", "<td>" & day.Day & "</td>", "<td>" & time & "</td>"}
        For x = 1 To 15
            ' Columns 1 to 15 fill the cells after the time cell. Cell 12 gets the rainfall, cell
            ' 15 gets the ETo and every other cell gets "0.0".
            lines.Add("<td>" & If(x = 12, rain, If(x = 15, eTo, "0.0")) & "</td>")
        Next
        lines.Add("</tr>")
        Return String.Join(vbLf, lines) & vbLf
    End Function

    ' Today's rows newest first, then yesterday's.
    Private Function TodaysPage(Optional midnightEto As String = "0.30", Optional midnightRain As String = "0.50") As String
        ' The 00:00 row holds the figures for the whole of yesterday. The newest row, 02:00 with
        ' 0.25, is the rain since midnight.
        Return Row(Today, "02:00", "0.25", "0.31") & Row(Today, "01:00", "0.20", "0.30") &
            Row(Today, "00:00", midnightRain, midnightEto) & Row(yesterday, "23:00", "0.40", "0.29")
    End Function

    Private Function WritePage(page As String) As String
        ' Every call overwrites the same temp file, so each page replaces the one before.
        Dim file = Path.Combine(Path.GetTempPath(), "dorrario-hourly.html")
        IO.File.WriteAllText(file, page)
        Return file
    End Function

    Private Shared Function FreePort() As Integer
        ' Port 0 lets the system choose an unused port. The port is read and then released, so
        ' nothing listens on it unless a test starts a listener.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

    ' Clicks the button and returns the text of the message box it shows, closing the box.
    Private Shared Function ClickForMessage(button As Button) As String
        ' PerformClick does not return while a modal box is open. The Windows Forms timer ticks on
        ' this thread inside the box's message loop, so it can read the text and close the box. If
        ' no box appears, the result stays Nothing, and tests read that as "no message shown".
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' A message window is recognised by its non-public instance field msgbox_text.
                    ' A tick that comes before the box opens finds nothing, and the next tick
                    ' tries again.
                    Dim field = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If field IsNot Nothing Then
                        text = CStr(field.GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return text
    End Function

    Private Function ClickSwitch() As String
        ' PerformClick raises Click only on a visible, enabled button, so Button1 is forced into
        ' that state first.
        form.Button1.Visible = True
        form.Button1.Enabled = True
        Return ClickForMessage(form.Button1)
    End Function

    ' data.txt holds one line: date, rainfall, ETo, effective rainfall, counter.
    Private Sub AssertRecord(rainfall As Decimal, eTo As Decimal, effectiveRain As Decimal)
        ' Assert.Single requires exactly one line. The fields hold yesterday's date as yyyy-MM-dd
        ' and the counter 1.
        Dim fields = Assert.Single(File.ReadAllLines(Path.Combine(appPath, "data.txt"))).Split(","c)
        Assert.Equal(yesterday.ToString("yyyy-MM-dd"), fields(0))
        Assert.Equal(rainfall, CDec(fields(1)))
        Assert.Equal(eTo, CDec(fields(2)))
        Assert.Equal(effectiveRain, CDec(fields(3)))
        Assert.Equal("1", fields(4))
    End Sub

    Private Function DefaultEto() As Decimal
        ' The setting name is "ETo" plus yesterday's invariant month abbreviation in upper case.
        ' If yesterday fell in July, the name would be EToJUL.
        Return CDec(settings("ETo" & yesterday.ToString("MMM", Globalization.CultureInfo.InvariantCulture).ToUpper()))
    End Function

    <Fact>
    Public Sub WindowShowsEverySetting()
        settings.SelectWeb = True
        settings.SelectFile = False
        settings.WebLocation = "http://127.0.0.1/hourly.html"
        settings.Units_mm = True
        settings.Units_Inch = False
        settings.EToLocation = 9
        settings.NumCol = 20
        settings.Threshold = 0.15D
        settings.EToJUL = 0.33D
        OpenForm()
        Assert.True(form.rbWebLocation.Checked)
        Assert.False(form.rbSelectedFile.Checked)
        Assert.Equal("http://127.0.0.1/hourly.html", form.TextBox2.Text)
        Assert.True(form.RadioButton2.Checked)
        Assert.Equal(9D, form.NumericUpDown15.Value)
        ' No rainfall column was set, so the box shows the default of 12, the cell Row uses for
        ' rainfall.
        Assert.Equal(12D, form.NumericUpDown16.Value)
        Assert.Equal(20D, form.NumericUpDown17.Value)
        Assert.Equal(0.15D, form.NumericUpDown1.Value)
        Assert.Equal(0.33D, form.NumericUpDown9.Value)
        Assert.Equal(settings.MaxETo, form.NumericUpDownMaxEto.Value)
    End Sub

    <Fact>
    Public Sub LocalFileBoxSetsFileLocation()
        OpenForm().TextBox1.Text = "/data/hourly.html"
        ' Typing in the box updates FileLocation at once, with no save button.
        Assert.Equal("/data/hourly.html", settings.FileLocation)
    End Sub

    <Fact>
    Public Sub SavedThresholdOutlastsRestart()
        OpenForm().NumericUpDown1.Value = 0.35D
        form.Button4.PerformClick()
        ' Reload discards unsaved values, so 0.35 survives only if Button4 saved it.
        settings.Reload()
        Assert.Equal(0.35D, settings.Threshold)
    End Sub

    <Fact>
    Public Sub ChosenUnitTurnsGreen()
        OpenForm().RadioButton2.PerformClick()
        Assert.True(settings.Units_mm)
        Assert.Equal(Color.Green, form.RadioButton2.ForeColor)
        Assert.Equal(Color.Black, form.RadioButton1.ForeColor)
        form.RadioButton1.PerformClick()
        Assert.Equal(Color.Green, form.RadioButton1.ForeColor)
        Assert.Equal(Color.Black, form.RadioButton2.ForeColor)
    End Sub

    Private Function ExpectedTestMessage() As String
        ' The inch figures come straight from the midnight row (ETo 0.30, rain 0.50) and from the
        ' 02:00 row (0.25 since midnight).
        Return "Date of data: " & yesterday & vbCrLf & "ETo: 0.30 inch" & vbCrLf &
            "Rainfall: 0.50 inch" & vbCrLf & "Rainfall since midnight: 0.25 inch"
    End Function

    <Fact>
    Public Sub TestShowsDayFromLocalFile()
        OpenForm().TextBox1.Text = WritePage(TodaysPage())
        Assert.Equal(ExpectedTestMessage(), ClickForMessage(form.Button2))
        ' In millimetres, the rainfall shown is the day's total with the rain since midnight.
        form.RadioButton2.PerformClick()
        ' 0.30 × 25.4 = 7.620. (0.50 + 0.25) × 25.4 = 19.05. 0.25 × 25.4 = 6.35.
        Assert.Equal("Date of data: " & yesterday & vbCrLf & "ETo: 07.620 mm" & vbCrLf &
            "Rainfall: 19.05 mm" & vbCrLf & "Rainfall since midnight: 06.35 mm", ClickForMessage(form.Button2))
    End Sub

    <Fact>
    Public Sub TestShowsDayFromWebFile()
        Dim address = "http://127.0.0.1:" & FreePort() & "/"
        Using listener As New HttpListener()
            listener.Prefixes.Add(address)
            listener.Start()
            Dim page = System.Text.Encoding.UTF8.GetBytes(TodaysPage())
            ' The click runs on this thread and waits for the download, so the one request must be
            ' answered from a second thread.
            Dim serving As New Threading.Thread(
                Sub()
                    Dim context = listener.GetContext()
                    context.Response.OutputStream.Write(page, 0, page.Length)
                    context.Response.Close()
                End Sub)
            serving.Start()
            OpenForm().rbWebLocation.Checked = True
            form.TextBox2.Text = address & "hourly.html"
            Assert.Equal(ExpectedTestMessage(), ClickForMessage(form.Button2))
            ' Join waits until the single served request has finished before the listener is
            ' disposed.
            serving.Join()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutTodaysMidnightRowTestSaysSoAndSwitchWritesDefault()
        OpenForm()
        ' The first page has a midnight row for the wrong day, and the second has no 00:00 row.
        ' The second pass still expects one line with counter 1, so a repeat switch for the same
        ' date leaves a single record.
        For Each page In {Row(yesterday, "00:00", "0.50", "0.30"), Row(Today, "01:00", "0.20", "0.30")}
            form.TextBox1.Text = WritePage(page)
            Assert.Equal("Could not find correct day and time in file", ClickForMessage(form.Button2))
            Assert.Equal("Could not find correct day and time in file", ClickSwitch())
            AssertRecord(0D, DefaultEto(), 0D)
        Next
    End Sub

    <Fact>
    Public Sub EmptyRainfallCellCountsAsZero()
        ' With an empty midnight rain cell, the day's rainfall is 0 + 0.25 since midnight = 0.25.
        OpenForm().TextBox1.Text = WritePage(TodaysPage(midnightRain:=""))
        Assert.Contains("Rainfall: 0.00 inch", ClickForMessage(form.Button2))
        Assert.Null(ClickSwitch())
        AssertRecord(0.25D, 0.3D, 0.25D)
    End Sub

    <Fact>
    Public Sub MissingFileWithoutWorkingCopyIsReported()
        ' Both the chosen file and the working copy somefile.html are absent. The test shows a
        ' message naming the copy, but the switch stays silent and writes the default day.
        File.Delete(Path.Combine(appPath, "somefile.html"))
        OpenForm().TextBox1.Text = Path.Combine(Path.GetTempPath(), "dorrario-missing.html")
        Assert.Contains("somefile.html", ClickForMessage(form.Button2))
        Assert.Null(ClickSwitch())
        AssertRecord(0D, DefaultEto(), 0D)
    End Sub

    <Fact>
    Public Sub SwitchWritesDayRecord()
        ' After the switch, RainfallTodayExtra holds today's rain since midnight, 0.25.
        settings.RainfallTodayExtra = 0.1D
        settings.Threshold = 0.2D
        settings.EffectiveRate = 50
        OpenForm().TextBox1.Text = WritePage(TodaysPage())
        Assert.Null(ClickSwitch())
        ' 0.50 - 0.10 + 0.25 = 0.65; (0.65 - 0.20) * 50% = 0.225.
        AssertRecord(0.65D, 0.3D, 0.225D)
        Assert.Equal(0.25D, settings.RainfallTodayExtra)
    End Sub

    <Fact>
    Public Sub SwitchReplacesTooHighEto()
        ' The 1.50 ETo is replaced by the month's default. Rainfall 0.50 + 0.25 = 0.75 stays under
        ' the threshold of 1, so effective rain is 0.
        settings.Threshold = 1D
        OpenForm().TextBox1.Text = WritePage(TodaysPage("1.50"))
        ClickSwitch()
        AssertRecord(0.75D, DefaultEto(), 0D)
    End Sub

    <Fact>
    Public Sub SwitchWritesDefaultWhenWebFails()
        OpenForm().rbWebLocation.Checked = True
        ' Nothing listens on the free port, so the download fails. The switch shows no message and
        ' writes zero rain with the default ETo.
        form.TextBox2.Text = "http://127.0.0.1:" & FreePort() & "/hourly.html"
        Assert.Null(ClickSwitch())
        AssertRecord(0D, DefaultEto(), 0D)
    End Sub
End Class
