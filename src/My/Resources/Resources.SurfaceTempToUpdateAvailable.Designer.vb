Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property SurfaceTempAdjust() As String
            Get
                Return ResourceManager.GetString("SurfaceTempAdjust", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceTempAdjustDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceTempAdjustDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceTempDryBulb() As String
            Get
                Return ResourceManager.GetString("SurfaceTempDryBulb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceTempDryBulbDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceTempDryBulbDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceTempWetBulb() As String
            Get
                Return ResourceManager.GetString("SurfaceTempWetBulb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SurfaceTempWetBulbDescription() As String
            Get
                Return ResourceManager.GetString("SurfaceTempWetBulbDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SystemDateAppearsInvalidContactLicenseSolraraComIfYouBelieveThisToBeAnError() As String
            Get
                Return ResourceManager.GetString("SystemDateAppearsInvalidContactLicenseSolraraComIfYouBelieveThisToBeAnError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SystemDateInconsistentWithLicenseDate() As String
            Get
                Return ResourceManager.GetString("SystemDateInconsistentWithLicenseDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_AIRFrictionLossPower() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_AIRFrictionLossPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_ConsistingOf() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_ConsistingOf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FanInstallations() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanInstallations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FanNumbers() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanNumbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FanSitesLowPressure() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesLowPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FanSitesNegated() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesNegated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FanSitesStalled() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesStalled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FanSitesSwitchedOff() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FanSitesSwitchedOff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FansRunningReversed() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FansRunningReversed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FixedFlows() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FixedFlows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_FixedPressures() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_FixedPressures", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_INPUTPowerElectrical() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_INPUTPowerElectrical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_MineResistance() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_MineResistance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_NetworkAirways() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NetworkAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_NetworkAnnualPowerCost() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NetworkAnnualPowerCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_NetworkEfficiency() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NetworkEfficiency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_NETWORKFANSUMMARY() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_NETWORKFANSUMMARY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_POWERSUMMARY() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_POWERSUMMARY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_TotalAirflowExhaust() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalAirflowExhaust", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_TotalAirflowIntake() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalAirflowIntake", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_TotalFanElectricalPower() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalFanElectricalPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_TotalLength() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SYSTEMSUMMARY_TotalMassflow() As String
            Get
                Return ResourceManager.GetString("SYSTEMSUMMARY_TotalMassflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TableNameIsRequired() As String
            Get
                Return ResourceManager.GetString("TableNameIsRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TablesFound() As String
            Get
                Return ResourceManager.GetString("TablesFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempDryBulb() As String
            Get
                Return ResourceManager.GetString("TempDryBulb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempDryBulbExit() As String
            Get
                Return ResourceManager.GetString("TempDryBulbExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemperatureAccuracy() As String
            Get
                Return ResourceManager.GetString("TemperatureAccuracy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemperatureAccuracyDescription() As String
            Get
                Return ResourceManager.GetString("TemperatureAccuracyDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemperatureDifference() As String
            Get
                Return ResourceManager.GetString("TemperatureDifference", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemperatureGetsTooLow() As String
            Get
                Return ResourceManager.GetString("TemperatureGetsTooLow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemperatureLimit() As String
            Get
                Return ResourceManager.GetString("TemperatureLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TemperatureLimitDescription() As String
            Get
                Return ResourceManager.GetString("TemperatureLimitDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempWBDB() As String
            Get
                Return ResourceManager.GetString("TempWBDB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempWBDBExit() As String
            Get
                Return ResourceManager.GetString("TempWBDBExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempWetBulb() As String
            Get
                Return ResourceManager.GetString("TempWetBulb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempWetBulbExit() As String
            Get
                Return ResourceManager.GetString("TempWetBulbExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Text() As String
            Get
                Return ResourceManager.GetString("Text", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Text2DSolidMode() As String
            Get
                Return ResourceManager.GetString("Text2DSolidMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Text2DSolidModeDescription() As String
            Get
                Return ResourceManager.GetString("Text2DSolidModeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TextFile() As String
            Get
                Return ResourceManager.GetString("TextFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TextScaleRelative() As String
            Get
                Return ResourceManager.GetString("TextScaleRelative", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TextScaleRelativeDescription() As String
            Get
                Return ResourceManager.GetString("TextScaleRelativeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TextTransparent() As String
            Get
                Return ResourceManager.GetString("TextTransparent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TextTransparentDescription() As String
            Get
                Return ResourceManager.GetString("TextTransparentDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TextureTooSmallForAlphabet() As String
            Get
                Return ResourceManager.GetString("TextureTooSmallForAlphabet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheAirwayMustHaveAtLeastSomeAirflowForOptimisationRecommendation() As String
            Get
                Return ResourceManager.GetString("TheAirwayMustHaveAtLeastSomeAirflowForOptimisationRecommendation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheCurrentFileDoesNotHaveAMasterLink() As String
            Get
                Return ResourceManager.GetString("TheCurrentFileDoesNotHaveAMasterLink", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheCurrentFileWillUseTheLastSavedSettingsInstead() As String
            Get
                Return ResourceManager.GetString("TheCurrentFileWillUseTheLastSavedSettingsInstead", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheCurrentlyActivatedLicenseMustFirstBeReleasedBefore() As String
            Get
                Return ResourceManager.GetString("TheCurrentlyActivatedLicenseMustFirstBeReleasedBefore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFanWillBeRemovedFromTheseAirwaysThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("TheFanWillBeRemovedFromTheseAirwaysThisCannotBeUndone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFileIsLockedAndCannotBeLoadedWithoutThePassword() As String
            Get
                Return ResourceManager.GetString("TheFileIsLockedAndCannotBeLoadedWithoutThePassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFileIsPasswordProtected() As String
            Get
                Return ResourceManager.GetString("TheFileIsPasswordProtected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFileMayBeCorrupted() As String
            Get
                Return ResourceManager.GetString("TheFileMayBeCorrupted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFileNameIsCurrentlyReadOnlyLockedOrInUse() As String
            Get
                Return ResourceManager.GetString("TheFileNameIsCurrentlyReadOnlyLockedOrInUse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFileWillBeLoadedAsReadOnly() As String
            Get
                Return ResourceManager.GetString("TheFileWillBeLoadedAsReadOnly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFileWillBeLoadedAsViewOnly() As String
            Get
                Return ResourceManager.GetString("TheFileWillBeLoadedAsViewOnly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFollowingTemplateWasApplied() As String
            Get
                Return ResourceManager.GetString("TheFollowingTemplateWasApplied", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheLinkIsNotCurrentlySetupOrEnabled() As String
            Get
                Return ResourceManager.GetString("TheLinkIsNotCurrentlySetupOrEnabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheMasterFileHasBeenUpdatedByAnotherUserSinceThisFile() As String
            Get
                Return ResourceManager.GetString("TheMasterFileHasBeenUpdatedByAnotherUserSinceThisFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheNetworkSizeWasReducedBy() As String
            Get
                Return ResourceManager.GetString("TheNetworkSizeWasReducedBy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThereAreSomeAirwaySThatUseTheseAttributeAirwaysWithTheseAttributeWillBeSetToCustomValuesOfTheSameNumberThisCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("ThereAreSomeAirwaySThatUseTheseAttributeAirwaysWithTheseAttributeWillBeSetToCustomValue" & _
                        "sOfTheSameNumberThisCannotBeUndone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThereAreSomeValuesThatCannotBeDeleted() As String
            Get
                Return ResourceManager.GetString("ThereAreSomeValuesThatCannotBeDeleted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThereWasAProblemRuningTheAutomaticUpdate() As String
            Get
                Return ResourceManager.GetString("ThereWasAProblemRuningTheAutomaticUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThereWere() As String
            Get
                Return ResourceManager.GetString("ThereWere", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThermalConductivity() As String
            Get
                Return ResourceManager.GetString("ThermalConductivity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThermalDiffusivity() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThermalDiffusivityAlpha() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityAlpha", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThermalDiffusivityDefault() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThermalDiffusivityDescription() As String
            Get
                Return ResourceManager.GetString("ThermalDiffusivityDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThermalWorkLimit() As String
            Get
                Return ResourceManager.GetString("ThermalWorkLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Thermodynamics() As String
            Get
                Return ResourceManager.GetString("Thermodynamics", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheSensorsCanBeReloadedFromTheSensorDatabaseIfRequired() As String
            Get
                Return ResourceManager.GetString("TheSensorsCanBeReloadedFromTheSensorDatabaseIfRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheSensorsMayNeedToBeRemappedManuallyToTheAirwaysIf() As String
            Get
                Return ResourceManager.GetString("TheSensorsMayNeedToBeRemappedManuallyToTheAirwaysIf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheStopResistanceCanBeManuallyChangedInTheSettingsAirSimulationSectionIfRequired() As String
            Get
                Return ResourceManager.GetString("TheStopResistanceCanBeManuallyChangedInTheSettingsAirSimulationSectionIfRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheSurfaceElevationInTheSettingsEnvironmentIsInconsistentWithTheHighestModelElevationTheSurfaceElevationMustBeSetToTheMineGridElevationAtSurface() As String
            Get
                Return ResourceManager.GetString("TheSurfaceElevationInTheSettingsEnvironmentIsInconsistentWithTheHighestModelElevationThe" & _
                        "SurfaceElevationMustBeSetToTheMineGridElevationAtSurface", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheUnauthorisedLicenseOnThisComputerWillExpireIn3Days() As String
            Get
                Return ResourceManager.GetString("TheUnauthorisedLicenseOnThisComputerWillExpireIn3Days", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheUSBKeyAlreadyHasALicenseCodePresentPleaseReformatTheDriveToClearTheKey() As String
            Get
                Return ResourceManager.GetString("TheUSBKeyAlreadyHasALicenseCodePresentPleaseReformatTheDriveToClearTheKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisCanBeUsedToAssistWithModelValidationAndCalibration() As String
            Get
                Return ResourceManager.GetString("ThisCanBeUsedToAssistWithModelValidationAndCalibration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisCanCauseSimulationProblemsAndMustBeAvoided() As String
            Get
                Return ResourceManager.GetString("ThisCanCauseSimulationProblemsAndMustBeAvoided", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thiscannotbeundone() As String
            Get
                Return ResourceManager.GetString("thiscannotbeundone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisFileCannotBeLoadedDueToLicenseRestrictions() As String
            Get
                Return ResourceManager.GetString("ThisFileCannotBeLoadedDueToLicenseRestrictions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisFunctionIsNotSupportedIn64BitModeSolraraVisual() As String
            Get
                Return ResourceManager.GetString("ThisFunctionIsNotSupportedIn64BitModeSolraraVisual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisFunctionWillNotChangeExistingLeakageIntervalsOrOffsetsIfYouWishToDoThisYouWillNeedToRemoveTheDuctAndBuildItAgain() As String
            Get
                Return ResourceManager.GetString("ThisFunctionWillNotChangeExistingLeakageIntervalsOrOffsetsIfYouWishToDoThisYouWillNeedT" & _
                        "oRemoveTheDuctAndBuildItAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisFunctionWillRestoreTheSolraraVisualStartupDefaultsAndOverwriteAnyCurrentlyLoadedDefaultsAndFanDatabasesAreYouSureYouWishToContinue() As String
            Get
                Return ResourceManager.GetString("ThisFunctionWillRestoreTheSolraraVisualStartupDefaultsAndOverwriteAnyCurrentlyLoadedDefa" & _
                        "ultsAndFanDatabasesAreYouSureYouWishToContinue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisFunctionWillSearch() As String
            Get
                Return ResourceManager.GetString("ThisFunctionWillSearch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisLicenseHasAlreadyActivatedBy() As String
            Get
                Return ResourceManager.GetString("ThisLicenseHasAlreadyActivatedBy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisLicenseHasBeenCancelled() As String
            Get
                Return ResourceManager.GetString("ThisLicenseHasBeenCancelled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisMayBeBecauseTheDataIsInANonGraphicalSpreadsheet() As String
            Get
                Return ResourceManager.GetString("ThisMayBeBecauseTheDataIsInANonGraphicalSpreadsheet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisMayBeDueToCorruptValuesCausedByExtremeTemperaturesOrDensities() As String
            Get
                Return ResourceManager.GetString("ThisMayBeDueToCorruptValuesCausedByExtremeTemperaturesOrDensities", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisMayOverwriteSomeOfYourExistingSettings() As String
            Get
                Return ResourceManager.GetString("ThisMayOverwriteSomeOfYourExistingSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisNewVersionMayNotActivate() As String
            Get
                Return ResourceManager.GetString("ThisNewVersionMayNotActivate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisRoutineAttemptsToGroupNearbyReferenceGraphicsWireframesOrSolidsToCreateAnAirwayYouWillNeedToMoveAndAdjustAirwaysAfterThisProcessToCreateAWorkableNetwork() As String
            Get
                Return ResourceManager.GetString("ThisRoutineAttemptsToGroupNearbyReferenceGraphicsWireframesOrSolidsToCreateAnAirwayYouWi" & _
                        "llNeedToMoveAndAdjustAirwaysAfterThisProcessToCreateAWorkableNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisValueIsActivatedIfTheAirwayHasRestrictPreventReversalInTheEditSettingsAndTheAirflowReversesThePrimaryResistanceValueIsUsedInAllOtherCases() As String
            Get
                Return ResourceManager.GetString("ThisValueIsActivatedIfTheAirwayHasRestrictPreventReversalInTheEditSettingsAndTheAirflowR" & _
                        "eversesThePrimaryResistanceValueIsUsedInAllOtherCases", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisViewNameAlreadyExistsDoYouWantToOverwrite() As String
            Get
                Return ResourceManager.GetString("ThisViewNameAlreadyExistsDoYouWantToOverwrite", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillCalculateANameForAllAirwaysWithoutNamesAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("ThisWillCalculateANameForAllAirwaysWithoutNamesAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillCalculateANameForAllNodesWithoutNames() As String
            Get
                Return ResourceManager.GetString("ThisWillCalculateANameForAllNodesWithoutNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillFixTheLengthOfAll() As String
            Get
                Return ResourceManager.GetString("ThisWillFixTheLengthOfAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillPermanentlyAlterYourCoordinatesByMirroringTheValuesAroundTheFocusPointOnTheScreen() As String
            Get
                Return ResourceManager.GetString("ThisWillPermanentlyAlterYourCoordinatesByMirroringTheValuesAroundTheFocusPointOnTheScreen" & _
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillPermanentlyTransferYourInternetVirtualLicenseToAUSBKey() As String
            Get
                Return ResourceManager.GetString("ThisWillPermanentlyTransferYourInternetVirtualLicenseToAUSBKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillRemoveAllExistingLevels() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveAllExistingLevels", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillRemoveAllReferencedGraphicsFromTheNetwork() As String
            Get
                Return ResourceManager.GetString("ThisWillRemoveAllReferencedGraphicsFromTheNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillRestoreAnyChangesMadeSinceTheFormWasLoadedOrSavedAreYouSure() As String
            Get
                Return ResourceManager.GetString("ThisWillRestoreAnyChangesMadeSinceTheFormWasLoadedOrSavedAreYouSure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillScaleAllAirwaySizesByAnInputFactorResistancesWillBeScaledAccordinglyUnlessFixed() As String
            Get
                Return ResourceManager.GetString("ThisWillScaleAllAirwaySizesByAnInputFactorResistancesWillBeScaledAccordinglyUnlessFixed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillScaleAllNetworkModelCoordinatesByAnInputFactorUnlessAirwayLengthsAreAlreadyFixedTheyWillAlsoBeScaled() As String
            Get
                Return ResourceManager.GetString("ThisWillScaleAllNetworkModelCoordinatesByAnInputFactorUnlessAirwayLengthsAreAlreadyFixed" & _
                        "TheyWillAlsoBeScaled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThisWillUnfixAndRecalculateTheLengthOfAll() As String
            Get
                Return ResourceManager.GetString("ThisWillUnfixAndRecalculateTheLengthOfAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Time() As String
            Get
                Return ResourceManager.GetString("Time", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToApplyTheseSettingsPleaseSelectedTheMenuFileDefaultsSaveStartupAndThenRestartTheProgram() As String
            Get
                Return ResourceManager.GetString("ToApplyTheseSettingsPleaseSelectedTheMenuFileDefaultsSaveStartupAndThenRestartTheProgram", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooManyElevationRangesSomeMayBeMissedOut() As String
            Get
                Return ResourceManager.GetString("TooManyElevationRangesSomeMayBeMissedOut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooManyFanTypesEnteredLimit1000Types() As String
            Get
                Return ResourceManager.GetString("TooManyFanTypesEnteredLimit1000Types", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooManyHeatTypesEnteredLimit250Types() As String
            Get
                Return ResourceManager.GetString("TooManyHeatTypesEnteredLimit250Types", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooManyPresetShapesSpecified() As String
            Get
                Return ResourceManager.GetString("TooManyPresetShapesSpecified", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooManySavedViewsPleaseDeleteOneAndTryAgain() As String
            Get
                Return ResourceManager.GetString("TooManySavedViewsPleaseDeleteOneAndTryAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooManyValuesEnteredLimit100Types() As String
            Get
                Return ResourceManager.GetString("TooManyValuesEnteredLimit100Types", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooMuchDXFDataToLoad() As String
            Get
                Return ResourceManager.GetString("TooMuchDXFDataToLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TooMuchReferenceDataSelected() As String
            Get
                Return ResourceManager.GetString("TooMuchReferenceDataSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToRetainYourCoordinatesAndOnlyReverseTheDisplayedDirectionUseTheSettingsCoordinatesToAdjustTheAxisOrientationInstead() As String
            Get
                Return ResourceManager.GetString("ToRetainYourCoordinatesAndOnlyReverseTheDisplayedDirectionUseTheSettingsCoordinatesToAdju" & _
                        "stTheAxisOrientationInstead", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TotalCost() As String
            Get
                Return ResourceManager.GetString("TotalCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TOTALHEATSUMMARY() As String
            Get
                Return ResourceManager.GetString("TOTALHEATSUMMARY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TotalP() As String
            Get
                Return ResourceManager.GetString("TotalP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TotalPotentialCostSavings() As String
            Get
                Return ResourceManager.GetString("TotalPotentialCostSavings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TotalRefrigeration() As String
            Get
                Return ResourceManager.GetString("TotalRefrigeration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TotalStrataHeat() As String
            Get
                Return ResourceManager.GetString("TotalStrataHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TotalUserInputHeat() As String
            Get
                Return ResourceManager.GetString("TotalUserInputHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToUseAnOlderVersionWithinYourMainteancePeriodTimePleaseUninstallThisVersionOrDownloadAndInstallAnOlderVersionFromHttpWwwSolraraComDownloadHtml() As String
            Get
                Return ResourceManager.GetString("ToUseAnOlderVersionWithinYourMainteancePeriodTimePleaseUninstallThisVersionOrDownloadAndI" & _
                        "nstallAnOlderVersionFromHttpWwwSolraraComDownloadHtml", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TRAININGCOURSE() As String
            Get
                Return ResourceManager.GetString("TRAININGCOURSE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransparencyDimming() As String
            Get
                Return ResourceManager.GetString("TransparencyDimming", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransparencyDimmingDescription() As String
            Get
                Return ResourceManager.GetString("TransparencyDimmingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransparencyFlag() As String
            Get
                Return ResourceManager.GetString("TransparencyFlag", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransparencyFlagDescription() As String
            Get
                Return ResourceManager.GetString("TransparencyFlagDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransparencyOpaque() As String
            Get
                Return ResourceManager.GetString("TransparencyOpaque", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransparencyOpaqueDescription() As String
            Get
                Return ResourceManager.GetString("TransparencyOpaqueDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TryRemovingSomeLayersOrExistingReferencesOrIncrease() As String
            Get
                Return ResourceManager.GetString("TryRemovingSomeLayersOrExistingReferencesOrIncrease", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TryRESETNETWORKUnderTheTOOLSTroubleshootingMenuIfTheProblemCannotBeFound() As String
            Get
                Return ResourceManager.GetString("TryRESETNETWORKUnderTheTOOLSTroubleshootingMenuIfTheProblemCannotBeFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TWLCooling() As String
            Get
                Return ResourceManager.GetString("TWLCooling", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TwoAgesMustBeSeparatedByOneOrMoreSpaces() As String
            Get
                Return ResourceManager.GetString("TwoAgesMustBeSeparatedByOneOrMoreSpaces", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property U() As String
            Get
                Return ResourceManager.GetString("U", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UndergroundMineVentilationSimulationSoftware() As String
            Get
                Return ResourceManager.GetString("UndergroundMineVentilationSimulationSoftware", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnfixedAirways() As String
            Get
                Return ResourceManager.GetString("UnfixedAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnfixLengths() As String
            Get
                Return ResourceManager.GetString("UnfixLengths", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Unique() As String
            Get
                Return ResourceManager.GetString("Unique", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnitDefinitionNumbers() As String
            Get
                Return ResourceManager.GetString("UnitDefinitionNumbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnitLengthCost() As String
            Get
                Return ResourceManager.GetString("UnitLengthCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Units() As String
            Get
                Return ResourceManager.GetString("Units", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnitStrataHeat() As String
            Get
                Return ResourceManager.GetString("UnitStrataHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnitType() As String
            Get
                Return ResourceManager.GetString("UnitType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnitTypeDescription() As String
            Get
                Return ResourceManager.GetString("UnitTypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UNIVERSITY() As String
            Get
                Return ResourceManager.GetString("UNIVERSITY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UNIVERSITYLTD() As String
            Get
                Return ResourceManager.GetString("UNIVERSITYLTD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnmeshedAirwaysNotFound() As String
            Get
                Return ResourceManager.GetString("UnmeshedAirwaysNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Unpause() As String
            Get
                Return ResourceManager.GetString("Unpause", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnrecognisedDataFormatPleaseReEnter() As String
            Get
                Return ResourceManager.GetString("UnrecognisedDataFormatPleaseReEnter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnresolvedPressureOrFlowDetectedInAirway() As String
            Get
                Return ResourceManager.GetString("UnresolvedPressureOrFlowDetectedInAirway", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UpdateAvailable() As String
            Get
                Return ResourceManager.GetString("UpdateAvailable", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
