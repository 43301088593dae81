Public Class Form1

    'load actions
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadForm()
    End Sub

    Private Sub LoadForm()
        SetMetrics()
        'set focus to something
        Me.ActiveControl = Label1
    End Sub

    Private Sub SetMetrics()
        'configure selections for measuring for distance
        Dim s() As String = {"yards", "meters", "miles", "km"}

        For i As Integer = 0 To 3
            ddlMetric.Items.Add(s.GetValue(i))
        Next
    End Sub

    'actions taken when the dropdown selection changes
    Private Sub UnfocusDDLs(sender As Object, e As System.EventArgs) Handles ddlMetric.SelectedIndexChanged
        'call calculate function
        Calculate()

        'set focus to something
        Me.ActiveControl = Label1

    End Sub

    'perform calculations
    Private Sub Calculate()
        'VARIABLE DECLARATION
        Dim tTimeSeconds As Integer 'total time run in seconds
        Dim tDistanceYards As Decimal  'distance in yards
        Dim finishesPerHour As Decimal 'finish times in an hour
        Dim kph As Decimal 'value
        Dim mph As Double 'value
        Dim min100 As Decimal  'time per 100 yd or 100 m
        Dim minKM As Decimal    'time per KM
        Dim hrMile As Decimal    'time per mile
        Dim minMile As Decimal    'time per mile
        Dim hrSplit As Decimal ' hours for the split

        Dim ts100 As TimeSpan
        Dim tsKM As TimeSpan
        Dim tsMile As TimeSpan


        Dim minKMremainderSECS As Decimal
        Dim minMileremainderSECS As Decimal
        Dim min100remainderSECS As Decimal


        ' Every factor here is yards per unit, and the distance is held in yards from here on.
        Dim meterstoYards As Double
        Dim kmtoYards As Double
        Dim milestoYards As Double

        'set converson variables
        meterstoYards = 1.0936133
        kmtoYards = 1093.6133
        milestoYards = 1760

        ' Any exception in these steps is swallowed, leaving the labels as last set. Non-numeric
        ' or empty distance text throws here, and so does a finish time of zero, because 3600 / 0
        ' is Infinity and cannot be stored in a Decimal.
        Try

            'setting integer seconds for the time variable based on the intsetaneos scroll wheels
            tTimeSeconds = Convert.ToInt32(ddlTimeHour.Value) * 3600 + Convert.ToInt32(ddlTimeMinute.Value) * 60 + Convert.ToInt32(ddlTimeSecond.Value)

            ' The text is converted to Decimal under the current culture's number format.
            tDistanceYards = txtdistance.Text

            ' Matches the item text exactly, so the strings added in SetMetrics must stay the
            ' same. Any other text leaves the number as entered and treats it as yards.
            Select Case ddlMetric.Text
                'if yards selected...then just keep the tDistanceYards value
                'otherwise based on what is selected....convert to yards
                Case "yards"
                    tDistanceYards = tDistanceYards
                Case "meters"
                    tDistanceYards = tDistanceYards * meterstoYards
                Case "km"
                    tDistanceYards = tDistanceYards * kmtoYards
                Case "miles"
                    tDistanceYards = tDistanceYards * milestoYards
            End Select

            'convert distance value to miles (value)
            mph = tDistanceYards * (1 / milestoYards)

            'how many finish times fit in an hour
            finishesPerHour = 3600 / tTimeSeconds

            'calculate the kmperSecond (things and then convert to KPH
            mph = Math.Round(mph * finishesPerHour, 1)
            ' Kilometres per hour comes from the distance in km, not from the rounded mph, so 10 km
            ' in 0:50:00 gives 12, not 12.1.
            kph = Math.Round(tDistanceYards * (1 / kmtoYards) * finishesPerHour, 1)

            'assign values to text labels
            lbltimekmhourVALUE.Text = kph.ToString
            lbltimemphVALUE.Text = mph.ToString
            lbldistancekmVALUE.Text = Math.Round((tDistanceYards * (1 / kmtoYards)), 2)
            lbldistancemilesVALUE.Text = Math.Round((tDistanceYards * (1 / milestoYards)), 2)
            lbldistanceyardsVALUE.Text = Math.Round((tDistanceYards), 2)
            lbldistancemetersVALUE.Text = Math.Round((tDistanceYards * (1 / meterstoYards)), 2)

            'CALCULATE MIN/MILE
            minMile = Math.Round((tTimeSeconds / 60 / (tDistanceYards / milestoYards)), 2)  'min pace
            ' Whole hours of the pace go to the hour part and the rest to minutes, so under 60 minutes it is 0.
            hrMile = minMile / 60
            If hrMile < 1 Then hrMile = 0

            ' This is the fractional minute in seconds, so 7.25 min gives 15 s.
            minMileremainderSECS = Math.Abs(Math.Round(((Math.Floor(minMile) - minMile) * 60), 0))

            tsMile = New TimeSpan(Convert.ToInt32(Math.Floor(hrMile)), Convert.ToInt32(Math.Floor(minMile) Mod 60), Convert.ToInt32(minMileremainderSECS))
            lbltimemileVALUE.Text = tsMile.Hours.ToString().PadLeft(2, "0") & ":" & tsMile.Minutes.ToString.PadLeft(2, "0") & ":" & tsMile.Seconds.ToString().PadLeft(2, "0")

            'calculate minutes/ 100 yards
            min100 = Math.Round(((Math.Floor(minMile) * 60 + minMileremainderSECS) / 17.6 / 60), 2) 'min pace

            ' This pace comes from the mile pace, which is 1760 yd or 17.6 × 100 yd. At 8:00/mile,
            ' 480 / 17.6 / 60 gives 0.45 min, which is 0:27.
            min100remainderSECS = Math.Abs(Math.Round(((Math.Floor(min100) - min100) * 60), 0))

            ts100 = New TimeSpan(0, Convert.ToInt32(Math.Floor(min100)), Convert.ToInt32(min100remainderSECS))
            lbltime100yardsVALUE.Text = ts100.Hours.ToString().PadLeft(2, "0") & ":" & ts100.Minutes.ToString.PadLeft(2, "0") & ":" & ts100.Seconds.ToString().PadLeft(2, "0")

            'calculate minutes for kilometers
            minKM = Math.Round(((tTimeSeconds / 60) / (tDistanceYards / kmtoYards)), 2) 'min pace


            ' At 50:00 for 10 km, 3000 s / 60 / 10 gives 5.00 min/km.
            hrSplit = minKM / 60
            If hrSplit < 1 Then hrSplit = 0

            minKMremainderSECS = Math.Abs(Math.Round(((Math.Floor(minKM) - minKM) * 60), 0))

            tsKM = New TimeSpan(Convert.ToInt32(Math.Floor(hrSplit)), Convert.ToInt32(Math.Floor(minKM) Mod 60), Convert.ToInt32(minKMremainderSECS))
            lbltimekmVALUE.Text = tsKM.Hours.ToString().PadLeft(2, "0") & ":" & tsKM.Minutes.ToString.PadLeft(2, "0") & ":" & tsKM.Seconds.ToString().PadLeft(2, "0")

            'calculate minutes/ 100m
            min100 = Math.Round(((Math.Floor(minMile) * 60 + minMileremainderSECS) / 16.093 / 60), 2) 'min pace

            ' This divides by 16.093 because a mile is 1609.3 m. At 8:00/mile, 480 / 16.093 / 60
            ' gives 0.50 min, which is 0:30.
            min100remainderSECS = Math.Abs(Math.Round(((Math.Floor(min100) - min100) * 60), 0))

            ts100 = New TimeSpan(0, Convert.ToInt32(Math.Floor(min100)), Convert.ToInt32(min100remainderSECS))
            lbltime100mVALUE.Text = ts100.Hours.ToString().PadLeft(2, "0") & ":" & ts100.Minutes.ToString.PadLeft(2, "0") & ":" & ts100.Seconds.ToString().PadLeft(2, "0")

        Catch ex As Exception


        End Try


    End Sub


    'calculate with each time change
    Private Sub TimeChanged(sender As Object, e As System.EventArgs) Handles ddlTimeHour.ValueChanged, ddlTimeMinute.ValueChanged, ddlTimeSecond.ValueChanged, txtdistance.TextChanged
        'CALL CALCULATE
        Calculate()
    End Sub

    'predefined distances
    Private Sub PresetButton_Click(sender As Object, e As System.EventArgs) Handles btn2_5km.Click, Button1.Click, Button2.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click
        Dim btSender As Button

        ' Every control this handler is attached to is a Button.
        btSender = DirectCast(sender, Button)

        'initialize the drop down
        ddlMetric.Text = "km"

        ' The preset is chosen by AccessibleDescription, not by Name or Text. Unless a case
        ' switches to meters, the unit stays km.
        Select Case btSender.AccessibleDescription
            Case "400m"
                txtdistance.Text = "400"
                ddlMetric.Text = "meters"
            Case "10km"
                txtdistance.Text = "10"
            Case "2.5km"
                txtdistance.Text = "2.5"
            Case "750m"
                txtdistance.Text = "750"
                ddlMetric.Text = "meters"
            Case "20km"
                txtdistance.Text = "20"
            Case "5km"
                txtdistance.Text = "5"
            Case "1.5km"
                txtdistance.Text = "1.5"
            Case "40km"
                txtdistance.Text = "40"
            Case "10km"
                txtdistance.Text = "10"
            Case "1.93km"
                txtdistance.Text = "1.93"
            Case "90km"
                txtdistance.Text = "90"
            Case "21.09km"
                txtdistance.Text = "21.09"
            Case "3.86km"
                txtdistance.Text = "3.86"
            Case "180km"
                txtdistance.Text = "180"
            Case "42.2km"
                txtdistance.Text = "42.2"
        End Select


        'make sure the values are set
        Application.DoEvents()


        ' Changing txtdistance already triggers Calculate before the unit is set. This final call
        ' runs once both the distance and the unit are in place.
        Calculate()
    End Sub

End Class
