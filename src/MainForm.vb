' Generates simulated readings for up to five sensor groups and writes each round to a CSV file
' while a timer runs. Start saves the form's fields into My.Settings, which also resets each
' counted sensor's current value to its group's start value. It then writes the first file at once
' and lets timerSensor rewrite it on every tick. Each reading moves by a small random step from
' the last one kept in CurrentVals, so values wander within the group's min and max. ShowData
' reads the file back into a table and shows it in a separate grid window.
Imports System.IO

Public Class MainForm
    Public Sub initiateRandomSensorData()

    End Sub

    ''' <summary>
    ''' Start needs a file name; without one nothing is saved and the timer stays off.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If TxtFileName.Text = "" Then
            MsgBox("File name required to save data to")
            Return
        End If

        ' Settings are saved first because GenerateCSV reads the counts, types and limits from
        ' My.Settings, and it starts from the values that SaveSettings has just reset.
        SaveSettings()
        GenerateCSV()
        timerSensor.Enabled = True
        ' The box holds seconds and the timer wants milliseconds, so 5 becomes 5000.
        timerSensor.Interval = nmInterval.Value * 1000
    End Sub


    ''' <summary>
    ''' Fills the five type lists and puts every saved setting back into its field, so gSensorVals
    ''' must already be filled when it runs.
    ''' </summary>
    Public Sub LoadSettings()
        ' Load the sensorVals into the combobox drop-downs
        Dim mArray = New List(Of Object)

        ' Only entries 101 to 1000 of gSensorVals are offered.
        For i As Integer = 101 To 1000
            ' An entry with a name but no unit type becomes a divider line carrying index 0, so
            ' picking it saves type 0; an entry with neither a name nor a unit type is left out.
            If gSensorVals(i).name <> "" And gSensorVals(i).unitType = uT.none Then
                mArray.Add(New TypeComboVal(0, "-----------------------"))
            End If
            If Not gSensorVals(i).unitType = uT.none Then
                mArray.Add(New TypeComboVal(i, gSensorVals(i).name & " : " & gSensorVals(i).nameDescription))
            End If
        Next

        cmbSensor1.Items.AddRange(mArray.ToArray)
        CmbSensor2.Items.AddRange(mArray.ToArray)
        CmbSensor3.Items.AddRange(mArray.ToArray)
        CmbSensor4.Items.AddRange(mArray.ToArray)
        CmbSensor5.Items.AddRange(mArray.ToArray)

        ' The text is built the same way as a list item's caption, so a saved type that is listed
        ' shows the same caption as its item.
        cmbSensor1.Text = gSensorVals(My.Settings.SensorType1).name & " : " & gSensorVals(My.Settings.SensorType1).nameDescription
        CmbSensor2.Text = gSensorVals(My.Settings.SensorType2).name & " : " & gSensorVals(My.Settings.SensorType2).nameDescription
        CmbSensor3.Text = gSensorVals(My.Settings.SensorType3).name & " : " & gSensorVals(My.Settings.SensorType3).nameDescription
        CmbSensor4.Text = gSensorVals(My.Settings.SensorType4).name & " : " & gSensorVals(My.Settings.SensorType4).nameDescription
        CmbSensor5.Text = gSensorVals(My.Settings.SensorType5).name & " : " & gSensorVals(My.Settings.SensorType5).nameDescription

        nmSensor1.Value = My.Settings.Sensors1
        nmSensor2.Value = My.Settings.Sensors2
        nmSensor3.Value = My.Settings.Sensors3
        nmSensor4.Value = My.Settings.Sensors4
        nmSensor5.Value = My.Settings.Sensors5
        min1.Text = My.Settings.Min1.ToString()
        min2.Text = My.Settings.Min2.ToString()
        min3.Text = My.Settings.Min3.ToString()
        min4.Text = My.Settings.Min4.ToString()
        min5.Text = My.Settings.Min5.ToString()
        max1.Text = My.Settings.Max1.ToString()
        max2.Text = My.Settings.Max2.ToString()
        max3.Text = My.Settings.Max3.ToString()
        max4.Text = My.Settings.Max4.ToString()
        max5.Text = My.Settings.Max5.ToString()
        start1.Text = My.Settings.Start1.ToString()
        start2.Text = My.Settings.Start2.ToString()
        start3.Text = My.Settings.Start3.ToString()
        start4.Text = My.Settings.Start4.ToString()
        start5.Text = My.Settings.Start5.ToString()
        TxtFileName.Text = My.Settings.SensorFile
        nmInterval.Value = My.Settings.SensorTiming

    End Sub


    ''' <summary>
    ''' Copies the fields into My.Settings and restarts each counted sensor's random walk from its
    ''' group's start value; it runs on Start and on closing.
    ''' </summary>
    Public Sub SaveSettings()
        My.Settings.SensorFile = TxtFileName.Text
        My.Settings.Sensors1 = nmSensor1.Value
        My.Settings.Sensors2 = nmSensor2.Value
        My.Settings.Sensors3 = nmSensor3.Value
        My.Settings.Sensors4 = nmSensor4.Value
        My.Settings.Sensors5 = nmSensor5.Value
        My.Settings.SensorTiming = nmInterval.Value
        ' A combo box with no item picked (typed text, or a saved type that is not listed) has no
        ' index to read, so its saved type stays. This also runs on closing.
        If cmbSensor1.SelectedItem IsNot Nothing Then My.Settings.SensorType1 = CType(cmbSensor1.SelectedItem, TypeComboVal).index
        If CmbSensor2.SelectedItem IsNot Nothing Then My.Settings.SensorType2 = CType(CmbSensor2.SelectedItem, TypeComboVal).index
        If CmbSensor3.SelectedItem IsNot Nothing Then My.Settings.SensorType3 = CType(CmbSensor3.SelectedItem, TypeComboVal).index
        If CmbSensor4.SelectedItem IsNot Nothing Then My.Settings.SensorType4 = CType(CmbSensor4.SelectedItem, TypeComboVal).index
        If CmbSensor5.SelectedItem IsNot Nothing Then My.Settings.SensorType5 = CType(CmbSensor5.SelectedItem, TypeComboVal).index
        ' Text that does not parse stores 0, because TryParse sets its result to zero on failure
        ' and the property passed ByRef is written back.
        Single.TryParse(start1.Text, My.Settings.Start1)
        Single.TryParse(start2.Text, My.Settings.Start2)
        Single.TryParse(start3.Text, My.Settings.Start3)
        Single.TryParse(start4.Text, My.Settings.Start4)
        Single.TryParse(start5.Text, My.Settings.Start5)
        Single.TryParse(min1.Text, My.Settings.Min1)
        Single.TryParse(min2.Text, My.Settings.Min2)
        Single.TryParse(min3.Text, My.Settings.Min3)
        Single.TryParse(min4.Text, My.Settings.Min4)
        Single.TryParse(min5.Text, My.Settings.Min5)
        Single.TryParse(max1.Text, My.Settings.Max1)
        Single.TryParse(max2.Text, My.Settings.Max2)
        Single.TryParse(max3.Text, My.Settings.Max3)
        Single.TryParse(max4.Text, My.Settings.Max4)
        Single.TryParse(max5.Text, My.Settings.Max5)

        ' Only sensors 1 to the group's count are reset; any value beyond the count keeps what it
        ' last had.
        Dim i As Integer
        For i = 1 To My.Settings.Sensors1
            CurrentVals(1, i) = My.Settings.Start1
        Next

        For i = 1 To My.Settings.Sensors2
            CurrentVals(2, i) = My.Settings.Start2
        Next

        For i = 1 To My.Settings.Sensors3
            CurrentVals(3, i) = My.Settings.Start3
        Next

        For i = 1 To My.Settings.Sensors4
            CurrentVals(4, i) = My.Settings.Start4
        Next

        For i = 1 To My.Settings.Sensors5
            CurrentVals(5, i) = My.Settings.Start5
        Next

        My.Settings.SensorFile = TxtFileName.Text

    End Sub

    ''' <summary>
    ''' Raises the round counter on screen, builds one round of readings and writes them to a fresh
    ''' file: a header line, then one line per sensor.
    ''' </summary>
    Public Sub GenerateCSV()
        Dim i As Integer
        ' The label text is turned into an integer implicitly, so it must hold a whole number;
        ' this runs before the Try, so the count goes up even when the write fails.
        i = lblCount.Text
        i += 1
        lblCount.Text = i.ToString()

        Dim sensorArray As List(Of TypeSolraraSensor) = GenerateSensorArray()

        Try
            ' The StreamWriter replaces any existing file, so the file only ever holds the latest
            ' round; an error while opening or writing is caught and nothing is reported.
            Dim sw As StreamWriter = New StreamWriter(My.Settings.SensorFile)
            sw.WriteLine("SensorID,Value,TimeStamp,Simulate,SensorType")

            For Each sensor As TypeSolraraSensor In sensorArray
                ' Fields are joined with a comma and a space, and the time has two spaces between
                ' the date and the clock.
                sw.WriteLine(sensor.NameID & ", " & sensor.DataTrue.ToString & ", " & sensor.Time.ToString("dd MMM yyyy  HH:mm:ss") & ", " & sensor.Simulate.ToString & ", " & sensor.SensorType.ToString)
            Next
            sw.Close()

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Moves one sensor's stored value by a random step and clamps it to the range, so the value
    ''' carries over from round to round. With min 0 and max 100 the factor (min - max) * 0.1 is
    ''' -10, so Rnd() = 0.8 gives a step of 0.3 * -10 = -3, and a value of 98 with a step of +4
    ''' would reach 102 and be cut to 100.
    ''' </summary>
    Public Function GetNewVal(ByVal j As Integer, ByVal i As Integer, ByVal min As Single, ByVal max As Single) As Single
        ' Random step of up to 5% of the difference from min to max, either way
        CurrentVals(j, i) += (Rnd() - 0.5) * (min - max) * 0.1

        ' If min is above max the second check wins, so the value always ends at max.
        If CurrentVals(j, i) < min Then CurrentVals(j, i) = min
        If CurrentVals(j, i) > max Then CurrentVals(j, i) = max

        Return CurrentVals(j, i)
    End Function

    ''' <summary>
    ''' Row is the sensor group 1 to 5 and column the sensor number 1 to 100, the most that a
    ''' Numbers box allows; index 0 is not used here.
    ''' </summary>
    Public CurrentVals(5, 100) As Single

    ''' <summary>
    ''' Builds one round group by group, 1 to 5, taking sensors 1 to the group's count; each entry
    ''' gets the group's saved type, the current time and a new value from GetNewVal.
    ''' </summary>
    Public Function GenerateSensorArray() As List(Of TypeSolraraSensor)

        Dim sBuffer As List(Of TypeSolraraSensor)

        sBuffer = New List(Of TypeSolraraSensor)

        Dim sensorEntry As New TypeSolraraSensor

        For i = 1 To My.Settings.Sensors1
            ' The ID is "S", the type's name and the sensor number; with a name of "T" and sensor
            ' 3 it is "ST3", so two groups of the same type produce the same IDs.
            sensorEntry.NameID = "S" & gSensorVals(My.Settings.SensorType1).name & i.ToString
            sensorEntry.SensorType = My.Settings.SensorType1
            sensorEntry.Time = Now()
            sensorEntry.Simulate = True
            sensorEntry.DataTrue = GetNewVal(1, i, My.Settings.Min1, My.Settings.Max1)
            sBuffer.Add(sensorEntry)
        Next
        For i = 1 To My.Settings.Sensors2
            sensorEntry.NameID = "S" & gSensorVals(My.Settings.SensorType2).name & i.ToString
            sensorEntry.SensorType = My.Settings.SensorType2
            sensorEntry.Time = Now()
            sensorEntry.Simulate = True
            sensorEntry.DataTrue = GetNewVal(2, i, My.Settings.Min2, My.Settings.Max2)
            sBuffer.Add(sensorEntry)
        Next
        For i = 1 To My.Settings.Sensors3
            sensorEntry.NameID = "S" & gSensorVals(My.Settings.SensorType3).name & i.ToString
            sensorEntry.SensorType = My.Settings.SensorType3
            sensorEntry.Time = Now()
            sensorEntry.Simulate = True
            sensorEntry.DataTrue = GetNewVal(3, i, My.Settings.Min3, My.Settings.Max3)
            sBuffer.Add(sensorEntry)
        Next
        For i = 1 To My.Settings.Sensors4
            sensorEntry.NameID = "S" & gSensorVals(My.Settings.SensorType4).name & i.ToString
            sensorEntry.SensorType = My.Settings.SensorType4
            sensorEntry.Time = Now()
            sensorEntry.Simulate = True
            sensorEntry.DataTrue = GetNewVal(4, i, My.Settings.Min4, My.Settings.Max4)
            sBuffer.Add(sensorEntry)
        Next
        For i = 1 To My.Settings.Sensors5
            sensorEntry.NameID = "S" & gSensorVals(My.Settings.SensorType5).name & i.ToString
            sensorEntry.SensorType = My.Settings.SensorType5
            sensorEntry.Time = Now()
            sensorEntry.Simulate = True
            sensorEntry.DataTrue = GetNewVal(5, i, My.Settings.Min5, My.Settings.Max5)
            sBuffer.Add(sensorEntry)
        Next

        Return sBuffer

    End Function

    ''' <summary>
    ''' Closing saves the fields too, which also resets the stored values to their start values.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveSettings()
    End Sub

    ''' <summary>
    ''' LoadSettings runs last and reads gSensorVals and the saved settings into the form.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BuildDataValueNames()
        PopulateSensors()
        LoadSettings()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick writes a new round over the file until Stop turns the timer off.
    ''' </summary>
    Private Sub timerSensor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerSensor.Tick
        GenerateCSV()

    End Sub

    ''' <summary>
    ''' The dialog opens in the folder of the saved file. The chosen path goes only into the text
    ''' box and reaches My.Settings at the next Start or on closing.
    ''' </summary>
    Private Sub btnFileLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileLocation.Click
        Dim ss As New SaveFileDialog
        Dim filter As String = "Data File CSV (*.csv)|*.csv|All files (*.*)|*.*"
        ss.Filter = filter
        ss.FileName = My.Settings.SensorFile
        ss.DefaultExt = "csv"

        If ss.FileName <> "" Then
            ss.InitialDirectory =
                My.Computer.FileSystem.GetParentPath(ss.FileName)
        End If
        If ss.ShowDialog(Me) = DialogResult.OK Then
            TxtFileName.Text = ss.FileName
        End If

    End Sub

    ''' <summary>
    ''' Stopping leaves the file holding its last round.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        timerSensor.Enabled = False

    End Sub

    ''' <summary>
    ''' Uses the path in the text box, which can differ from the one the timer writes to until the
    ''' next Start.
    ''' </summary>
    Private Sub ShowDataClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowData.Click

        If IO.File.Exists(TxtFileName.Text) = False Then
            MsgBox("Invalid file")
            Exit Sub
        End If

        Dim dt As DataTable = GetTextDataAll(TxtFileName.Text)

        If dt IsNot Nothing Then
            createDataForm("File Contents", dt, Me)

            'And.... we now have a datatable.
        Else
            MsgBox("Could not recover file contents!")

        End If
    End Sub

    ''' <summary>
    ''' Opens an 800 by 800 grid window in the middle of the screen, owned by the given form, and
    ''' binds the table to the grid after showing it; rows are editable only when makeEditable is
    ''' True.
    ''' </summary>
    Sub createDataForm(ByVal Title As String, ByVal data As DataTable, ByVal myHostForm As Form, Optional ByVal makeEditable As Boolean = False)
        Dim d As New frmData
        d.Width = 800 : d.Height = 800 : d.StartPosition = FormStartPosition.CenterScreen
        d.Text = Title
        d.allowRowEdit = makeEditable
        d.Show(myHostForm)
        d.DataGridView1.DataSource = data
    End Sub

    ''' <summary>
    ''' Reads a text file into a table, taking column names from the first line and one row from
    ''' each later line, with all values kept as text. Returns Nothing for a null name or on any
    ''' error.
    ''' </summary>
    Function GetTextDataAll(ByVal filename As String) As DataTable
        Dim separator As String

        If filename Is Nothing Then
            Return Nothing
        End If
        separator = ""
        Dim extension As String
        extension = System.IO.Path.GetExtension(filename)
        Dim astIn As IO.StreamReader = Nothing
        Try

            ' Only .txt (tab) and .csv (comma) set a separator; the case is ignored, so ".csv"
            ' matches too.
            Select Case extension.ToUpperInvariant
                Case ".TXT"
                    separator = vbTab
                Case ".CSV"
                    separator = ","
            End Select

            astIn = New IO.StreamReader(filename)
            Dim lineAsStr As String
            Dim arrayOfLine() As String

            'first read the headings
            lineAsStr = astIn.ReadLine
            ' An empty file gives no line here, the error is caught, the file is closed and the
            ' function returns Nothing.
            arrayOfLine = lineAsStr.Split(separator)

            Dim tbl As New DataTable
            Dim i As Integer

            If Not arrayOfLine Is Nothing Then
                For i = 0 To arrayOfLine.Length - 1
                    tbl.Columns.Add(arrayOfLine(i))
                Next
            End If

            Dim newrow As DataRow

            Do Until astIn.EndOfStream = True
                'now read the data
                lineAsStr = astIn.ReadLine
                ' A file written by GenerateCSV has a space after each comma, so every cell after
                ' the first keeps a leading space, while the header names have none. A line with
                ' more fields than headings throws and the whole read returns Nothing; a shorter
                ' line leaves its remaining cells empty.
                arrayOfLine = lineAsStr.Split(separator)
                newrow = tbl.NewRow
                For i = 0 To arrayOfLine.Length - 1
                    newrow(i) = arrayOfLine(i)
                Next
                tbl.Rows.Add(newrow)
            Loop

            astIn.Close()

            ' Assigning to the function name sets the result that is returned once the Try ends.
            GetTextDataAll = tbl

        Catch
            ' Close the file so that the next timer write can replace it
            If astIn IsNot Nothing Then astIn.Close()
            Return Nothing

        End Try

    End Function

End Class
