''' <summary>
''' The program's globals: the table of sensor types and the shared sensor schema.
''' </summary>
Public Module GlobalVar

    ''' <summary>
    ''' Sensor types by number, 0 to 1000. Each hundred starts with a divider that has a name
    ''' and no unit type; the types of that group follow it.
    ''' </summary>
    Public gSensorVals(1000) As TypeSensorVal

    Public gMySensors As TypeMySensors

    ''' <summary>
    ''' Gives each sensor type and each group divider its name and description. The name goes
    ''' into the sensor ID, so it holds no spaces.
    ''' </summary>
    Public Sub BuildDataValueNames()
        gSensorVals(200).name = "AIR"
        gSensorVals(200).nameDescription = "Air flow"
        gSensorVals(202).name = "VEL"
        gSensorVals(202).nameDescription = "Air velocity"

        gSensorVals(300).name = "TEMP"
        gSensorVals(300).nameDescription = "Temperatures"
        gSensorVals(301).name = "WB"
        gSensorVals(301).nameDescription = "Wet bulb temperature"
        gSensorVals(302).name = "DB"
        gSensorVals(302).nameDescription = "Dry bulb temperature"

        gSensorVals(400).name = "GAS"
        gSensorVals(400).nameDescription = "Gases"
        gSensorVals(404).name = "CO"
        gSensorVals(404).nameDescription = "Carbon monoxide"
        gSensorVals(409).name = "CH4"
        gSensorVals(409).nameDescription = "Methane"
    End Sub

    ''' <summary>
    ''' Gives each sensor type its unit type. Dividers keep uT.none.
    ''' </summary>
    Public Sub PopulateSensors()
        gSensorVals(202).unitType = uT.metresPerSecond
        gSensorVals(301).unitType = uT.degreesCelsius
        gSensorVals(302).unitType = uT.degreesCelsius
        gSensorVals(404).unitType = uT.ppm
        gSensorVals(409).unitType = uT.percent
    End Sub

End Module
