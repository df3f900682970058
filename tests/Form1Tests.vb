Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports CPU_Moving_Average_Logger
Imports Xunit

Public Class Form1Tests

#Region " Declarations "
    ''' <summary>
    ''' Lets reflection reach non-public members, both instance and Shared: Form1's pc and
    ''' strLogFile, Timer.OnTick and the application's OnCreateMainForm and MainForm.
    ''' </summary>
    Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static

    ''' <summary>
    ''' Takes the place of the PerformanceCounter in Form1's late-bound field pc: each NextValue
    ''' returns the next reading the test chose.
    ''' </summary>
    Public Class Readings
        ''' <summary>
        ''' Readings come out in the order the test gave them; asking for more than were given makes
        ''' Dequeue throw InvalidOperationException.
        ''' </summary>
        Private ReadOnly values As Queue(Of Double)
        Public Sub New(ByVal readings() As Double)
            values = New Queue(Of Double)(readings)
        End Sub
        Public Function NextValue() As Double
            Return values.Dequeue()
        End Function
    End Class
#End Region

#Region " Helpers "
    'A Form1 as the program makes it, with its timers stopped so that only the test ticks them.
    Private Function NewForm(ByVal ParamArray readings() As Double) As Form1
        Dim f As New Form1()
        f.tt1.Enabled = False
        f.tt2.Enabled = False
        ' pc is replaced through reflection, so the form reads the test's values instead of the
        ' machine's.
        GetType(Form1).GetField("pc", Hidden).SetValue(f, New Readings(readings))
        Return f
    End Function

    'Raises the timer's Tick, so the form's Handles wiring runs.
    Private Sub Tick(ByVal t As Timer, Optional ByVal times As Integer = 1)
        For n As Integer = 1 To times
            ' OnTick is protected, so it is invoked by reflection; raising Tick runs every handler
            ' wired to it.
            GetType(Timer).GetMethod("OnTick", Hidden).Invoke(t, New Object() {EventArgs.Empty})
        Next
    End Sub

    'A new log path, set as Browse sets it.
    Private Function SetLogFile(ByVal f As Form1) As String
        ' GetTempFileName creates an empty file; deleting it leaves a unique path with no file, so
        ' a test can see whether logging creates one.
        Dim path As String = IO.Path.GetTempFileName()
        File.Delete(path)
        ' The target is Nothing because strLogFile is Shared; the text box is filled too, so both
        ' hold the same path.
        GetType(Form1).GetField("strLogFile", Hidden).SetValue(Nothing, path)
        f.txtLogFile.Text = path
        Return path
    End Function

    'The ten bars' values, 90-100 first.
    Private Function Bars(ByVal f As Form1) As Integer()
        ' The order, 90-100 first down to 0-10, matches the expected arrays in the tests.
        Return {f.pb90100.Value, f.pb8090.Value, f.pb7080.Value, f.pb6070.Value, f.pb5060.Value,
                f.pb4050.Value, f.pb3040.Value, f.pb2030.Value, f.pb1020.Value, f.pb010.Value}
    End Function
#End Region

#Region " Jobs "
    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim app As New Global.CPU_Moving_Average_Logger.My.MyApplication()
        Dim t As Type = app.GetType()
        ' Calling OnCreateMainForm is what sets MainForm, so the assert checks which form the
        ' program starts with.
        t.GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(t.GetProperty("MainForm", Hidden).GetValue(app))
    End Sub

    <Fact>
    Public Sub CurrentUsageShowsEachReading()
        Dim f = NewForm(12.3456)
        Tick(f.tt1)
        ' 12.3456 is shown with three decimals, rounding to 12.346.
        Assert.Equal("12.346%", f.lblUsage.Text)
    End Sub

    <Fact>
    Public Sub BandsShowTheirShareOfAllReadings()
        ' One reading falls in 90-100, two in 50-60 and one in 0-10, so the shares of four are
        ' 25%, 50% and 25%.
        Dim f = NewForm(95, 55, 55, 5)
        Tick(f.tt1, 4)
        Assert.Equal("25.00%", f.lbl90100.Text)
        Assert.Equal("50.00%", f.lbl5060.Text)
        Assert.Equal("25.00%", f.lbl010.Text)
        Assert.Equal("0.00%", f.lbl3040.Text)
        Assert.Equal({25, 0, 0, 0, 50, 0, 0, 0, 0, 25}, Bars(f))
    End Sub

    <Fact>
    Public Sub MovingAverageTakesTheLastTenReadings()
        Dim f = NewForm(1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11)
        f.chkMovingAvg.Checked = True
        Tick(f.tt1, 10)
        'The label and history stay empty until the buffer is full.
        Assert.Equal("", f.lblMovingAvg.Text)
        Assert.Equal("", f.txtHistory.Text)
        Tick(f.tt1)
        ' After eleven ticks the last ten readings are 2 to 11, summing to 65, which averages 6.5.
        Assert.Equal("6.5%", f.lblMovingAvg.Text)
        Assert.Equal("2 3 4 5 6 7 8 9 10 11 ".Replace(" ", vbNewLine), f.txtHistory.Text)
    End Sub

    <Fact>
    Public Sub LogFileEnablesLogging()
        Dim f = NewForm()
        ' The checkbox stays disabled until a log file name is typed.
        Assert.False(f.chkEnableLog.Enabled)
        f.txtLogFile.Text = "cpu.log"
        Assert.True(f.chkEnableLog.Enabled)
    End Sub

    <Fact>
    Public Sub EachLogTickAppendsOneLine()
        Dim f = NewForm(1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11)
        Dim path = SetLogFile(f)
        f.chkMovingAvg.Checked = True
        f.chkEnableLog.Checked = True
        Tick(f.tt1, 11)
        Tick(f.tt2, 2)
        Dim lines = File.ReadAllLines(path)
        Assert.Equal(2, lines.Length)
        Dim fields = lines(1).Split(vbTab)
        Assert.Equal(14, fields.Length)
        ' After the first two fields come the average 6.5, the last reading 11, then the ten
        ' bands, 90-100 first; 10 and 11 make 2/11 in 10-20 (18%), and 1 to 9 make 9/11 in 0-10
        ' (82%).
        Assert.Equal({"6.5", "11", "0", "0", "0", "0", "0", "0", "0", "0", "18", "82"}, fields.Skip(2).ToArray())
        File.Delete(path)
    End Sub
#End Region

#Region " Rules "
    <Fact>
    Public Sub BoundaryGoesUpAndOutOfRangeCountsInNoBand()
        ' 90 counts in 90-100 and 10 in 10-20; -1 and 101 fall in no band but still count in the
        ' total of four, so each counted band holds 25%.
        Dim f = NewForm(90, 10, -1, 101)
        Tick(f.tt1, 4)
        Assert.Equal({25, 0, 0, 0, 0, 0, 0, 0, 25, 0}, Bars(f))
        Assert.Equal("25.00%", f.lbl1020.Text)
    End Sub

    <Fact>
    Public Sub LogWritesNothingWithoutMovingAverageAndFailsOnAHeldFile()
        Dim f = NewForm()
        Dim path = SetLogFile(f)
        f.chkEnableLog.Checked = True
        ' Moving average is unchecked, so the log tick writes nothing and the file is never
        ' created.
        Tick(f.tt2)
        Assert.False(File.Exists(path))

        Using held As New FileStream(path, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
            ' Log is called on the type because it is Shared; while the stream holds the file, the
            ' write is expected to fail with IOException.
            Assert.Throws(Of IOException)(Sub() Form1.Log("x"))
        End Using
        File.Delete(path)
    End Sub
#End Region

End Class
