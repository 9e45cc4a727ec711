' Gets a weather data page into a working copy next to the program, copying it from a local file
' or downloading it according to My.Settings. It scans that copy line by line for today's rows and
' pulls rainfall and ETo out of set column positions. Button2 only shows the values in a message
' box. Button1 writes a one-line record to data.txt and saves the current rainfall as
' RainfallTodayExtra, which both handlers subtract on their next run. CheckEto and
' WriteDefaultData replace data that is missing or unreadable, so data.txt is rewritten on every
' Button1 run, even when the page can't be read.
Option Compare Text
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' The executable's folder; the working copy somefile.html, data.txt and somefile.txt are all
    ''' read and written here.
    ''' </summary>
    Dim appPath As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
    Private Sub IrigationOpenFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IrigationOpenFileButton.Click
        ' On Cancel the method leaves TextBox1 as it was.
        If OpenFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Persists the current My.Settings values for the next session.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Shows the page's values without writing data.txt or changing RainfallTodayExtra.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim eTo As String
        Dim rainfall As String
        Dim currentRainfall As String
        Dim decRain As Decimal
        Dim decCurrentRain As Decimal
        Dim dateString As String
        Dim LastDataLine As String = ""

        Dim foundCurrentData As Boolean
        foundCurrentData = False
        ' The day of the month as text, such as "7" on the 7th, later matched as a whole cell
        ' ">7<".
        dateString = Date.Now.Day
        ' Used only as the date printed in the message.
        Dim yesterday As Date = Today.Date.AddDays(-1)

        If My.Settings.SelectFile = True Then
            If File.Exists(My.Settings.FileLocation) Then
                ' The file is always parsed from this working copy, whichever source is chosen. If
                ' the local file is absent, the copy is skipped and the read below uses whatever
                ' working copy is already there; with none, the error is shown.
                File.Copy(My.Settings.FileLocation, appPath & "\somefile.html", True)
            End If
        Else
            Try
                ' No user name or password, no progress UI, a 30000 ms timeout, and overwrite on.
                ' A failed download only shows a message, so the code reads any earlier working
                ' copy.
                My.Computer.Network.DownloadFile(My.Settings.WebLocation, appPath & "\somefile.html", "", "", False, 30000, True)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        Dim fileReader As System.IO.StreamReader
        Try
            ' With no working copy at all, the method stops here.
            fileReader = New System.IO.StreamReader(appPath & "\somefile.html")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The scan expects one cell per line: the day cell, then the time cell, then NumCol data
        ' cells, each on its own line.
        While Not fileReader.EndOfStream
            LastDataLine = fileReader.ReadLine

            ' Option Compare Text makes InStr case-insensitive here.
            If InStr(LastDataLine, ">" & dateString & "<") <> 0 Then
                LastDataLine = fileReader.ReadLine
                ' Only today's 00:00 row fills rainfall and ETo and marks the day as found. The scan
                ' does not stop here, so a later matching 00:00 row overwrites earlier values.
                If InStr(LastDataLine, ">00:00<") <> 0 Then
                    foundCurrentData = True
                    ' Column x counts lines after the time cell. With RainfallLocation 2, the
                    ' second line after ">00:00<" holds rainfall.
                    For x = 1 To My.Settings.NumCol

                        LastDataLine = fileReader.ReadLine()
                        If x = My.Settings.RainfallLocation Then
                            rainfall = LastDataLine.Trim()
                            ' The lazy pattern strips every tag, so "<td>0.12</td>" becomes
                            ' "0.12".
                            rainfall = System.Text.RegularExpressions.Regex.Replace(rainfall, "<(.|\n)*?>", "")
                        End If
                        If x = My.Settings.EToLocation Then
                            eTo = LastDataLine.Trim()
                            eTo = System.Text.RegularExpressions.Regex.Replace(eTo, "<(.|\n)*?>", "")
                        End If
                    Next

                End If

            End If
        End While

        fileReader.Close()
        ' Reopening the file restarts the second pass at its first line.
        fileReader = New System.IO.StreamReader(appPath & "\somefile.html")
        While Not fileReader.EndOfStream
            LastDataLine = fileReader.ReadLine

            If InStr(LastDataLine, ">" & dateString & "<") <> 0 Then
                LastDataLine = fileReader.ReadLine
                ' Any whole-hour row of today matches, including 00:00. Exit While leaves both
                ' loops, so rainfall comes from the first such row in file order.
                If InStr(LastDataLine, ":00<") <> 0 Then
                    For x = 1 To My.Settings.NumCol

                        LastDataLine = fileReader.ReadLine()
                        If x = My.Settings.RainfallLocation Then
                            currentRainfall = LastDataLine.Trim()
                            currentRainfall = System.Text.RegularExpressions.Regex.Replace(currentRainfall, "<(.|\n)*?>", "")
                            Exit While
                        End If
                    Next

                End If

            End If
        End While

        If Not (foundCurrentData) Then
            MessageBox.Show("Could not find correct day and time in file")
            fileReader.Close()
            Exit Sub
        End If
        fileReader.Close()
        ' decRain and decCurrentRain keep the raw cell values. The inch message shows these, while
        ' the mm message uses the adjusted rainfall.
        decRain = Val(rainfall)
        decCurrentRain = Val(currentRainfall)
        ' Val turns the strings into numbers, and an empty cell into 0. For example, 0.50 -
        ' 0.10 + 0.25 = 0.65, which is then stored back as text.
        rainfall = Val(rainfall) - My.Settings.RainfallTodayExtra + Val(currentRainfall)

        ' rainfall is text, so VB converts it to a number for this comparison. For example, 0.10 -
        ' 0.25 + 0 = -0.15, which is clamped to 0.
        If rainfall < 0 Then
            rainfall = 0

        End If
        ' If both unit settings are on, both messages appear in turn.
        If My.Settings.Units_Inch = True Then
            MessageBox.Show("Date of data: " & yesterday & vbCrLf & _
                        "ETo: " & eTo & " inch" & vbCrLf & _
            "Rainfall: " & Format(decRain, "0.00") & " inch" & vbCrLf & _
            "Rainfall since midnight: " & Format(decCurrentRain, "0.00") & " inch")

        End If
        If My.Settings.Units_mm = True Then
            MessageBox.Show("Date of data: " & yesterday & vbCrLf & _
                        "ETo: " & Format(Val(eTo) * 25.4, "00.000") & " mm" & vbCrLf & _
            "Rainfall: " & Format(rainfall * 25.4, "00.00") & " mm" & vbCrLf & _
            "Rainfall since midnight: " & Format(decCurrentRain * 25.4, "00.00") & " mm")
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It appends the page's body text to somefile.txt, because the True
    ''' argument turns on append.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        Dim strText As String = WebBrowser1.Document.Body.InnerText
        My.Computer.FileSystem.WriteAllText(appPath & "/somefile.txt", strText, True)
    End Sub

    ''' <summary>
    ''' Follows the same parse as Button2, but any failure to get or read the page ends in the
    ''' default record from WriteDefaultData.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim eTo As String
        Dim rainfall As String
        Dim currentRainfall As String
        Dim Counter As Integer = 1
        Dim dateString As String
        Dim LastDataLine As String = ""

        Dim foundCurrentData As Boolean
        foundCurrentData = False
        dateString = Date.Now.Day
        Dim yesterday As Date = Today.Date.AddDays(-1)
        Dim decimalEffectiveRain As Decimal
        Dim midnight As Boolean
        Dim srData As StreamWriter
        midnight = False

        If My.Settings.SelectFile = True Then
            If File.Exists(My.Settings.FileLocation) Then
                Try

                    ' Overwrites the working copy. If the copy throws, the default record is
                    ' written instead.
                    File.Copy(My.Settings.FileLocation, appPath & "\somefile.html", True)
                Catch ex As Exception
                    WriteDefaultData(False)
                    Exit Sub
                End Try
            End If
        Else
            Try
                My.Computer.Network.DownloadFile(My.Settings.WebLocation, appPath & "\somefile.html", "", "", False, 30000, True)
            Catch ex As Exception
                WriteDefaultData(False)
                Exit Sub
            End Try
        End If

        ' Needed because a missing local source skips the copy above, and no working copy may
        ' exist yet.
        If Not File.Exists(appPath & "\somefile.html") Then
            WriteDefaultData(False)
            Exit Sub
        End If
        Dim fileReader As New System.IO.StreamReader(appPath & "\somefile.html")

        While Not fileReader.EndOfStream
            LastDataLine = fileReader.ReadLine

            If InStr(LastDataLine, ">" & dateString & "<") <> 0 Then
                LastDataLine = fileReader.ReadLine
                If InStr(LastDataLine, ">00:00<") <> 0 Then
                    foundCurrentData = True

                    For x = 1 To My.Settings.NumCol

                        LastDataLine = fileReader.ReadLine()
                        If x = My.Settings.RainfallLocation Then
                            rainfall = LastDataLine.Trim()
                            rainfall = System.Text.RegularExpressions.Regex.Replace(rainfall, "<(.|\n)*?>", "")
                        End If
                        If x = My.Settings.EToLocation Then
                            eTo = LastDataLine.Trim()
                            eTo = System.Text.RegularExpressions.Regex.Replace(eTo, "<(.|\n)*?>", "")
                        End If
                    Next

                End If

            End If
        End While
        fileReader.Close()
        fileReader = New System.IO.StreamReader(appPath & "\somefile.html")
        While Not fileReader.EndOfStream
            LastDataLine = fileReader.ReadLine

            If InStr(LastDataLine, ">" & dateString & "<") <> 0 Then
                LastDataLine = fileReader.ReadLine
                ' A match that is exactly 00:00 sets midnight, meaning the first hour row read is
                ' the midnight one.
                If InStr(LastDataLine, ":00<") <> 0 Then
                    If InStr(LastDataLine, "00:00<") <> 0 Then
                        midnight = True
                    End If
                    For x = 1 To My.Settings.NumCol

                        LastDataLine = fileReader.ReadLine()
                        If x = My.Settings.RainfallLocation Then
                            currentRainfall = LastDataLine.Trim()
                            currentRainfall = System.Text.RegularExpressions.Regex.Replace(currentRainfall, "<(.|\n)*?>", "")
                            Exit While
                        End If
                    Next

                End If

            End If
        End While

        If Not (foundCurrentData) Then
            MessageBox.Show("Could not find correct day and time in file")
            fileReader.Close()
            WriteDefaultData(False)
            Exit Sub
        End If
        fileReader.Close()
        ' At midnight rainfall keeps the 00:00 value and nothing is carried over. Otherwise, 0.50
        ' - 0.10 + 0.25 gives 0.65.
        If midnight Then
            currentRainfall = 0
        Else
            rainfall = Val(rainfall) - My.Settings.RainfallTodayExtra + Val(currentRainfall)

            If rainfall < 0 Then
                rainfall = 0
            End If
        End If
        ' The rainfall read now is subtracted on the next run. A midnight run stores 0, because
        ' currentRainfall was set to 0 above.
        My.Settings.RainfallTodayExtra = Val(currentRainfall)
        My.Settings.Save()
        If foundCurrentData = False Then
            WriteDefaultData(False)
            fileReader.Close()
            Exit Sub
        End If
        'Create a new text file to write the result:
        srData = New StreamWriter(appPath & "\data.txt")
        ' Replaces an ETo that is missing, not numeric or above MaxETo before it is written.
        CheckEto(eTo)

        ' Only rain above Threshold counts, scaled by EffectiveRate percent. For example, (0.80 -
        ' 0.20) * 75 / 100 = 0.45, while rain below the threshold gives a negative value that
        ' becomes 0.
        decimalEffectiveRain = (Val(rainfall) - My.Settings.Threshold) * (My.Settings.EffectiveRate / 100)
        If decimalEffectiveRain < 0 Then
            decimalEffectiveRain = 0
        End If

        ' Both unit branches write the same unconverted values, so with both settings on the file
        ' gets two identical lines.
        If My.Settings.Units_Inch Then
            WriteLineToDataFile(yesterday, rainfall, eTo, decimalEffectiveRain, Counter, srData, False)
        End If
        If My.Settings.Units_mm Then
            WriteLineToDataFile(yesterday, rainfall, eTo, decimalEffectiveRain, Counter, srData, False)
        End If

        srData.Close()
    End Sub

    Private Sub WriteDefaultData(ByVal notUsed As Boolean)
        ' The record for a day whose page can't be read: no rainfall and the month's default ETo.
        Dim eTo As String = ""
        ' New StreamWriter(path) overwrites data.txt, so the file holds only this record.
        Dim srData As New StreamWriter(appPath & "\data.txt")
        CheckEto(eTo)
        ' Rainfall and effective rain are 0, and the counter is 1.
        WriteLineToDataFile(Today.Date.AddDays(-1), 0, eTo, 0, 1, srData, False)
        srData.Close()
    End Sub

    Private Sub CheckEto(ByRef eTo As String)
        ' A missing, unreadable or too high ETo becomes the default ETo of the data's month.
        If Not IsNumeric(eTo) OrElse Val(eTo) > My.Settings.MaxETo Then
            ' Choose takes a 1-based index, so yesterday's month picks the value. A run on 1 March
            ' reads EToFEB.
            eTo = Choose(Today.Date.AddDays(-1).Month, My.Settings.EToJAN, My.Settings.EToFEB, My.Settings.EToMAR, _
                My.Settings.EToAPR, My.Settings.EToMAY, My.Settings.EToJUN, My.Settings.EToJUL, My.Settings.EToAUG, _
                My.Settings.EToSEP, My.Settings.EToOCT, My.Settings.EToNOV, My.Settings.EToDEC)
        End If
    End Sub

    Private Sub WriteLineToDataFile(ByVal dateOfData As Date, ByVal rainfall As String, ByVal eTo As String, _
            ByVal effectiveRain As Decimal, ByVal Counter As Integer, ByVal srData As StreamWriter, ByVal notUsed As Boolean)
        ' One line a day: date, rainfall, ETo, effective rainfall and the counter.
        srData.WriteLine(Format(dateOfData, "yyyy-MM-dd") & "," & rainfall & "," & eTo & "," & effectiveRain & "," & Counter)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Selecting RadioButton2 unchecks RadioButton1 when they share a group, which raises this
    ''' event too. Both branches below keep the colours in step with the selection.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton1.ForeColor = Color.Green
            RadioButton2.ForeColor = Color.Black
        End If
        If RadioButton2.Checked = True Then
            RadioButton1.ForeColor = Color.Black
            RadioButton2.ForeColor = Color.Green
        End If
    End Sub
End Class
