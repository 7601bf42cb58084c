''' <summary>
''' One test a job, through MainForm as the program joins it
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance, so each gets a form freshly shown through ShowMainForm,
    ''' which reloads My.Settings before Load reads them.
    ''' </summary>
    Private mForm As MainForm
    ''' <summary>
    ''' A new temp path for each instance, so tests never read each other's CSV; Dispose deletes it.
    ''' </summary>
    Private mFile As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")

    Public Sub New()
        mForm = ShowMainForm()
    End Sub

    ''' <summary>
    ''' Owned forms such as the grid from ShowData go first, and the timer is turned off before the
    ''' form and file go, so no further tick writes the file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each d As Form In mForm.OwnedForms
            d.Dispose()
        Next
        mForm.timerSensor.Enabled = False
        mForm.Dispose()
        File.Delete(mFile)
    End Sub

    ''' <summary>
    ''' The order follows rows 1 to 5, so index n lines up with the types array in the Load test.
    ''' </summary>
    Private Function Combos() As ComboBox()
        Return New ComboBox() {mForm.cmbSensor1, mForm.CmbSensor2, mForm.CmbSensor3, mForm.CmbSensor4, mForm.CmbSensor5}
    End Function

    ''' <summary>
    ''' Only rows 4 and 5 get new counts, and rows 1 to 3 keep their saved counts; the file name
    ''' must be set before the click, because Start writes to it.
    ''' </summary>
    Private Sub StartWith(ByVal count4 As Integer, ByVal count5 As Integer)
        mForm.TxtFileName.Text = mFile
        mForm.nmSensor4.Value = count4
        mForm.nmSensor5.Value = count5
        mForm.btnStart.PerformClick()
    End Sub

    <Fact()> Public Sub Load_FillsTheRowsFromTheSettings()
        Dim types() As Integer = {Settings.SensorType1, Settings.SensorType2, Settings.SensorType3, Settings.SensorType4, Settings.SensorType5}
        For n As Integer = 0 To 4
            Dim items = Combos()(n).Items.Cast(Of TypeComboVal)().ToList()
            ' Eight matches the named entries in gSensorVals, three dividers and five types, and
            ' three of the items carry index 0.
            Assert.Equal(8, items.Count)
            Assert.Equal(3, items.Where(Function(c) c.index = 0).Count())
            Assert.Equal(types(n), CType(Combos()(n).SelectedItem, TypeComboVal).index)
        Next
        Assert.Equal(Settings.Min4.ToString(), mForm.min4.Text)
        Assert.Equal(Settings.Max4.ToString(), mForm.max4.Text)
        Assert.Equal(Settings.Start4.ToString(), mForm.start4.Text)
        Assert.Equal(Settings.SensorTiming, CInt(mForm.nmInterval.Value))
    End Sub

    <Fact()> Public Sub Start_WritesOneLinePerSensorWithinItsRange()
        StartWith(2, 3)
        Dim lines() As String = File.ReadAllLines(mFile)
        Assert.Equal("SensorID,Value,TimeStamp,Simulate,SensorType", lines(0))
        ' The header, then one line each for rows 1 to 3 as their saved counts give, then 2 and 3:
        ' nine lines.
        Assert.Equal(1 + 1 + 1 + 1 + 2 + 3, lines.Length)
        ' The ranges are keyed by the type in field 4, so a type used by two rows keeps the range
        ' of the later row.
        Dim ranges As New Dictionary(Of Integer, Single())
        ranges(Settings.SensorType1) = {Settings.Min1, Settings.Max1}
        ranges(Settings.SensorType2) = {Settings.Min2, Settings.Max2}
        ranges(Settings.SensorType3) = {Settings.Min3, Settings.Max3}
        ranges(Settings.SensorType4) = {Settings.Min4, Settings.Max4}
        ranges(Settings.SensorType5) = {Settings.Min5, Settings.Max5}
        For Each line As String In lines.Skip(1)
            Dim fields() As String = line.Split(","c)
            Dim value As Single = Single.Parse(fields(1))
            Dim range() As Single = ranges(CInt(fields(4)))
            Assert.InRange(value, range(0), range(1))
        Next
        ' Skipping the header and the three lines of rows 1 to 3 leaves the two lines of row 4,
        ' numbered 1 and 2 within their row.
        Assert.Equal({"SCO1", "SCO2"}, lines.Skip(4).Take(2).Select(Function(l) l.Split(","c)(0)).ToArray())
        Assert.Equal("1", mForm.lblCount.Text)
        Assert.True(mForm.timerSensor.Enabled)
        ' The interval box is in seconds and the timer runs in milliseconds.
        Assert.Equal(CInt(mForm.nmInterval.Value) * 1000, mForm.timerSensor.Interval)
        ' A group may have as many sensors as its Numbers box allows
        mForm.nmSensor5.Value = mForm.nmSensor5.Maximum
        mForm.btnStart.PerformClick()
        ' The total is 106, not 9 plus 106, so a second Start rewrites the file rather than adding
        ' to it.
        Assert.Equal(1 + 1 + 1 + 1 + 2 + 100, File.ReadAllLines(mFile).Length)
    End Sub

    <Fact()> Public Sub TimerTick_RewritesTheFileAndCounts()
        StartWith(1, 1)
        File.Delete(mFile)
        ' GenerateCSV is called as a tick would call it; it recreates the deleted file with a
        ' header and five lines and raises the count from 1 to 2.
        mForm.GenerateCSV()
        Assert.Equal(6, File.ReadAllLines(mFile).Length)
        Assert.Equal("2", mForm.lblCount.Text)
    End Sub

    <Fact()> Public Sub Stop_TurnsTheTimerOff()
        StartWith(1, 1)
        mForm.btnStop.PerformClick()
        Assert.False(mForm.timerSensor.Enabled)
    End Sub

    <Fact()> Public Sub ShowData_ShowsTheFileReadOnlyInAGrid()
        StartWith(2, 1)
        mForm.ShowData.PerformClick()
        ' Single fails unless ShowData opened exactly one frmData.
        Dim d As frmData = mForm.OwnedForms.OfType(Of frmData)().Single()
        Dim dt As DataTable = CType(d.DataGridView1.DataSource, DataTable)
        Assert.Equal({"SensorID", "Value", "TimeStamp", "Simulate", "SensorType"}, dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
        ' The header becomes column names, so 1+1+1+2+1 sensor lines give six rows, and row 4 is
        ' the second sensor of row 4.
        Assert.Equal(6, dt.Rows.Count)
        Assert.Equal("SCO2", dt.Rows(4)(0))
        Assert.True(d.DataGridView1.ReadOnly)
        Assert.False(d.DataGridView1.AllowUserToAddRows)
        Assert.False(d.DataGridView1.AllowUserToDeleteRows)
    End Sub

    <Fact()> Public Sub Close_KeepsTheFormsValuesForTheNextStart()
        ' Single fails unless 409 is among the items.
        mForm.cmbSensor1.SelectedItem = mForm.cmbSensor1.Items.Cast(Of TypeComboVal)().Single(Function(c) c.index = 409)
        mForm.nmSensor1.Value = 4
        mForm.min1.Text = "1.5"
        mForm.max1.Text = "9"
        mForm.start1.Text = "3"
        mForm.TxtFileName.Text = mFile
        mForm.nmInterval.Value = 12
        mForm.Close()
        Assert.Equal(409, Settings.SensorType1)
        Assert.Equal(4, Settings.Sensors1)
        Assert.Equal(1.5!, Settings.Min1)
        Assert.Equal(12, Settings.SensorTiming)

        ' This form skips ShowMainForm, so nothing reloads the values that Close just saved.
        Dim f As New MainForm
        f.Show()
        Try
            Assert.Equal(409, CType(f.cmbSensor1.SelectedItem, TypeComboVal).index)
            Assert.Equal(4D, f.nmSensor1.Value)
            Assert.Equal({"1.5", "9", "3"}, {f.min1.Text, f.max1.Text, f.start1.Text})
            Assert.Equal(mFile, f.TxtFileName.Text)
            Assert.Equal(12D, f.nmInterval.Value)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
