Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property rectionDescription() As String
            Get
                Return ResourceManager.GetString("rectionDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RedundantBulkheadsFromTheNetwork() As String
            Get
                Return ResourceManager.GetString("RedundantBulkheadsFromTheNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RedundantBulkheadsThisWillRemove() As String
            Get
                Return ResourceManager.GetString("RedundantBulkheadsThisWillRemove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property referencegraphicselements() As String
            Get
                Return ResourceManager.GetString("referencegraphicselements", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property References() As String
            Get
                Return ResourceManager.GetString("References", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Refrig() As String
            Get
                Return ResourceManager.GetString("Refrig", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Refrigeration() As String
            Get
                Return ResourceManager.GetString("Refrigeration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RefrigerationCOP() As String
            Get
                Return ResourceManager.GetString("RefrigerationCOP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RefrigerationCOPDescription() As String
            Get
                Return ResourceManager.GetString("RefrigerationCOPDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegulatorLoad() As String
            Get
                Return ResourceManager.GetString("RegulatorLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RegulatorLosses() As String
            Get
                Return ResourceManager.GetString("RegulatorLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RelativeHumidity() As String
            Get
                Return ResourceManager.GetString("RelativeHumidity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RelativeSurfaceStaticExit() As String
            Get
                Return ResourceManager.GetString("RelativeSurfaceStaticExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RelativeToSurf() As String
            Get
                Return ResourceManager.GetString("RelativeToSurf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Released() As String
            Get
                Return ResourceManager.GetString("Released", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RemovalsOfDuplicateOrZeroLengthAirways() As String
            Get
                Return ResourceManager.GetString("RemovalsOfDuplicateOrZeroLengthAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RemoveLinkToMasterTemplateFile() As String
            Get
                Return ResourceManager.GetString("RemoveLinkToMasterTemplateFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RemoveMappedSensors() As String
            Get
                Return ResourceManager.GetString("RemoveMappedSensors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RemoveRedundantBulkheads() As String
            Get
                Return ResourceManager.GetString("RemoveRedundantBulkheads", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RemovingTheMasterFileLink() As String
            Get
                Return ResourceManager.GetString("RemovingTheMasterFileLink", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Rename() As String
            Get
                Return ResourceManager.GetString("Rename", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RenameView() As String
            Get
                Return ResourceManager.GetString("RenameView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RENTAL_12MONTHS() As String
            Get
                Return ResourceManager.GetString("RENTAL_12MONTHS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RENTAL_3MONTHS() As String
            Get
                Return ResourceManager.GetString("RENTAL_3MONTHS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RENTAL_6MONTHS() As String
            Get
                Return ResourceManager.GetString("RENTAL_6MONTHS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReplaceKeyAndPressOKWhenReady() As String
            Get
                Return ResourceManager.GetString("ReplaceKeyAndPressOKWhenReady", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RESEARCH() As String
            Get
                Return ResourceManager.GetString("RESEARCH", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResequenceNetwork() As String
            Get
                Return ResourceManager.GetString("ResequenceNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResetModel() As String
            Get
                Return ResourceManager.GetString("ResetModel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResetModelAndTryAgain() As String
            Get
                Return ResourceManager.GetString("ResetModelAndTryAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Resistance() As String
            Get
                Return ResourceManager.GetString("Resistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceForAirway() As String
            Get
                Return ResourceManager.GetString("ResistanceForAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceForAirwayWallOnlyIgnoresRegulatorsAndShockLosses() As String
            Get
                Return ResourceManager.GetString("ResistanceForAirwayWallOnlyIgnoresRegulatorsAndShockLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceForAirwayWallPerUnitLengthOnlyIgnoresRegulatorsAndShockLosses() As String
            Get
                Return ResourceManager.GetString("ResistanceForAirwayWallPerUnitLengthOnlyIgnoresRegulatorsAndShockLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistancePerUnitLength() As String
            Get
                Return ResourceManager.GetString("ResistancePerUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceTotal() As String
            Get
                Return ResourceManager.GetString("ResistanceTotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceTotalL() As String
            Get
                Return ResourceManager.GetString("ResistanceTotalL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceUnitLength() As String
            Get
                Return ResourceManager.GetString("ResistanceUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceWall() As String
            Get
                Return ResourceManager.GetString("ResistanceWall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResistanceWallL() As String
            Get
                Return ResourceManager.GetString("ResistanceWallL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RestartSolraraToApplyTheseNewSettings() As String
            Get
                Return ResourceManager.GetString("RestartSolraraToApplyTheseNewSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RestoreDefaults() As String
            Get
                Return ResourceManager.GetString("RestoreDefaults", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RestrictedFixRequiresPressure() As String
            Get
                Return ResourceManager.GetString("RestrictedFixRequiresPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RetainBackgroundColourTinting() As String
            Get
                Return ResourceManager.GetString("RetainBackgroundColourTinting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Reversed() As String
            Get
                Return ResourceManager.GetString("Reversed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReversedAirflowsNotFound() As String
            Get
                Return ResourceManager.GetString("ReversedAirflowsNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReversedAirwaysWithAResistanceSpecificationNotFound() As String
            Get
                Return ResourceManager.GetString("ReversedAirwaysWithAResistanceSpecificationNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReverseDirectionWarningsNotSetInTheDefaultSettings() As String
            Get
                Return ResourceManager.GetString("ReverseDirectionWarningsNotSetInTheDefaultSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReverseFlowFactor() As String
            Get
                Return ResourceManager.GetString("ReverseFlowFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReversePressureFactor() As String
            Get
                Return ResourceManager.GetString("ReversePressureFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReversingResistance() As String
            Get
                Return ResourceManager.GetString("ReversingResistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Rock() As String
            Get
                Return ResourceManager.GetString("Rock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockData() As String
            Get
                Return ResourceManager.GetString("RockData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockDensity() As String
            Get
                Return ResourceManager.GetString("RockDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockDensity_Optional() As String
            Get
                Return ResourceManager.GetString("RockDensity_Optional", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockDensity_OptionalDescription() As String
            Get
                Return ResourceManager.GetString("RockDensity_OptionalDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockProperties() As String
            Get
                Return ResourceManager.GetString("RockProperties", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockSpecificHeat() As String
            Get
                Return ResourceManager.GetString("RockSpecificHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockSpecificHeatDescription() As String
            Get
                Return ResourceManager.GetString("RockSpecificHeatDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockThermalConductivity() As String
            Get
                Return ResourceManager.GetString("RockThermalConductivity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockThermalConductivityDescription() As String
            Get
                Return ResourceManager.GetString("RockThermalConductivityDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockType() As String
            Get
                Return ResourceManager.GetString("RockType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockWetnessFractionCannotBeLessThanZeroTotallyDry() As String
            Get
                Return ResourceManager.GetString("RockWetnessFractionCannotBeLessThanZeroTotallyDry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RockWetnessFractionCannotExceed1FullyWet() As String
            Get
                Return ResourceManager.GetString("RockWetnessFractionCannotExceed1FullyWet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RotateMessage() As String
            Get
                Return ResourceManager.GetString("RotateMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RotationDampingAmount() As String
            Get
                Return ResourceManager.GetString("RotationDampingAmount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RotationDampingAmountDescription() As String
            Get
                Return ResourceManager.GetString("RotationDampingAmountDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RotationInertia() As String
            Get
                Return ResourceManager.GetString("RotationInertia", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RotationInertiaDescription() As String
            Get
                Return ResourceManager.GetString("RotationInertiaDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RussianCaution() As String
            Get
                Return ResourceManager.GetString("RussianCaution", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SaveChanges2() As String
            Get
                Return ResourceManager.GetString("SaveChanges2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SavedViews() As String
            Get
                Return ResourceManager.GetString("SavedViews", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SaveNew() As String
            Get
                Return ResourceManager.GetString("SaveNew", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SaveView() As String
            Get
                Return ResourceManager.GetString("SaveView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ScaleModel() As String
            Get
                Return ResourceManager.GetString("ScaleModel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SearchEllipse() As String
            Get
                Return ResourceManager.GetString("SearchEllipse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Second() As String
            Get
                Return ResourceManager.GetString("Second", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SecondaryDefaultLayer() As String
            Get
                Return ResourceManager.GetString("SecondaryDefaultLayer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SecondaryDefaultLayerDescription() As String
            Get
                Return ResourceManager.GetString("SecondaryDefaultLayerDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SecondaryLayer() As String
            Get
                Return ResourceManager.GetString("SecondaryLayer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SecondaryName() As String
            Get
                Return ResourceManager.GetString("SecondaryName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SectionLR() As String
            Get
                Return ResourceManager.GetString("SectionLR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SectionUD() As String
            Get
                Return ResourceManager.GetString("SectionUD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SegmentSameSize() As String
            Get
                Return ResourceManager.GetString("SegmentSameSize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectAirways() As String
            Get
                Return ResourceManager.GetString("SelectAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectAtLeastOneAirwayFirst() As String
            Get
                Return ResourceManager.GetString("SelectAtLeastOneAirwayFirst", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Selected() As String
            Get
                Return ResourceManager.GetString("Selected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectedAirways() As String
            Get
                Return ResourceManager.GetString("SelectedAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectedAirwaysAreNotConsistentInSizePleaseEnsureAllSelectedAirwaysAreTheSameSizeBeforeFinancialSimulation() As String
            Get
                Return ResourceManager.GetString("SelectedAirwaysAreNotConsistentInSizePleaseEnsureAllSelectedAirwaysAreTheSameSizeBeforeF" &
                        "inancialSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectionColour() As String
            Get
                Return ResourceManager.GetString("SelectionColour", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectionColourDescription() As String
            Get
                Return ResourceManager.GetString("SelectionColourDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectTheManualLicenseActivationFile() As String
            Get
                Return ResourceManager.GetString("SelectTheManualLicenseActivationFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensibleHeat() As String
            Get
                Return ResourceManager.GetString("SensibleHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensibleHeatFromHeatSources() As String
            Get
                Return ResourceManager.GetString("SensibleHeatFromHeatSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensibleHeatFromHeatSourcesPerUnitLength() As String
            Get
                Return ResourceManager.GetString("SensibleHeatFromHeatSourcesPerUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensibleHeatSources() As String
            Get
                Return ResourceManager.GetString("SensibleHeatSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensibleLatentHeatFromHeatSourcesPerUnitLength() As String
            Get
                Return ResourceManager.GetString("SensibleLatentHeatFromHeatSourcesPerUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensibleSources() As String
            Get
                Return ResourceManager.GetString("SensibleSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorConnection() As String
            Get
                Return ResourceManager.GetString("SensorConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorConnectionSettingsReset() As String
            Get
                Return ResourceManager.GetString("SensorConnectionSettingsReset", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorDefinitionNumbers() As String
            Get
                Return ResourceManager.GetString("SensorDefinitionNumbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Sensors() As String
            Get
                Return ResourceManager.GetString("Sensors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorSettingsFiles() As String
            Get
                Return ResourceManager.GetString("SensorSettingsFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorSettingsImportFailed() As String
            Get
                Return ResourceManager.GetString("SensorSettingsImportFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorsImported() As String
            Get
                Return ResourceManager.GetString("SensorsImported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorsUpdated() As String
            Get
                Return ResourceManager.GetString("SensorsUpdated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SensorsWereApplied() As String
            Get
                Return ResourceManager.GetString("SensorsWereApplied", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ServerLicenseIsAlreadyActivatedPleaseReleaseTheLicenseFirst() As String
            Get
                Return ResourceManager.GetString("ServerLicenseIsAlreadyActivatedPleaseReleaseTheLicenseFirst", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShaftCaps() As String
            Get
                Return ResourceManager.GetString("ShaftCaps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Shape() As String
            Get
                Return ResourceManager.GetString("Shape", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Shock() As String
            Get
                Return ResourceManager.GetString("Shock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShockFactor() As String
            Get
                Return ResourceManager.GetString("ShockFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShockFactorX() As String
            Get
                Return ResourceManager.GetString("ShockFactorX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShockLength() As String
            Get
                Return ResourceManager.GetString("ShockLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShockLosses() As String
            Get
                Return ResourceManager.GetString("ShockLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShockLossType() As String
            Get
                Return ResourceManager.GetString("ShockLossType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShockLossTypeDescription() As String
            Get
                Return ResourceManager.GetString("ShockLossTypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllArrowData() As String
            Get
                Return ResourceManager.GetString("ShowAllArrowData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllArrowDataDescription() As String
            Get
                Return ResourceManager.GetString("ShowAllArrowDataDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllAvailableLayers() As String
            Get
                Return ResourceManager.GetString("ShowAllAvailableLayers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllNodeData() As String
            Get
                Return ResourceManager.GetString("ShowAllNodeData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllNodeDataDescription() As String
            Get
                Return ResourceManager.GetString("ShowAllNodeDataDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllTextData() As String
            Get
                Return ResourceManager.GetString("ShowAllTextData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowAllTextDataDescription() As String
            Get
                Return ResourceManager.GetString("ShowAllTextDataDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowData() As String
            Get
                Return ResourceManager.GetString("ShowData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowHeatTextWithAirwayText() As String
            Get
                Return ResourceManager.GetString("ShowHeatTextWithAirwayText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowHeatTextWithAirwayTextDescription() As String
            Get
                Return ResourceManager.GetString("ShowHeatTextWithAirwayTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowResistanceTextWithAirwayText() As String
            Get
                Return ResourceManager.GetString("ShowResistanceTextWithAirwayText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowResistanceTextWithAirwayTextDescription() As String
            Get
                Return ResourceManager.GetString("ShowResistanceTextWithAirwayTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowThickLines() As String
            Get
                Return ResourceManager.GetString("ShowThickLines", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowThickLinesDescription() As String
            Get
                Return ResourceManager.GetString("ShowThickLinesDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ShowZeroFlows() As String
            Get
                Return ResourceManager.GetString("ShowZeroFlows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SigmaDryAirHeatContent() As String
            Get
                Return ResourceManager.GetString("SigmaDryAirHeatContent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Simplify() As String
            Get
                Return ResourceManager.GetString("Simplify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulateAirflowOnLoad() As String
            Get
                Return ResourceManager.GetString("SimulateAirflowOnLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulateAirflowOnLoadDescription() As String
            Get
                Return ResourceManager.GetString("SimulateAirflowOnLoadDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulateTheRequiredAirflowFirstOrSetAndApplyAFixedFlowToTheAirway() As String
            Get
                Return ResourceManager.GetString("SimulateTheRequiredAirflowFirstOrSetAndApplyAFixedFlowToTheAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Simulation() As String
            Get
                Return ResourceManager.GetString("Simulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationAirflow() As String
            Get
                Return ResourceManager.GetString("SimulationAirflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationContaminants() As String
            Get
                Return ResourceManager.GetString("SimulationContaminants", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationEndedBeforeCompletion() As String
            Get
                Return ResourceManager.GetString("SimulationEndedBeforeCompletion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationEnvironment() As String
            Get
                Return ResourceManager.GetString("SimulationEnvironment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationError() As String
            Get
                Return ResourceManager.GetString("SimulationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationHeat() As String
            Get
                Return ResourceManager.GetString("SimulationHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationHeatOnLoad() As String
            Get
                Return ResourceManager.GetString("SimulationHeatOnLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationHeatOnLoadDescription() As String
            Get
                Return ResourceManager.GetString("SimulationHeatOnLoadDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SimulationWarning() As String
            Get
                Return ResourceManager.GetString("SimulationWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Size() As String
            Get
                Return ResourceManager.GetString("Size", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayArea() As String
            Get
                Return ResourceManager.GetString("SizeAirwayArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayAreaDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayAreaDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayHeight() As String
            Get
                Return ResourceManager.GetString("SizeAirwayHeight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayHeightDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayHeightDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayPerimeter() As String
            Get
                Return ResourceManager.GetString("SizeAirwayPerimeter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayPerimeterDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayPerimeterDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayText() As String
            Get
                Return ResourceManager.GetString("SizeAirwayText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayWidth() As String
            Get
                Return ResourceManager.GetString("SizeAirwayWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeAirwayWidthDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayWidthDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeArea() As String
            Get
                Return ResourceManager.GetString("SizeArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeArrows() As String
            Get
                Return ResourceManager.GetString("SizeArrows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeArrowsDescription() As String
            Get
                Return ResourceManager.GetString("SizeArrowsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeDataText() As String
            Get
                Return ResourceManager.GetString("SizeDataText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeDataTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeDataTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeDimensions() As String
            Get
                Return ResourceManager.GetString("SizeDimensions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeGridSectionText() As String
            Get
                Return ResourceManager.GetString("SizeGridSectionText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeGridSectionTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeGridSectionTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeHeight() As String
            Get
                Return ResourceManager.GetString("SizeHeight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeIcons() As String
            Get
                Return ResourceManager.GetString("SizeIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeIconsDescription() As String
            Get
                Return ResourceManager.GetString("SizeIconsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeLength() As String
            Get
                Return ResourceManager.GetString("SizeLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeNodes() As String
            Get
                Return ResourceManager.GetString("SizeNodes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeNodesDescription() As String
            Get
                Return ResourceManager.GetString("SizeNodesDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeNodeText() As String
            Get
                Return ResourceManager.GetString("SizeNodeText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeNodeTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeNodeTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeObstruction() As String
            Get
                Return ResourceManager.GetString("SizeObstruction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizePerimeter() As String
            Get
                Return ResourceManager.GetString("SizePerimeter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SizeWidth() As String
            Get
                Return ResourceManager.GetString("SizeWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SmallAirflow() As String
            Get
                Return ResourceManager.GetString("SmallAirflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SnapTolerance() As String
            Get
                Return ResourceManager.GetString("SnapTolerance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SnapToleranceDescription() As String
            Get
                Return ResourceManager.GetString("SnapToleranceDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Solids() As String
            Get
                Return ResourceManager.GetString("Solids", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SomeAirwaysMayBeMissing() As String
            Get
                Return ResourceManager.GetString("SomeAirwaysMayBeMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SomeInputErrorsWereEncountered() As String
            Get
                Return ResourceManager.GetString("SomeInputErrorsWereEncountered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SomeSolraraVisualAttributesWillNotBeSavedWithTheFileInAdditionSolraraVisualTreatsFanTotalPressuresAndShockFactorsDifferentlyThanSolrara3ThisMayAffectSimulationInSolrara3AndAnySavedNetworksShouldBeValidatedBeforeUsing() As String
            Get
                Return ResourceManager.GetString("SomeSolraraVisualAttributesWillNotBeSavedWithTheFileInAdditionSolraraVisualTreatsFanTota" &
                        "lPressuresAndShockFactorsDifferentlyThanSolrara3ThisMayAffectSimulationInSolrara3" &
                        "AndAnySavedNetworksShouldBeValidatedBeforeUsing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SourceActivitySummary() As String
            Get
                Return ResourceManager.GetString("SourceActivitySummary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SourceMix() As String
            Get
                Return ResourceManager.GetString("SourceMix", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SourcePortion() As String
            Get
                Return ResourceManager.GetString("SourcePortion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SourcingTool() As String
            Get
                Return ResourceManager.GetString("SourcingTool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpacingGrid() As String
            Get
                Return ResourceManager.GetString("SpacingGrid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpacingGridDescription() As String
            Get
                Return ResourceManager.GetString("SpacingGridDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpanishCaution() As String
            Get
                Return ResourceManager.GetString("SpanishCaution", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpanishLanguageNotSupportedInThisVersionPleaseContactAdminSolraraComForFurtherInformation() As String
            Get
                Return ResourceManager.GetString("SpanishLanguageNotSupportedInThisVersionPleaseContactAdminSolraraComForFurtherInformatio" &
                        "n", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpecifcHeat() As String
            Get
                Return ResourceManager.GetString("SpecifcHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpreadMix() As String
            Get
                Return ResourceManager.GetString("SpreadMix", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SpreadTime() As String
            Get
                Return ResourceManager.GetString("SpreadTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StandardAirDensity() As String
            Get
                Return ResourceManager.GetString("StandardAirDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StandardAirDensityDescription() As String
            Get
                Return ResourceManager.GetString("StandardAirDensityDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StandardSeaLevelDensity() As String
            Get
                Return ResourceManager.GetString("StandardSeaLevelDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StandardSeaLevelDensityDescription() As String
            Get
                Return ResourceManager.GetString("StandardSeaLevelDensityDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StaticP() As String
            Get
                Return ResourceManager.GetString("StaticP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StaticPresetForm() As String
            Get
                Return ResourceManager.GetString("StaticPresetForm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StoppingSArePresentWhichMayRestrictMeshFormation() As String
            Get
                Return ResourceManager.GetString("StoppingSArePresentWhichMayRestrictMeshFormation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StopResistance() As String
            Get
                Return ResourceManager.GetString("StopResistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StopResistanceDescription() As String
            Get
                Return ResourceManager.GetString("StopResistanceDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Strata() As String
            Get
                Return ResourceManager.GetString("Strata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property STRImport() As String
            Get
                Return ResourceManager.GetString("STRImport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Summary() As String
            Get
                Return ResourceManager.GetString("Summary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SumOfAllPressureLossesAndAdditionsOverAirway() As String
            Get
                Return ResourceManager.GetString("SumOfAllPressureLossesAndAdditionsOverAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Surface() As String
            Get
                Return ResourceManager.GetString("Surface", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceElevation_MineGrid() As String
            Get
                Return ResourceManager.GetString("SurfaceElevation_MineGrid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceElevation_MineGridDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceElevation_MineGridDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfacePressureBarometric() As String
            Get
                Return ResourceManager.GetString("SurfacePressureBarometric", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfacePressureBarometricDescription() As String
            Get
                Return ResourceManager.GetString("SurfacePressureBarometricDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceRockTemp() As String
            Get
                Return ResourceManager.GetString("SurfaceRockTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceRockTempDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceRockTempDescription", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
