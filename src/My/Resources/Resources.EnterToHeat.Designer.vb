Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property EnterTheAirwayIdentificationNumber() As String
            Get
                Return ResourceManager.GetString("EnterTheAirwayIdentificationNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTheAirwayName() As String
            Get
                Return ResourceManager.GetString("EnterTheAirwayName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTheBindingSearchLimitInMetresForJoiningAirways() As String
            Get
                Return ResourceManager.GetString("EnterTheBindingSearchLimitInMetresForJoiningAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTheNodeName() As String
            Get
                Return ResourceManager.GetString("EnterTheNodeName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTheProxyPortNumberEg80Or8080() As String
            Get
                Return ResourceManager.GetString("EnterTheProxyPortNumberEg80Or8080", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTheStartAndFinishRockExposureAgeSeparatedByOneOrMoreSpaces() As String
            Get
                Return ResourceManager.GetString("EnterTheStartAndFinishRockExposureAgeSeparatedByOneOrMoreSpaces", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EntryAirway() As String
            Get
                Return ResourceManager.GetString("EntryAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EntryCoordinates() As String
            Get
                Return ResourceManager.GetString("EntryCoordinates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_arched() As String
            Get
                Return ResourceManager.GetString("Enum_arched", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Chinese() As String
            Get
                Return ResourceManager.GetString("Enum_Chinese", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Down() As String
            Get
                Return ResourceManager.GetString("Enum_Down", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_EastNorth() As String
            Get
                Return ResourceManager.GetString("Enum_EastNorth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_English() As String
            Get
                Return ResourceManager.GetString("Enum_English", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_EquivalentLength() As String
            Get
                Return ResourceManager.GetString("Enum_EquivalentLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Imperial() As String
            Get
                Return ResourceManager.GetString("Enum_Imperial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_irregular() As String
            Get
                Return ResourceManager.GetString("Enum_irregular", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Left() As String
            Get
                Return ResourceManager.GetString("Enum_Left", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_MixedMethod() As String
            Get
                Return ResourceManager.GetString("Enum_MixedMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_normal() As String
            Get
                Return ResourceManager.GetString("Enum_normal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_orthogonal() As String
            Get
                Return ResourceManager.GetString("Enum_orthogonal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_perspective() As String
            Get
                Return ResourceManager.GetString("Enum_perspective", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_reversed() As String
            Get
                Return ResourceManager.GetString("Enum_reversed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Right() As String
            Get
                Return ResourceManager.GetString("Enum_Right", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_round() As String
            Get
                Return ResourceManager.GetString("Enum_round", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Russian() As String
            Get
                Return ResourceManager.GetString("Enum_Russian", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_shanty() As String
            Get
                Return ResourceManager.GetString("Enum_shanty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_ShockFactor() As String
            Get
                Return ResourceManager.GetString("Enum_ShockFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_SI_Metric() As String
            Get
                Return ResourceManager.GetString("Enum_SI_Metric", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Spanish() As String
            Get
                Return ResourceManager.GetString("Enum_Spanish", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_square() As String
            Get
                Return ResourceManager.GetString("Enum_square", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_StaticMethod() As String
            Get
                Return ResourceManager.GetString("Enum_StaticMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_TotalMethod() As String
            Get
                Return ResourceManager.GetString("Enum_TotalMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_Up() As String
            Get
                Return ResourceManager.GetString("Enum_Up", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Enum_XYZ() As String
            Get
                Return ResourceManager.GetString("Enum_XYZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EquivalentDieselHeat() As String
            Get
                Return ResourceManager.GetString("EquivalentDieselHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EquivalentLengthOrFactor() As String
            Get
                Return ResourceManager.GetString("EquivalentLengthOrFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EquivalentShockLength() As String
            Get
                Return ResourceManager.GetString("EquivalentShockLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorAirwayAttemptedToReverse() As String
            Get
                Return ResourceManager.GetString("ErrorAirwayAttemptedToReverse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorApplyingGradient() As String
            Get
                Return ResourceManager.GetString("ErrorApplyingGradient", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorConflictingFixesAndOrFans() As String
            Get
                Return ResourceManager.GetString("ErrorConflictingFixesAndOrFans", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorConvergenceProblem() As String
            Get
                Return ResourceManager.GetString("ErrorConvergenceProblem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorDuplicateAirway() As String
            Get
                Return ResourceManager.GetString("ErrorDuplicateAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorDuringContaminantSimulationCheckData() As String
            Get
                Return ResourceManager.GetString("ErrorDuringContaminantSimulationCheckData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorFixBeingOverRestricted() As String
            Get
                Return ResourceManager.GetString("ErrorFixBeingOverRestricted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorFixStoppedCheckConnectionsAreJoinedOpen() As String
            Get
                Return ResourceManager.GetString("ErrorFixStoppedCheckConnectionsAreJoinedOpen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorHeatEstimationErrorEncountered() As String
            Get
                Return ResourceManager.GetString("ErrorHeatEstimationErrorEncountered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorInFormRevertingToOriginalData() As String
            Get
                Return ResourceManager.GetString("ErrorInFormRevertingToOriginalData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorInheritingFile() As String
            Get
                Return ResourceManager.GetString("ErrorInheritingFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorInsufficientFlowForHeatSourceCalculations() As String
            Get
                Return ResourceManager.GetString("ErrorInsufficientFlowForHeatSourceCalculations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorLoadFile() As String
            Get
                Return ResourceManager.GetString("ErrorLoadFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorOnSave() As String
            Get
                Return ResourceManager.GetString("ErrorOnSave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorOperatingFanBlocked() As String
            Get
                Return ResourceManager.GetString("ErrorOperatingFanBlocked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorOverpressureAcrossResistance() As String
            Get
                Return ResourceManager.GetString("ErrorOverpressureAcrossResistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorReport() As String
            Get
                Return ResourceManager.GetString("ErrorReport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorSavingFile() As String
            Get
                Return ResourceManager.GetString("ErrorSavingFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorSavingFormDataRevertingToOriginalData() As String
            Get
                Return ResourceManager.GetString("ErrorSavingFormDataRevertingToOriginalData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorsNotFound() As String
            Get
                Return ResourceManager.GetString("ErrorsNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorStaticCurveNotAvailableCheckFan() As String
            Get
                Return ResourceManager.GetString("ErrorStaticCurveNotAvailableCheckFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorTemperatureOutsideAllowableRange() As String
            Get
                Return ResourceManager.GetString("ErrorTemperatureOutsideAllowableRange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorTempEstimationNearRockSurface() As String
            Get
                Return ResourceManager.GetString("ErrorTempEstimationNearRockSurface", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorTotalCurveNotAvailableCheckFan() As String
            Get
                Return ResourceManager.GetString("ErrorTotalCurveNotAvailableCheckFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorUnresolvedPressureOrFlow() As String
            Get
                Return ResourceManager.GetString("ErrorUnresolvedPressureOrFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorWritingInformationFile() As String
            Get
                Return ResourceManager.GetString("ErrorWritingInformationFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorZeroLengthAirway() As String
            Get
                Return ResourceManager.GetString("ErrorZeroLengthAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Ethernet() As String
            Get
                Return ResourceManager.GetString("Ethernet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EVALUATION() As String
            Get
                Return ResourceManager.GetString("EVALUATION", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExcessiveRecirculatedAirwaysFound() As String
            Get
                Return ResourceManager.GetString("ExcessiveRecirculatedAirwaysFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Excluded() As String
            Get
                Return ResourceManager.GetString("Excluded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExcludingSurfaceExhaustFans() As String
            Get
                Return ResourceManager.GetString("ExcludingSurfaceExhaustFans", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Exhaust() As String
            Get
                Return ResourceManager.GetString("Exhaust", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExitAirway() As String
            Get
                Return ResourceManager.GetString("ExitAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExitCoordinates() As String
            Get
                Return ResourceManager.GetString("ExitCoordinates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExitLosses() As String
            Get
                Return ResourceManager.GetString("ExitLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExpiryDate() As String
            Get
                Return ResourceManager.GetString("ExpiryDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExternalHeatOrCoolingSources() As String
            Get
                Return ResourceManager.GetString("ExternalHeatOrCoolingSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property F2Cycle() As String
            Get
                Return ResourceManager.GetString("F2Cycle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property F2Toggle() As String
            Get
                Return ResourceManager.GetString("F2Toggle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Failed() As String
            Get
                Return ResourceManager.GetString("Failed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Fan() As String
            Get
                Return ResourceManager.GetString("Fan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanCapitalComponent() As String
            Get
                Return ResourceManager.GetString("FanCapitalComponent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanCapitalSavings() As String
            Get
                Return ResourceManager.GetString("FanCapitalSavings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanCostPerKW() As String
            Get
                Return ResourceManager.GetString("FanCostPerKW", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanDatabase() As String
            Get
                Return ResourceManager.GetString("FanDatabase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanDatabaseDefaultSizeIsSmallerThanTheFileSize() As String
            Get
                Return ResourceManager.GetString("FanDatabaseDefaultSizeIsSmallerThanTheFileSize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanDischargeExitDiameterOrAreaHasNotBeenEntered() As String
            Get
                Return ResourceManager.GetString("FanDischargeExitDiameterOrAreaHasNotBeenEntered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanEfficiency() As String
            Get
                Return ResourceManager.GetString("FanEfficiency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanEfficiencyLosses() As String
            Get
                Return ResourceManager.GetString("FanEfficiencyLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanFixCost() As String
            Get
                Return ResourceManager.GetString("FanFixCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanFixHeatSources() As String
            Get
                Return ResourceManager.GetString("FanFixHeatSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanFixTotalEfficiency() As String
            Get
                Return ResourceManager.GetString("FanFixTotalEfficiency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanFixTotalEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("FanFixTotalEfficiencyDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanFixType() As String
            Get
                Return ResourceManager.GetString("FanFixType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanInefficiencies() As String
            Get
                Return ResourceManager.GetString("FanInefficiencies", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanMotorEfficiency() As String
            Get
                Return ResourceManager.GetString("FanMotorEfficiency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanMotorEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("FanMotorEfficiencyDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanNotFound() As String
            Get
                Return ResourceManager.GetString("FanNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanOrFixPowerCost() As String
            Get
                Return ResourceManager.GetString("FanOrFixPowerCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanPower() As String
            Get
                Return ResourceManager.GetString("FanPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanPressureSimType() As String
            Get
                Return ResourceManager.GetString("FanPressureSimType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanPressureSimTypeDescription() As String
            Get
                Return ResourceManager.GetString("FanPressureSimTypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanRecommendationFactor() As String
            Get
                Return ResourceManager.GetString("FanRecommendationFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanRecommendationFactorDescription() As String
            Get
                Return ResourceManager.GetString("FanRecommendationFactorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanReversePFactor() As String
            Get
                Return ResourceManager.GetString("FanReversePFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanReversePFactorDescription() As String
            Get
                Return ResourceManager.GetString("FanReversePFactorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanReverseQFactor() As String
            Get
                Return ResourceManager.GetString("FanReverseQFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanReverseQFactorDescription() As String
            Get
                Return ResourceManager.GetString("FanReverseQFactorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FansAndFixes() As String
            Get
                Return ResourceManager.GetString("FansAndFixes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FansMergedToExistingDatabase() As String
            Get
                Return ResourceManager.GetString("FansMergedToExistingDatabase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanSOrFixesArePresentWhichMayBeRestricted() As String
            Get
                Return ResourceManager.GetString("FanSOrFixesArePresentWhichMayBeRestricted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanSpeedRPM() As String
            Get
                Return ResourceManager.GetString("FanSpeedRPM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanStaticPressure() As String
            Get
                Return ResourceManager.GetString("FanStaticPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanTotalEfficiency() As String
            Get
                Return ResourceManager.GetString("FanTotalEfficiency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FanTotalPressure() As String
            Get
                Return ResourceManager.GetString("FanTotalPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Favourite() As String
            Get
                Return ResourceManager.GetString("Favourite", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileDidNotSaveExitingFileSavingRoutine() As String
            Get
                Return ResourceManager.GetString("FileDidNotSaveExitingFileSavingRoutine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileFormatNotSupported() As String
            Get
                Return ResourceManager.GetString("FileFormatNotSupported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileIsLockedOrInaccessibleCannotOpenFile() As String
            Get
                Return ResourceManager.GetString("FileIsLockedOrInaccessibleCannotOpenFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileNotFound() As String
            Get
                Return ResourceManager.GetString("FileNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileNotSavedDoYouWishToSave() As String
            Get
                Return ResourceManager.GetString("FileNotSavedDoYouWishToSave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileTitle() As String
            Get
                Return ResourceManager.GetString("FileTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileUnavailable() As String
            Get
                Return ResourceManager.GetString("FileUnavailable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileVersionAppearsToBeIncompatibleWithYourCurrentVersionAnUpgradeMayBeRequired() As String
            Get
                Return ResourceManager.GetString("FileVersionAppearsToBeIncompatibleWithYourCurrentVersionAnUpgradeMayBeRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileVersionMayNotBeSupported() As String
            Get
                Return ResourceManager.GetString("FileVersionMayNotBeSupported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Filter() As String
            Get
                Return ResourceManager.GetString("Filter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Financials() As String
            Get
                Return ResourceManager.GetString("Financials", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FindAirway() As String
            Get
                Return ResourceManager.GetString("FindAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FindHeatSource() As String
            Get
                Return ResourceManager.GetString("FindHeatSource", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FindNode() As String
            Get
                Return ResourceManager.GetString("FindNode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Fix() As String
            Get
                Return ResourceManager.GetString("Fix", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FixedAirwaysAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("FixedAirwaysAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FixedDirectionNotFound() As String
            Get
                Return ResourceManager.GetString("FixedDirectionNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FixedLengthNotFound() As String
            Get
                Return ResourceManager.GetString("FixedLengthNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FixedPressureNotFound() As String
            Get
                Return ResourceManager.GetString("FixedPressureNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FixLengths() As String
            Get
                Return ResourceManager.GetString("FixLengths", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FormTitle() As String
            Get
                Return ResourceManager.GetString("FormTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ForTeachingUse() As String
            Get
                Return ResourceManager.GetString("ForTeachingUse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Found() As String
            Get
                Return ResourceManager.GetString("Found", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FractionOfWetRock01() As String
            Get
                Return ResourceManager.GetString("FractionOfWetRock01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Fresh() As String
            Get
                Return ResourceManager.GetString("Fresh", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionCost() As String
            Get
                Return ResourceManager.GetString("FrictionCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionCostL() As String
            Get
                Return ResourceManager.GetString("FrictionCostL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactor() As String
            Get
                Return ResourceManager.GetString("FrictionFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactorDefault() As String
            Get
                Return ResourceManager.GetString("FrictionFactorDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactorDefaultDescription() As String
            Get
                Return ResourceManager.GetString("FrictionFactorDefaultDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactorDefaultShaft() As String
            Get
                Return ResourceManager.GetString("FrictionFactorDefaultShaft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactorDefaultShaftDescription() As String
            Get
                Return ResourceManager.GetString("FrictionFactorDefaultShaftDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactorType() As String
            Get
                Return ResourceManager.GetString("FrictionFactorType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionFactorTypeDescription() As String
            Get
                Return ResourceManager.GetString("FrictionFactorTypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionLossCostForAirwaySegment() As String
            Get
                Return ResourceManager.GetString("FrictionLossCostForAirwaySegment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionLossCostPerUnitLength() As String
            Get
                Return ResourceManager.GetString("FrictionLossCostPerUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionPower() As String
            Get
                Return ResourceManager.GetString("FrictionPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FrictionPowerL() As String
            Get
                Return ResourceManager.GetString("FrictionPowerL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FTPFastUpdate() As String
            Get
                Return ResourceManager.GetString("FTPFastUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FuelFlow() As String
            Get
                Return ResourceManager.GetString("FuelFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FULL_ADVANCED() As String
            Get
                Return ResourceManager.GetString("FULL_ADVANCED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FULL_LICENSE() As String
            Get
                Return ResourceManager.GetString("FULL_LICENSE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FULL_STANDARD() As String
            Get
                Return ResourceManager.GetString("FULL_STANDARD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gas() As String
            Get
                Return ResourceManager.GetString("Gas", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GasSimulation() As String
            Get
                Return ResourceManager.GetString("GasSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property General() As String
            Get
                Return ResourceManager.GetString("General", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GeothermalGradient() As String
            Get
                Return ResourceManager.GetString("GeothermalGradient", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GeothermalGradientDefault() As String
            Get
                Return ResourceManager.GetString("GeothermalGradientDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GeothermalGradientDefaultDescription() As String
            Get
                Return ResourceManager.GetString("GeothermalGradientDefaultDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GOVERNMENT() As String
            Get
                Return ResourceManager.GetString("GOVERNMENT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GradientRatioEg18() As String
            Get
                Return ResourceManager.GetString("GradientRatioEg18", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GradientSlopeEg10() As String
            Get
                Return ResourceManager.GetString("GradientSlopeEg10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Graphics() As String
            Get
                Return ResourceManager.GetString("Graphics", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GraphicsHardwareNotCompatibleWithAntiAliasing() As String
            Get
                Return ResourceManager.GetString("GraphicsHardwareNotCompatibleWithAntiAliasing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GraphicsItem() As String
            Get
                Return ResourceManager.GetString("GraphicsItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Grid() As String
            Get
                Return ResourceManager.GetString("Grid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridColour() As String
            Get
                Return ResourceManager.GetString("GridColour", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridColourDescription() As String
            Get
                Return ResourceManager.GetString("GridColourDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridIsNotCenteredOnModelWouldYouLikeToAutomaticallyCenterIt() As String
            Get
                Return ResourceManager.GetString("GridIsNotCenteredOnModelWouldYouLikeToAutomaticallyCenterIt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridNorthDirection() As String
            Get
                Return ResourceManager.GetString("GridNorthDirection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridNorthDirectionDescription() As String
            Get
                Return ResourceManager.GetString("GridNorthDirectionDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridSheet() As String
            Get
                Return ResourceManager.GetString("GridSheet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridSheetDescription() As String
            Get
                Return ResourceManager.GetString("GridSheetDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridType() As String
            Get
                Return ResourceManager.GetString("GridType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridTypeDescription() As String
            Get
                Return ResourceManager.GetString("GridTypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Grouped() As String
            Get
                Return ResourceManager.GetString("Grouped", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HardwareTransformAndLightingFalse() As String
            Get
                Return ResourceManager.GetString("HardwareTransformAndLightingFalse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HardwareTransformAndLightingTrue() As String
            Get
                Return ResourceManager.GetString("HardwareTransformAndLightingTrue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Heat() As String
            Get
                Return ResourceManager.GetString("Heat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HEATAUDIT() As String
            Get
                Return ResourceManager.GetString("HEATAUDIT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatBalanceNotFullyAchieved() As String
            Get
                Return ResourceManager.GetString("HeatBalanceNotFullyAchieved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HEATBALANCETOTAL() As String
            Get
                Return ResourceManager.GetString("HEATBALANCETOTAL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatCapacity() As String
            Get
                Return ResourceManager.GetString("HeatCapacity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatContent() As String
            Get
                Return ResourceManager.GetString("HeatContent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatData() As String
            Get
                Return ResourceManager.GetString("HeatData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatDivisionsMax() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatDivisionsMaxDescription() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMaxDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatDivisionsMin() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatDivisionsMinDescription() As String
            Get
                Return ResourceManager.GetString("HeatDivisionsMinDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatEnergyFlow() As String
            Get
                Return ResourceManager.GetString("HeatEnergyFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatEnergyFlowExit() As String
            Get
                Return ResourceManager.GetString("HeatEnergyFlowExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatEnthalpy() As String
            Get
                Return ResourceManager.GetString("HeatEnthalpy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatEnthalpyExit() As String
            Get
                Return ResourceManager.GetString("HeatEnthalpyExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatGains() As String
            Get
                Return ResourceManager.GetString("HeatGains", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatIndex() As String
            Get
                Return ResourceManager.GetString("HeatIndex", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatIterations() As String
            Get
                Return ResourceManager.GetString("HeatIterations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatIterationsDescription() As String
            Get
                Return ResourceManager.GetString("HeatIterationsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatLosses() As String
            Get
                Return ResourceManager.GetString("HeatLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HEATMOISTUREINPUTSUMMARY() As String
            Get
                Return ResourceManager.GetString("HEATMOISTUREINPUTSUMMARY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatOutput() As String
            Get
                Return ResourceManager.GetString("HeatOutput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatPreset() As String
            Get
                Return ResourceManager.GetString("HeatPreset", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_ElevationAdjustment() As String
            Get
                Return ResourceManager.GetString("HeatReport_ElevationAdjustment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_ExhaustHeatDifference() As String
            Get
                Return ResourceManager.GetString("HeatReport_ExhaustHeatDifference", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_From() As String
            Get
                Return ResourceManager.GetString("HeatReport_From", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_HeatAddedToNetwork() As String
            Get
                Return ResourceManager.GetString("HeatReport_HeatAddedToNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_Off() As String
            Get
                Return ResourceManager.GetString("HeatReport_Off", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_On() As String
            Get
                Return ResourceManager.GetString("HeatReport_On", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_PotentialHeatImbalance() As String
            Get
                Return ResourceManager.GetString("HeatReport_PotentialHeatImbalance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_PotentialTempImbalance() As String
            Get
                Return ResourceManager.GetString("HeatReport_PotentialTempImbalance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_Sources() As String
            Get
                Return ResourceManager.GetString("HeatReport_Sources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatReport_Total() As String
            Get
                Return ResourceManager.GetString("HeatReport_Total", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSegmentLength() As String
            Get
                Return ResourceManager.GetString("HeatSegmentLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSegmentLengthDescription() As String
            Get
                Return ResourceManager.GetString("HeatSegmentLengthDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSigma() As String
            Get
                Return ResourceManager.GetString("HeatSigma", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
