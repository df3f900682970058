' Samples total processor time on each tt1 tick and sorts each sample into one of ten 10-point
' bands. Each band's share of all samples is shown as a percentage label and a progress bar. When
' chkMovingAvg is checked, samples first fill a ten-slot array and then shift through it, which
' gives a moving average and the highest value in that window. On each tt2 tick, a tab-separated
' line with the average, the peak and the band bars is appended to the chosen log file, but only
' when both the log and moving-average boxes are checked.
Imports System.IO
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Declarations "
    ''' <summary>
    ''' Form1_Load sets the category, counter and instance, so tt1_Tick must not read this counter
    ''' before the form has loaded.
    ''' </summary>
    Dim pc = New System.Diagnostics.PerformanceCounter
    Dim tWriter As IO.StreamWriter
    Dim dblUsage As Double
    ''' <summary>
    ''' Counts the slots filled so far; once it reaches usageArray.Length (10) it stays there, and
    ''' each later sample shifts the array instead.
    ''' </summary>
    Dim iFirstFill As Integer
    Dim i As Integer
    ''' <summary>
    ''' Shared so that the shared Log method can reach it; only btnBrowse_Click sets it, and
    ''' cancelling the dialog leaves the previous path in place.
    ''' </summary>
    Private Shared strLogFile As String
    Private movingaverage As Double
    Const movingAverageLength = 9
    ''' <summary>
    ''' The upper bound is movingAverageLength (9), so this holds 10 samples: 10 ticks of 500 ms
    ''' make the 5-second window.
    ''' </summary>
    Dim usageArray(movingAverageLength) As Double
    ''' <summary>
    ''' Set only as a side effect of AverageArray, so tt2 logs whatever peak the last moving-average
    ''' pass found.
    ''' </summary>
    Dim dblMaxUsageInAverage As Double
    ''' <summary>
    ''' Incremented at the start of every tick, before UpdateGraphs divides by it, so the divisor is
    ''' at least 1.
    ''' </summary>
    Dim intTotalMeasurements As Integer = 0
    Dim int90100 As Integer = 0
    Dim int8090 As Integer = 0
    Dim int7080 As Integer = 0
    Dim int6070 As Integer = 0
    Dim int5060 As Integer = 0
    Dim int4050 As Integer = 0
    Dim int3040 As Integer = 0
    Dim int2030 As Integer = 0
    Dim int1020 As Integer = 0
    Dim int010 As Integer = 0
#End Region

#Region " Form Load / Unload "
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pc.CategoryName = "Processor"
        pc.CounterName = "% Processor Time"
        pc.InstanceName = "_Total"
    End Sub
#End Region

#Region " AverageArray "
    ''' <summary>
    ''' One pass gives both the mean and the peak; for example, nine samples of 40 and one of 90 sum
    ''' to 450, which returns 45 and sets the peak to 90.
    ''' </summary>
    Private Function AverageArray(ByVal array() As Double)
        Dim dblTemp As Double
        dblMaxUsageInAverage = array(0)
        For i As Integer = 0 To array.Length - 1
            'Make sure we are updating the highest usage in the array accordingly
            If array(i) > dblMaxUsageInAverage Then
                dblMaxUsageInAverage = array(i)
            End If
            dblTemp += array(i)
        Next
        Return dblTemp / array.Length
    End Function
#End Region

#Region " btnBrowse_Click "
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ofd.DefaultExt = "log"
        ofd.Filter = "Log files (*.log)|*.log|All files (*.*)|*.*"
        ' Any result other than Cancel is taken as a chosen file.
        If ofd.ShowDialog <> DialogResult.Cancel Then
            txtLogFile.Text = ofd.FileName
            strLogFile = ofd.FileName
            'Stream to the log file with the file name chosen
        Else
            txtLogFile.Text = ""
            'In the event the user selects cancel in the dialog
        End If
    End Sub
#End Region

