Imports SensorGenerator.GlobalVar

<Serializable()> Public Structure SensorSchemaType

    'SensorID - name of sensor in class; 
    'RawData - ppm or ppb value or others of gases or particulates, etc.
    'TrueData - value that comes from a detector - ppt, uT, ug/m3
    'Units - Units of the sensor
    'X and Y from the detector, 
    'Z and Timestamp - How to prepare them for use as test statistics 
    'VSLocation - ValueSpace location string for particular sensor
    'TimeStamp - Data timestamp
    'EquipType - Used as an index into the equipment db table
    'Simulate - Used as a marker to determine whether values can be changed
    Public SensorID As String
    Public SensorType As String
    Public RawData As String
    Public TrueData As String
    Public Units As String
    Public Simulate As String
    Public X As String
    Public Y As String
    Public Z As String
    Public VSLocation As String
    Public TimeStamp As String
    Public EquipType As String
    Public Description As String
    Public Comments As String


    ''' <summary>
    ''' With UseDefaults False every field stays Nothing. With True, each field holds its own
    ''' column name in upper case, except EquipType, which holds EQUIPMENTTYPE.
    ''' </summary>
    Public Sub New(ByVal UseDefaults As Boolean)
        If UseDefaults Then
            SensorID = "SENSORID"
            SensorType = "SENSORTYPE"
            RawData = "RAWDATA"
            TrueData = "TRUEDATA"
            Units = "UNITS"
            X = "X"
            Y = "Y"
            Z = "Z"
            VSLocation = "VSLOCATION"
            TimeStamp = "TIMESTAMP"
            EquipType = "EQUIPMENTTYPE"
            Description = "DESCRIPTION"
            Comments = "COMMENTS"
            Simulate = "SIMULATE"
        End If
    End Sub

    ''' <summary>
    ''' Copies this schema into the global gMySensors.SchemaValues field by field. Comments is
    ''' not copied.
    ''' </summary>
    Public Sub Preserve()
        gMySensors.SchemaValues.SensorID = Me.SensorID
        gMySensors.SchemaValues.SensorType = Me.SensorType
        gMySensors.SchemaValues.RawData = Me.RawData
        gMySensors.SchemaValues.TrueData = Me.TrueData
        gMySensors.SchemaValues.Units = Me.Units
        gMySensors.SchemaValues.X = Me.X
        gMySensors.SchemaValues.Y = Me.Y
        gMySensors.SchemaValues.Z = Me.Z
        gMySensors.SchemaValues.VSLocation = Me.VSLocation
        gMySensors.SchemaValues.TimeStamp = Me.TimeStamp
        gMySensors.SchemaValues.EquipType = Me.EquipType
        gMySensors.SchemaValues.Simulate = Me.Simulate
        gMySensors.SchemaValues.Description = Me.Description

    End Sub


End Structure

Public Structure BinaryStructure
    Public PID As Integer
    Public PTN As Integer
    Public XP As Integer
    Public YP As Integer
    Public ZP As Integer
    Public TRIANGLE As Integer
    Public PID1 As Integer
    Public PID2 As Integer
    Public PID3 As Integer
    Public COLORNUM As Integer
    Public PVALUE As Integer

    ''' <summary>
    ''' PTN and PVALUE are not set here, so they keep the default 0 whatever initial is.
    ''' </summary>
    Public Sub New(ByVal initial As Integer)
        PID = initial
        XP = initial
        YP = initial
        ZP = initial
        TRIANGLE = initial
        PID1 = initial
        PID2 = initial
        PID3 = initial
        COLORNUM = initial
    End Sub
End Structure

Public Structure SensorSchemaMapType
    Public SensorID As Boolean '2,
    Public SensorType As Boolean '3,
    Public RawData As Boolean '4,
    Public TrueData As Boolean '5,
    Public Units As Boolean '6,
    Public X As Boolean '7,
    Public Y As Boolean '8,
    Public Z As Boolean '9,
    Public VSLocation As Boolean '10,
    Public TimeStamp As Boolean '11,
    Public Simulate As Boolean '12

    ''' <summary>
    ''' True when at least one listed flag is set. VSLocation and TimeStamp do not count, so a
    ''' map with only those two set is not valid. Or evaluates every operand, which makes no
    ''' difference here because all operands are plain Boolean fields.
    ''' </summary>
    Public Function IsValid() As Boolean
        If SensorID Or _
            SensorType Or _
            RawData Or _
            TrueData Or _
            Units Or _
            X Or _
            Y Or _
            Z Or _
            Simulate Then Return True
        Return False
    End Function
End Structure

''' <summary>
''' Element is used in a key/value collection containing gas properties
''' </summary>
<Serializable()> Public Structure TypeGasElement
    Public ShortName As String
    Public Unit As uT
    Public Density As Single
    Public Decimals As String
    Public UnitShift As Integer
    Public ConcentrationAtm As Double

    ''' <summary>
    ''' Stores each argument as given, with no range or null checks. StandardConcentration is
    ''' stored in ConcentrationAtm.
    ''' </summary>
    Public Sub New(ByVal enterShortName As String, _
                   ByVal enterUnit As uT, _
                   ByVal enterDensity As Single, _
                   ByVal enterDecimals As String, _
                   ByVal enterUnitShift As Integer, _
                   ByVal StandardConcentration As Double)

        ShortName = enterShortName
        Unit = enterUnit
        Density = enterDensity
        Decimals = enterDecimals
        UnitShift = enterUnitShift
        ConcentrationAtm = StandardConcentration

    End Sub
End Structure


''' <summary>
''' Unit of a sensor type; none marks a group divider.
''' </summary>
Public Enum uT
    none
    metresPerSecond
    degreesCelsius
    ppm
    percent
End Enum

''' <summary>
''' One entry of the sensor type table gSensorVals
''' </summary>
Public Structure TypeSensorVal
    Public name As String
    Public nameDescription As String
    Public unitType As uT
End Structure

''' <summary>
''' Holds the schema that SensorSchemaType.Preserve copies in
''' </summary>
Public Structure TypeMySensors
    Public SchemaValues As SensorSchemaType
End Structure

''' <summary>
''' An item of the sensor type combo boxes: the type number and the text it shows
''' </summary>
Public Class TypeComboVal
    Public index As Integer
    Public text As String

    Public Sub New(ByVal enterIndex As Integer, ByVal enterText As String)
        index = enterIndex
        text = enterText
    End Sub

    Public Overrides Function ToString() As String
        Return text
    End Function
End Class

''' <summary>
''' One reading written as a line of the CSV file
''' </summary>
Public Structure TypeSolraraSensor
    Public NameID As String
    Public SensorType As Integer
    Public Time As Date
    Public Simulate As Boolean
    Public DataTrue As Single
End Structure
