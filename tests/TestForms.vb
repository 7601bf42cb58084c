' Tests share My.Settings, gSensorVals and the forms' display, so they run one at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows MainForm as the program does, so that its Load fills the table and the five rows.
''' </summary>
Friend Module TestForms

    Friend ReadOnly Property Settings() As Global.SensorGenerator.My.MySettings
        Get
            Return Global.SensorGenerator.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Drops what earlier tests put into My.Settings; nothing is written to disk.
    ''' </summary>
    Friend Function ShowMainForm() As MainForm
        Settings.Reload()
        Dim f As New MainForm
        f.Show()
        Return f
    End Function

    Friend Function TempFile(ByVal extension As String, ByVal ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
        File.WriteAllLines(path, lines)
        Return path
    End Function

End Module
