''' <summary>
''' Tests the settings form by showing it and driving its controls by name. One test checks that the
''' refresh-rate spinner starts at 60, clamps typed values to 5–300 and steps by 5. The other puts a
''' recording xdg-open script first on PATH, clicks the maker button, and compares the arguments the
''' script saved.
''' </summary>
Public Class FormsettingsTests

    ''' <summary>
    ''' Showing the form and running one DoEvents pass handles pending window messages before
    ''' controls are looked up; callers dispose the form with Using.
    ''' </summary>
    Private Shared Function ShowSettings() As StoneMonitor.Formsettings
        Dim settings As New StoneMonitor.Formsettings()
        settings.Show()
        Application.DoEvents()
        Return settings
    End Function

    <Fact>
    Public Sub RefreshRateIsHeldToItsRangeAndStepsByFive()
        Using settings = ShowSettings()
            Dim rate = CType(settings.Controls("NumericUpDown1"), NumericUpDown)
            Assert.Equal(60D, rate.Value)
            ' 400 is above the maximum, so Value becomes 300, and DownButton then subtracts one 5
            ' step.
            rate.Text = "400"
            Assert.Equal(300D, rate.Value)
            rate.DownButton()
            Assert.Equal(295D, rate.Value)
            ' 1 is below the minimum, so it rises to 5, and UpButton gives 10.
            rate.Text = "1"
            Assert.Equal(5D, rate.Value)
            rate.UpButton()
            Assert.Equal(10D, rate.Value)
        End Using
    End Sub

    <Fact>
    Public Sub MakerButtonHandsItsUrlToTheDefaultHandler()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim recorder = Path.Combine(folder, "xdg-open")
        Dim recorded = recorder & ".got"
        ' The script writes each argument on its own line to a temporary file and then renames it,
        ' so the polling loop never reads a half-written file.
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" > ""$0.tmp"" && mv ""$0.tmp"" ""$0.got""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & recorder).WaitForExit()
        ' Putting the folder first means this script is found before any system xdg-open.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))

        Using settings = ShowSettings()
            Assert.Null(Record.Exception(Sub() CType(settings.Controls("BTNSTONE"), Button).PerformClick()))
        End Using
        Dim waited = Diagnostics.Stopwatch.StartNew()
        ' The wait polls every 50 ms for up to 10 seconds because the script runs as a separate
        ' process.
        While Not File.Exists(recorded) AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        End While
        Assert.Equal("http://www.belnovik.example/belnovik" & vbLf, File.ReadAllText(recorded))
    End Sub

End Class