#Region " tt1_Tick (Triggers Every .5 Seconds) "
    Private Sub tt1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tt1.Tick
        intTotalMeasurements += 1

        ' A rate counter like this one returns 0 on its first NextValue call, so the first sample
        ' counts in the 0-10 band.
        dblUsage = pc.NextValue
        lblUsage.Text = Format(dblUsage, ".###") & "%"

        ' The bands are tested top-down, so a value exactly on a boundary such as 90 lands in the
        ' higher band; a value outside 0-100 adds to the total but to no band.
        If dblUsage >= 90 And dblUsage <= 100 Then
            int90100 += 1
        ElseIf dblUsage >= 80 And dblUsage <= 90 Then
            int8090 += 1
        ElseIf dblUsage >= 70 And dblUsage <= 80 Then
            int7080 += 1
        ElseIf dblUsage >= 60 And dblUsage <= 70 Then
            int6070 += 1
        ElseIf dblUsage >= 50 And dblUsage <= 60 Then
            int5060 += 1
        ElseIf dblUsage >= 40 And dblUsage <= 50 Then
            int4050 += 1
        ElseIf dblUsage >= 30 And dblUsage <= 40 Then
            int3040 += 1
        ElseIf dblUsage >= 20 And dblUsage <= 30 Then
            int2030 += 1
        ElseIf dblUsage >= 10 And dblUsage <= 20 Then
            int1020 += 1
        ElseIf dblUsage >= 0 And dblUsage <= 10 Then
            int010 += 1
        End If
        UpdateGraphs()
        'Updates all the labels and graphs with the most recent data

        'Add the values to the list
        If chkMovingAvg.Checked = True Then
            'if the array isn't full yet, keep filling it
            If iFirstFill < usageArray.Length Then
                usageArray(iFirstFill) = dblUsage
                iFirstFill += 1
            Else
                ' Shifts each element one slot toward index 0, dropping the oldest, and rewrites
                ' txtHistory from oldest to newest; the new sample then fills the last slot.
                i = 0
                txtHistory.Text = ""
                While i < usageArray.Length - 1
                    usageArray(i) = usageArray(i + 1)
                    txtHistory.Text &= usageArray(i) & vbNewLine
                    i += 1
                End While
                usageArray(usageArray.Length - 1) = dblUsage
                txtHistory.Text &= usageArray(usageArray.Length - 1) & vbNewLine

                movingaverage = AverageArray(usageArray)
                lblMovingAvg.Text = Format(movingaverage, ".###") & "%"
            End If

        End If
    End Sub
#End Region

#Region " Log "
    Public Shared Sub Log(ByVal logMessage As String)
        ' Each call opens the file, writes one line and closes it, so the file is not held open
        ' between ticks.
        Dim w As FileStream = New FileStream(strLogFile, FileMode.Append, FileAccess.Write, FileShare.None)
        Dim writer As New StreamWriter(w)
        ' Writes the date, the time and then the message, separated by tabs.
        writer.WriteLine(DateTime.Now.ToShortDateString & vbTab & _
        DateTime.Now.ToLongTimeString & vbTab & logMessage)
        writer.Flush()
        writer.Close()
    End Sub

#End Region

#Region " UpdateGraphs "
    Private Sub UpdateGraphs()
        'Update 90-100 Bar
        Dim dblRatio As Double
        ' Each band count can never exceed the total, so the ratio stays between 0 and 1; for
        ' example, 3 of 12 samples gives 0.25, shown as 25.00% with a bar value of 25.
        dblRatio = int90100 / intTotalMeasurements
        lbl90100.Text = Format(dblRatio, "Percent")
        pb90100.Value = dblRatio * 100

        'Repeat for 80-90
        dblRatio = int8090 / intTotalMeasurements
        lbl8090.Text = Format(dblRatio, "Percent")
        pb8090.Value = dblRatio * 100

        'Repeat for 70-80
        dblRatio = int7080 / intTotalMeasurements
        lbl7080.Text = Format(dblRatio, "Percent")
        pb7080.Value = dblRatio * 100


        'Repeat for 60-70
        dblRatio = int6070 / intTotalMeasurements
        lbl6070.Text = Format(dblRatio, "Percent")
        pb6070.Value = dblRatio * 100

        'Repeat for 50-60
        dblRatio = int5060 / intTotalMeasurements
        lbl5060.Text = Format(dblRatio, "Percent")
        pb5060.Value = dblRatio * 100

        'Repeat for 40-50
        dblRatio = int4050 / intTotalMeasurements
        lbl4050.Text = Format(dblRatio, "Percent")
        pb4050.Value = dblRatio * 100

        'Repeat for 30-40
        dblRatio = int3040 / intTotalMeasurements
        lbl3040.Text = Format(dblRatio, "Percent")
        pb3040.Value = dblRatio * 100

        'Repeat for 20-30
        dblRatio = int2030 / intTotalMeasurements
        lbl2030.Text = Format(dblRatio, "Percent")
        pb2030.Value = dblRatio * 100

        'Repeat for 10-20
        dblRatio = int1020 / intTotalMeasurements
        lbl1020.Text = Format(dblRatio, "Percent")
        pb1020.Value = dblRatio * 100

        'Repeat for 0-10
        dblRatio = int010 / intTotalMeasurements
        lbl010.Text = Format(dblRatio, "Percent")
        pb010.Value = dblRatio * 100
    End Sub
#End Region

    Private Sub txtLogFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLogFile.TextChanged
        ' Logging becomes available once a path appears; clearing the box does not disable the
        ' checkbox again.
        If txtLogFile.Text <> "" Then
            chkEnableLog.Enabled = True
        End If
    End Sub

    Private Sub tt2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tt2.Tick
        ' Logs the bar values, which are the band shares rounded to whole percent when they were
        ' stored as progress-bar values.
        If chkEnableLog.Checked = True And chkMovingAvg.Checked = True Then
            Log(Format(movingaverage, ".###") & vbTab & Format(dblMaxUsageInAverage, ".###") & vbTab & pb90100.Value & vbTab & pb8090.Value & vbTab & _
            pb7080.Value & vbTab & pb6070.Value & vbTab & pb5060.Value & vbTab & pb4050.Value & vbTab & _
            pb3040.Value & vbTab & pb2030.Value & vbTab & pb1020.Value & vbTab & pb010.Value)
        End If
    End Sub


End Class
