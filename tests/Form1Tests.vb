''' <summary>
''' Drives Form1 through xUnit facts by setting its controls by name and reading the result labels
''' back as text. Open fixes the thread culture to en-US so decimals format with a dot. Enter sets
''' hours, minutes, seconds, unit and then distance. Results joins the ten result labels into one
''' space-separated string so a single comparison covers them all. The first fact also launches the
''' built assembly under mono and expects it to stay running.
''' </summary>
Public Class Form1Tests

    Private Shared Function Open() As Form1
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Private Shared Function Find(f As Form, name As String) As Control
        ' Searches nested controls and takes the first match, so a misspelled name throws instead
        ' of returning Nothing.
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Enter(f As Form, distance As String, unit As String, h As Integer, m As Integer, s As Integer)
        CType(Find(f, "ddlTimeHour"), NumericUpDown).Value = h
        CType(Find(f, "ddlTimeMinute"), NumericUpDown).Value = m
        CType(Find(f, "ddlTimeSecond"), NumericUpDown).Value = s
        Find(f, "ddlMetric").Text = unit
        ' The tests read results straight after this with no button press, so they rely on the
        ' form recalculating when these controls change.
        Find(f, "txtdistance").Text = distance
    End Sub

    Private Shared Function Results(f As Form) As String
        Dim names() As String = {"lbltimekmhourVALUE", "lbltimemphVALUE", "lbltimekmVALUE", "lbltimemileVALUE", "lbltime100mVALUE",
                                 "lbltime100yardsVALUE", "lbldistancekmVALUE", "lbldistancemilesVALUE", "lbldistancemetersVALUE", "lbldistanceyardsVALUE"}
        Return String.Join(" ", names.Select(Function(n) Find(f, n).Text))
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithItsUnits()
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False when the process is still running after 8000 ms, which is
            ' the passing case; Finally then kills it.
            Assert.False(p.WaitForExit(8000), "the program ended on its own")
        Finally
            If Not p.HasExited Then p.Kill()
        End Try
        Using f = Open()
            Assert.Equal("TriCalc", f.Text)
            Assert.Equal({"yards", "meters", "miles", "km"}, CType(Find(f, "ddlMetric"), ComboBox).Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub CalculateFillsEveryResult()
        Using f = Open()
            Enter(f, "10", "km", 0, 50, 0)
            ' 10 km in 50 minutes gives 12 km/h and 00:05:00 per km, and 10 km is 10936.13 yards.
            Assert.Equal("12 7.5 00:05:00 00:08:03 00:00:30 00:00:28 10 6.21 10000 10936.13", Results(f))
        End Using
    End Sub

    <Fact>
    Public Sub PaceOfAnHourOrMoreCountsTheHourOnce()
        Using f = Open()
            Enter(f, "1", "miles", 2, 0, 0)
            Assert.Equal("02:00:00", Find(f, "lbltimemileVALUE").Text)
            ' A mile is 1.609344 km, so 90 minutes per km is about 144.84 minutes per mile, shown
            ' as 02:24:50.
            Enter(f, "1", "km", 1, 30, 0)
            Assert.Equal("01:30:00", Find(f, "lbltimekmVALUE").Text)
            Assert.Equal("02:24:50", Find(f, "lbltimemileVALUE").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PresetButtonsSetDistanceAndUnit()
        Using f = Open()
            ' Distance starts empty so that only the preset button supplies it.
            Enter(f, "", "yards", 0, 50, 0)
            CType(Find(f, "Button1"), Button).PerformClick()
            Assert.Equal("400 meters 400", Find(f, "txtdistance").Text & " " & Find(f, "ddlMetric").Text & " " & Find(f, "lbldistancemetersVALUE").Text)
            CType(Find(f, "btn2_5km"), Button).PerformClick()
            Assert.Equal("2.5 km 2.5", Find(f, "txtdistance").Text & " " & Find(f, "ddlMetric").Text & " " & Find(f, "lbldistancekmVALUE").Text)
        End Using
    End Sub

    <Fact>
    Public Sub BadInputLeavesTheResults()
        Using f = Open()
            Enter(f, "10", "km", 0, 50, 0)
            Dim before = Results(f)
            Find(f, "txtdistance").Text = "ten"
            Assert.Equal(before, Results(f))
            Find(f, "txtdistance").Text = ""
            Assert.Equal(before, Results(f))
            ' A total time of zero must also leave the earlier results in place.
            Enter(f, "20", "km", 0, 0, 0)
            Assert.Equal(before, Results(f))
        End Using
    End Sub

    <Fact>
    Public Sub UnitsConvertToYards()
        Using f = Open()
            ' Each entry holds distance, unit and expected yards; the unlisted unit "furlongs" is
            ' expected to count as yards.
            For Each t In {"100 yards 100", "100 meters 109.36", "1 miles 1760", "1 km 1093.61", "100 furlongs 100"}
                Dim p = t.Split(" "c)
                Enter(f, p(0), p(1), 1, 0, 0)
                Assert.Equal(p(2), Find(f, "lbldistanceyardsVALUE").Text)
            Next
        End Using
    End Sub

End Class
