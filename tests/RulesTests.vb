''' <summary>
''' The rules that the jobs rest on
''' </summary>
Public Class RulesTests

    ''' <summary>
    ''' CurrentVals(2, 3) is seeded so that the first step is measured from a known value of 2.
    ''' </summary>
    <Fact()> Public Sub GetNewVal_StepsStayWithinMinAndMax()
        Dim f As New MainForm
        f.CurrentVals(2, 3) = 2
        Dim last As Single = 2
        For n As Integer = 1 To 500
            Dim v As Single = f.GetNewVal(2, 3, 0.2, 6)
            Assert.InRange(v, 0.2!, 6.0!)
            ' Each step may move at most 5% of the span: 0.05 × (6 − 0.2) = 0.29, plus a little
            ' for rounding.
            Assert.InRange(Math.Abs(v - last), 0.0!, 0.05! * 5.8! + 0.0001!)
            last = v
        Next
        ' Min above max always ends at max
        Assert.Equal(5.0!, f.GetNewVal(2, 3, 10, 5))
        f.Dispose()
    End Sub

    <Fact()> Public Sub GetTextDataAll_SplitsTxtOnTabsAndLeavesMissingFieldsEmpty()
        ' The comma in "2, 3" stays inside one field, and the last line has only one field.
        Dim path As String = TempFile(".txt", "A" & vbTab & "B" & vbTab & "C", "1" & vbTab & "2, 3" & vbTab & "4", "5")
        ' A .txt file is split on tabs, and its first line gives the three columns.
        Dim dt As DataTable = New MainForm().GetTextDataAll(path)
        File.Delete(path)
        Assert.Equal(3, dt.Columns.Count)
        Assert.Equal({"1", "2, 3", "4"}, dt.Rows(0).ItemArray)
        Assert.Equal("5", dt.Rows(1)(0))
        ' Fields missing from a short line come back as DBNull.
        Assert.True(dt.Rows(1).IsNull(1) And dt.Rows(1).IsNull(2))
    End Sub

    <Fact()> Public Sub GetTextDataAll_GivesNothingForExtraFieldsOrAnEmptyFile()
        Dim f As New MainForm
        ' A line with more fields than the header, like an empty file, gives Nothing.
        Dim extra As String = TempFile(".csv", "A,B", "1,2,3")
        Dim empty As String = TempFile(".csv")
        Assert.Null(f.GetTextDataAll(extra))
        Assert.Null(f.GetTextDataAll(empty))
        File.Delete(extra)
        File.Delete(empty)
    End Sub

    <Fact()> Public Sub SaveSettings_SavesBadNumbersAsZeroAndResetsTheFirstNSensors()
        ' ShowMainForm is used so that Load has run and the settings are reloaded before they are
        ' changed.
        Dim f As MainForm = ShowMainForm()
        f.start1.Text = ""
        f.min1.Text = "abc"
        f.start2.Text = "7.5"
        f.nmSensor2.Value = 2
        ' With two sensors in row 2, only slots 1 and 2 take Start2, and slot 3 keeps 99.
        f.CurrentVals(2, 3) = 99
        ' A box with no item picked keeps the type saved before
        Dim type3 As Integer = Settings.SensorType3
        f.CmbSensor3.SelectedIndex = -1
        f.SaveSettings()
        Assert.Equal(type3, Settings.SensorType3)
        f.Dispose()
        Assert.Equal(0!, Settings.Start1)
        Assert.Equal(0!, Settings.Min1)
        Assert.Equal({7.5!, 7.5!, 99.0!}, {f.CurrentVals(2, 1), f.CurrentVals(2, 2), f.CurrentVals(2, 3)})
    End Sub

    <Fact()> Public Sub Preserve_CopiesAllButComments()
        ' The two schemas are built with different arguments, so each field that is copied shows
        ' up as a match.
        Dim schema As New SensorSchemaType(True)
        gMySensors.SchemaValues = New SensorSchemaType(False)
        schema.Preserve()
        For Each field In GetType(SensorSchemaType).GetFields()
            If field.Name = "Comments" Then
                Assert.Null(field.GetValue(gMySensors.SchemaValues))
            Else
                Assert.Equal(field.GetValue(schema), field.GetValue(gMySensors.SchemaValues))
            End If
        Next
    End Sub

    <Fact()> Public Sub IsValid_TakesAnyListedFlagButNotVSLocationOrTimeStamp()
        For Each field In GetType(SensorSchemaMapType).GetFields()
            ' The map is boxed because SetValue on a Structure variable would change only a copy,
            ' while setting it on the box changes the value that is then checked.
            Dim map As ValueType = New SensorSchemaMapType
            field.SetValue(map, True)
            Dim expected As Boolean = field.Name <> "VSLocation" And field.Name <> "TimeStamp"
            Assert.Equal(expected, CType(map, SensorSchemaMapType).IsValid())
        Next
        ' Even with both flags set together, the map is not valid.
        Dim both As New SensorSchemaMapType With {.VSLocation = True, .TimeStamp = True}
        Assert.False(both.IsValid())
    End Sub

End Class
