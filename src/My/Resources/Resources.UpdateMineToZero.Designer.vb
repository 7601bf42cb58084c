Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property UpdateMineCostSettings() As String
            Get
                Return ResourceManager.GetString("UpdateMineCostSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UpdateToPrevious() As String
            Get
                Return ResourceManager.GetString("UpdateToPrevious", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Updating() As String
            Get
                Return ResourceManager.GetString("Updating", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBKeyDoesNotMatchLicense() As String
            Get
                Return ResourceManager.GetString("USBKeyDoesNotMatchLicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBKeyDoesNotMatchOriginalLicenseDevice() As String
            Get
                Return ResourceManager.GetString("USBKeyDoesNotMatchOriginalLicenseDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBKeyIsMissing() As String
            Get
                Return ResourceManager.GetString("USBKeyIsMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBKeyIsNotSuitableForStoringVentsimVisualLicenseInformationPleaseTryAnotherKey() As String
            Get
                Return ResourceManager.GetString("USBKeyIsNotSuitableForStoringVentsimVisualLicenseInformationPleaseTryAnotherKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBLICENSEINUSECannotBeModified() As String
            Get
                Return ResourceManager.GetString("USBLICENSEINUSECannotBeModified", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBLicenseTransfer() As String
            Get
                Return ResourceManager.GetString("USBLicenseTransfer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBUpdateFailed() As String
            Get
                Return ResourceManager.GetString("USBUpdateFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property USBUpdateSuccessful() As String
            Get
                Return ResourceManager.GetString("USBUpdateSuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Use3DMouse() As String
            Get
                Return ResourceManager.GetString("Use3DMouse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Use3DMouseDescription() As String
            Get
                Return ResourceManager.GetString("Use3DMouseDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseCloneOptionsToChangeWhichAttributesToApply() As String
            Get
                Return ResourceManager.GetString("UseCloneOptionsToChangeWhichAttributesToApply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseFastText() As String
            Get
                Return ResourceManager.GetString("UseFastText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseFastTextDescription() As String
            Get
                Return ResourceManager.GetString("UseFastTextDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseGasDensities() As String
            Get
                Return ResourceManager.GetString("UseGasDensities", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseGasDensitiesDescription() As String
            Get
                Return ResourceManager.GetString("UseGasDensitiesDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseMassFlow() As String
            Get
                Return ResourceManager.GetString("UseMassFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseMassFlowDescription() As String
            Get
                Return ResourceManager.GetString("UseMassFlowDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseNVPressures() As String
            Get
                Return ResourceManager.GetString("UseNVPressures", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseNVPressuresDescription() As String
            Get
                Return ResourceManager.GetString("UseNVPressuresDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UseTheDiagnosticToolsUnderTheHelpMenuToFindMoreInformationAboutYourComputerSystem() As String
            Get
                Return ResourceManager.GetString("UseTheDiagnosticToolsUnderTheHelpMenuToFindMoreInformationAboutYourComputerSystem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Values() As String
            Get
                Return ResourceManager.GetString("Values", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Velocity() As String
            Get
                Return ResourceManager.GetString("Velocity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VelocityPressure() As String
            Get
                Return ResourceManager.GetString("VelocityPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentCost() As String
            Get
                Return ResourceManager.GetString("VentCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentDuct() As String
            Get
                Return ResourceManager.GetString("VentDuct", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentlogCanGraphHistoricalTrendsAtDifferentLocations() As String
            Get
                Return ResourceManager.GetString("VentlogCanGraphHistoricalTrendsAtDifferentLocations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentlogIsASoftwarePackageDesignedToRecordAndStoreMany() As String
            Get
                Return ResourceManager.GetString("VentlogIsASoftwarePackageDesignedToRecordAndStoreMany", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Ventsim3Files() As String
            Get
                Return ResourceManager.GetString("Ventsim3Files", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimCanDisplayTheseValuesWithinYourModelAndEvenUtilise() As String
            Get
                Return ResourceManager.GetString("VentsimCanDisplayTheseValuesWithinYourModelAndEvenUtilise", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimCanLinkIntoTheVentlogDatabaseAndAutomatically() As String
            Get
                Return ResourceManager.GetString("VentsimCanLinkIntoTheVentlogDatabaseAndAutomatically", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimCosting() As String
            Get
                Return ResourceManager.GetString("VentsimCosting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimCostingDescription() As String
            Get
                Return ResourceManager.GetString("VentsimCostingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimFiles() As String
            Get
                Return ResourceManager.GetString("VentsimFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimFound() As String
            Get
                Return ResourceManager.GetString("VentsimFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimImage() As String
            Get
                Return ResourceManager.GetString("VentsimImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimMain() As String
            Get
                Return ResourceManager.GetString("VentsimMain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimMessage() As String
            Get
                Return ResourceManager.GetString("VentsimMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimVisual() As String
            Get
                Return ResourceManager.GetString("VentsimVisual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimVisualFiles() As String
            Get
                Return ResourceManager.GetString("VentsimVisualFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimVisualLicensing() As String
            Get
                Return ResourceManager.GetString("VentsimVisualLicensing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VENTSIMVISUALNETWORKSYSTEMSUMMARY() As String
            Get
                Return ResourceManager.GetString("VENTSIMVISUALNETWORKSYSTEMSUMMARY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimVisualStartupDefaultsChangedBackToInitialInstallationSettings() As String
            Get
                Return ResourceManager.GetString("VentsimVisualStartupDefaultsChangedBackToInitialInstallationSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimVisualTemplateFile() As String
            Get
                Return ResourceManager.GetString("VentsimVisualTemplateFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimVisualWillCloseAfterTheUpdateIsDownloaded() As String
            Get
                Return ResourceManager.GetString("VentsimVisualWillCloseAfterTheUpdateIsDownloaded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimWillAttemptAnAlternatedLoadingMethod() As String
            Get
                Return ResourceManager.GetString("VentsimWillAttemptAnAlternatedLoadingMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimWillChangeAllEquivalentShockLengthsInTheNetworkToShockFactorXValuesPresetValuesWillBeFixedToTheNewValuesAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("VentsimWillChangeAllEquivalentShockLengthsInTheNetworkToShockFactorXValuesPresetValuesWill" & _
                        "BeFixedToTheNewValuesAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimWillChangeAllShockFactorXValuesInTheNetworkToEquivalentLengthsPresetValuesWillBeFixedToTheNewValuesAreYouSureYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("VentsimWillChangeAllShockFactorXValuesInTheNetworkToEquivalentLengthsPresetValuesWillBeFi" & _
                        "xedToTheNewValuesAreYouSureYouWishToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VentsimWillChangeTheStopResistanceSettingToTheHighestPresetValueOf() As String
            Get
                Return ResourceManager.GetString("VentsimWillChangeTheStopResistanceSettingToTheHighestPresetValueOf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Version() As String
            Get
                Return ResourceManager.GetString("Version", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VersionUpdate() As String
            Get
                Return ResourceManager.GetString("VersionUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VeryLowResistancesNotPermittedForTheStopResistanceValue() As String
            Get
                Return ResourceManager.GetString("VeryLowResistancesNotPermittedForTheStopResistanceValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VeUpVeDown() As String
            Get
                Return ResourceManager.GetString("VeUpVeDown", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VIEW_ONLY() As String
            Get
                Return ResourceManager.GetString("VIEW_ONLY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property View3D_Type() As String
            Get
                Return ResourceManager.GetString("View3D_Type", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property View3D_TypeDescription() As String
            Get
                Return ResourceManager.GetString("View3D_TypeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VIEWER() As String
            Get
                Return ResourceManager.GetString("VIEWER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VirginRockTemp() As String
            Get
                Return ResourceManager.GetString("VirginRockTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VisualLiveViewIsAnOptionalLicensePlugInForVentsimVisual() As String
            Get
                Return ResourceManager.GetString("VisualLiveViewIsAnOptionalLicensePlugInForVentsimVisual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VNETFanImportComplete() As String
            Get
                Return ResourceManager.GetString("VNETFanImportComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VNETModelImportComplete() As String
            Get
                Return ResourceManager.GetString("VNETModelImportComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Volume() As String
            Get
                Return ResourceManager.GetString("Volume", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VRT() As String
            Get
                Return ResourceManager.GetString("VRT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WARNING() As String
            Get
                Return ResourceManager.GetString("WARNING", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningAirflowReversedThroughFan() As String
            Get
                Return ResourceManager.GetString("WarningAirflowReversedThroughFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningAirwayStoppingRedundant() As String
            Get
                Return ResourceManager.GetString("WarningAirwayStoppingRedundant", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningDefaultPresetProfilesCannotBePermanentlyChanged() As String
            Get
                Return ResourceManager.GetString("WarningDefaultPresetProfilesCannotBePermanentlyChanged", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningErrorsWereFoundInTheDataEntry() As String
            Get
                Return ResourceManager.GetString("WarningErrorsWereFoundInTheDataEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningFanInterferingWithAnotherFan() As String
            Get
                Return ResourceManager.GetString("WarningFanInterferingWithAnotherFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningLoopedDuplicate() As String
            Get
                Return ResourceManager.GetString("WarningLoopedDuplicate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningLowPressureFan() As String
            Get
                Return ResourceManager.GetString("WarningLowPressureFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningMaximumUndoBufferSizeReachedYouWillNotBeAbleToUndoThePreviousStepsTheBufferWillStartAgain() As String
            Get
                Return ResourceManager.GetString("WarningMaximumUndoBufferSizeReachedYouWillNotBeAbleToUndoThePreviousStepsTheBufferWillStartA" & _
                        "gain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningMoreThanOnePresetResistanceHasExceededTheSTOPRESISTANCEValueOf() As String
            Get
                Return ResourceManager.GetString("WarningMoreThanOnePresetResistanceHasExceededTheSTOPRESISTANCEValueOf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningNegatedFan() As String
            Get
                Return ResourceManager.GetString("WarningNegatedFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningNoEntryConnection() As String
            Get
                Return ResourceManager.GetString("WarningNoEntryConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningNoEntryOrExit() As String
            Get
                Return ResourceManager.GetString("WarningNoEntryOrExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningNoExitConnection() As String
            Get
                Return ResourceManager.GetString("WarningNoExitConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningOnlyPartialHeatAddedTrySimAgain() As String
            Get
                Return ResourceManager.GetString("WarningOnlyPartialHeatAddedTrySimAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningRecirculation() As String
            Get
                Return ResourceManager.GetString("WarningRecirculation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningResequencingIndexNumbersCannotBeUndone() As String
            Get
                Return ResourceManager.GetString("WarningResequencingIndexNumbersCannotBeUndone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningSomeAirwaysMayBeUsingSetResistancePerLengthValuesAndMayNotHaveTheCorrectAirwaySize() As String
            Get
                Return ResourceManager.GetString("WarningSomeAirwaysMayBeUsingSetResistancePerLengthValuesAndMayNotHaveTheCorrectAirwaySize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningStalledFan() As String
            Get
                Return ResourceManager.GetString("WarningStalledFan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningTemperatureBalancingIssue() As String
            Get
                Return ResourceManager.GetString("WarningTemperatureBalancingIssue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningThisMayTakeSomeTimeToSearchForAvailableDatabases() As String
            Get
                Return ResourceManager.GetString("WarningThisMayTakeSomeTimeToSearchForAvailableDatabases", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningThisWillNOTOverwriteExistingValuesInTheFanDatabaseAreYouSureYouWantToProceed() As String
            Get
                Return ResourceManager.GetString("WarningThisWillNOTOverwriteExistingValuesInTheFanDatabaseAreYouSureYouWantToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningThisWillRemoveAllSensorsFromTheCurrentNetwork() As String
            Get
                Return ResourceManager.GetString("WarningThisWillRemoveAllSensorsFromTheCurrentNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningThisWillUnmapAllSensorsFromTheCurrentNetwork() As String
            Get
                Return ResourceManager.GetString("WarningThisWillUnmapAllSensorsFromTheCurrentNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningTotalHeatBalanceWasNotAchievedMaximumErrorIsStill() As String
            Get
                Return ResourceManager.GetString("WarningTotalHeatBalanceWasNotAchievedMaximumErrorIsStill", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningVentsimHasOnlyReachedAnAirflowSimulationConvergenceLevelOf() As String
            Get
                Return ResourceManager.GetString("WarningVentsimHasOnlyReachedAnAirflowSimulationConvergenceLevelOf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningWaterSuspensionVelocity() As String
            Get
                Return ResourceManager.GetString("WarningWaterSuspensionVelocity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarnOnDirectionChange() As String
            Get
                Return ResourceManager.GetString("WarnOnDirectionChange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarnOnDirectionChangeDescription() As String
            Get
                Return ResourceManager.GetString("WarnOnDirectionChangeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterCondensationFronAir() As String
            Get
                Return ResourceManager.GetString("WaterCondensationFronAir", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterFlow() As String
            Get
                Return ResourceManager.GetString("WaterFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterSuspensionChecking() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionChecking", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterSuspensionCheckingDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionCheckingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterSuspensionLowerLimit() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionLowerLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterSuspensionLowerLimitDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionLowerLimitDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterSuspensionUpperLimit() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionUpperLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterSuspensionUpperLimitDescription() As String
            Get
                Return ResourceManager.GetString("WaterSuspensionUpperLimitDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterToDieselRatio() As String
            Get
                Return ResourceManager.GetString("WaterToDieselRatio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WaterToDieselRatioDescription() As String
            Get
                Return ResourceManager.GetString("WaterToDieselRatioDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WBDBTemp() As String
            Get
                Return ResourceManager.GetString("WBDBTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WBGT() As String
            Get
                Return ResourceManager.GetString("WBGT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WBTemp() As String
            Get
                Return ResourceManager.GetString("WBTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WelcomeToVisualLiveView() As String
            Get
                Return ResourceManager.GetString("WelcomeToVisualLiveView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetAndDryBulbTemperature() As String
            Get
                Return ResourceManager.GetString("WetAndDryBulbTemperature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetBulbGlobeTemperature() As String
            Get
                Return ResourceManager.GetString("WetBulbGlobeTemperature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetBulbTemperature() As String
            Get
                Return ResourceManager.GetString("WetBulbTemperature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetDryBulbTemperatureInlet() As String
            Get
                Return ResourceManager.GetString("WetDryBulbTemperatureInlet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetDryBulbTemperatureOutlet() As String
            Get
                Return ResourceManager.GetString("WetDryBulbTemperatureOutlet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetnessFraction() As String
            Get
                Return ResourceManager.GetString("WetnessFraction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetnessFractionDefault() As String
            Get
                Return ResourceManager.GetString("WetnessFractionDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WetnessFractionDefaultDescription() As String
            Get
                Return ResourceManager.GetString("WetnessFractionDefaultDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WhichConsistsOf() As String
            Get
                Return ResourceManager.GetString("WhichConsistsOf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Whole() As String
            Get
                Return ResourceManager.GetString("Whole", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WillBeDeleted() As String
            Get
                Return ResourceManager.GetString("WillBeDeleted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Wireframe() As String
            Get
                Return ResourceManager.GetString("Wireframe", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WouldYouLikeToLinkToAMasterFile() As String
            Get
                Return ResourceManager.GetString("WouldYouLikeToLinkToAMasterFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WouldYouLikeToViewFurtherInformationAboutTheUpdate() As String
            Get
                Return ResourceManager.GetString("WouldYouLikeToViewFurtherInformationAboutTheUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property X() As String
            Get
                Return ResourceManager.GetString("X", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property X1() As String
            Get
                Return ResourceManager.GetString("X1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property X2() As String
            Get
                Return ResourceManager.GetString("X2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Y() As String
            Get
                Return ResourceManager.GetString("Y", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Y1() As String
            Get
                Return ResourceManager.GetString("Y1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Y2() As String
            Get
                Return ResourceManager.GetString("Y2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Year() As String
            Get
                Return ResourceManager.GetString("Year", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Yes() As String
            Get
                Return ResourceManager.GetString("Yes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YouAreNotAuthorisedToReleaseTheServerLicense() As String
            Get
                Return ResourceManager.GetString("YouAreNotAuthorisedToReleaseTheServerLicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YouCanAlsoVisitTheArchiveSectionOfVentsimComHttpWww() As String
            Get
                Return ResourceManager.GetString("YouCanAlsoVisitTheArchiveSectionOfVentsimComHttpWww", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YouCannotRemotelyReleaseAnotherComputerSLicense() As String
            Get
                Return ResourceManager.GetString("YouCannotRemotelyReleaseAnotherComputerSLicense", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YouDoNotHaveSufficientAdministratorRightsToPermanentlySaveTheLicenseToTheComputer() As String
            Get
                Return ResourceManager.GetString("YouDoNotHaveSufficientAdministratorRightsToPermanentlySaveTheLicenseToTheComputer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YouMayNeedToAdjustCoodinateDirectionsInTheSettingsMenuItemToOrientateYourNetworkCorrectly() As String
            Get
                Return ResourceManager.GetString("YouMayNeedToAdjustCoodinateDirectionsInTheSettingsMenuItemToOrientateYourNetworkCorrectly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YourCurrentVersion() As String
            Get
                Return ResourceManager.GetString("YourCurrentVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YourCurrentVersionIs() As String
            Get
                Return ResourceManager.GetString("YourCurrentVersionIs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YourMaintenancePeriodHasExpired() As String
            Get
                Return ResourceManager.GetString("YourMaintenancePeriodHasExpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YourMaintenanceUpgradePeriodHasExpiredAndDoesNotPermitTheExecutionOfThisNewVersion() As String
            Get
                Return ResourceManager.GetString("YourMaintenanceUpgradePeriodHasExpiredAndDoesNotPermitTheExecutionOfThisNewVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YourNetworkWillBeSetToStaticPressureMethodToMaintainMaximumCompatibility() As String
            Get
                Return ResourceManager.GetString("YourNetworkWillBeSetToStaticPressureMethodToMaintainMaximumCompatibility", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YouWillNeedToCloseVentsimVisualAndReloadTheProgramWithTheUSBKeyInPlace() As String
            Get
                Return ResourceManager.GetString("YouWillNeedToCloseVentsimVisualAndReloadTheProgramWithTheUSBKeyInPlace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Z() As String
            Get
                Return ResourceManager.GetString("Z", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Z1() As String
            Get
                Return ResourceManager.GetString("Z1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Z2() As String
            Get
                Return ResourceManager.GetString("Z2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ZeroFlowLimit() As String
            Get
                Return ResourceManager.GetString("ZeroFlowLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ZeroFlowLimitDescription() As String
            Get
                Return ResourceManager.GetString("ZeroFlowLimitDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ZeroFlowsAreCurrentlyHiddenAndYourAirwayMayNotRemainVisible() As String
            Get
                Return ResourceManager.GetString("ZeroFlowsAreCurrentlyHiddenAndYourAirwayMayNotRemainVisible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ZeroFlowsHidden() As String
            Get
                Return ResourceManager.GetString("ZeroFlowsHidden", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
