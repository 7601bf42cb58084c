Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property HeatSigmaExit() As String
            Get
                Return ResourceManager.GetString("HeatSigmaExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSim_Iteration() As String
            Get
                Return ResourceManager.GetString("HeatSim_Iteration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSim_Pass() As String
            Get
                Return ResourceManager.GetString("HeatSim_Pass", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSimulationError() As String
            Get
                Return ResourceManager.GetString("HeatSimulationError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSimulationFailed() As String
            Get
                Return ResourceManager.GetString("HeatSimulationFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSimulationIncomplete() As String
            Get
                Return ResourceManager.GetString("HeatSimulationIncomplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSimulationInProgress() As String
            Get
                Return ResourceManager.GetString("HeatSimulationInProgress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSimulationSuccessful() As String
            Get
                Return ResourceManager.GetString("HeatSimulationSuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSourceNameNotFound() As String
            Get
                Return ResourceManager.GetString("HeatSourceNameNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatSourceNotFound() As String
            Get
                Return ResourceManager.GetString("HeatSourceNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatTransferFactor() As String
            Get
                Return ResourceManager.GetString("HeatTransferFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatTransferFactorDescription() As String
            Get
                Return ResourceManager.GetString("HeatTransferFactorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HeatType() As String
            Get
                Return ResourceManager.GetString("HeatType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Height() As String
            Get
                Return ResourceManager.GetString("Height", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HHMMSS() As String
            Get
                Return ResourceManager.GetString("HHMMSS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Hidden() As String
            Get
                Return ResourceManager.GetString("Hidden", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HideAirwaysAboveThisSlider() As String
            Get
                Return ResourceManager.GetString("HideAirwaysAboveThisSlider", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HideAirwaysBelowThisSlider() As String
            Get
                Return ResourceManager.GetString("HideAirwaysBelowThisSlider", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HideTextWhileRotating() As String
            Get
                Return ResourceManager.GetString("HideTextWhileRotating", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HideTextWhileRotatingDescription() As String
            Get
                Return ResourceManager.GetString("HideTextWhileRotatingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Highlighted() As String
            Get
                Return ResourceManager.GetString("Highlighted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Horadiam() As String
            Get
                Return ResourceManager.GetString("Horadiam", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HTTPWebUpdate() As String
            Get
                Return ResourceManager.GetString("HTTPWebUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HttpWwwSolraraComPurchaseHtml() As String
            Get
                Return ResourceManager.GetString("HttpWwwSolraraComPurchaseHtml", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HttpWwwSolraraComRegistrationRegistrationFormAspx() As String
            Get
                Return ResourceManager.GetString("HttpWwwSolraraComRegistrationRegistrationFormAspx", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Icon() As String
            Get
                Return ResourceManager.GetString("Icon", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Icons() As String
            Get
                Return ResourceManager.GetString("Icons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Identifiers() As String
            Get
                Return ResourceManager.GetString("Identifiers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IfAirwaysAreNotCorrectlySizedThenSolraraCannotCalculateAndShowCorrectAirVelocitiesAndVelocityPressuresInAdditionAccurateHeatAndMoistureSimulationWillNotBePossible() As String
            Get
                Return ResourceManager.GetString("IfAirwaysAreNotCorrectlySizedThenSolraraCannotCalculateAndShowCorrectAirVelocitiesAndV" & _
                        "elocityPressuresInAdditionAccurateHeatAndMoistureSimulationWillNotBePossible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IfTheSimulationStillAppearsToBeConvergingYouCanIncreaseTheIterationsOrTemperatureErrorLimitInTheSettingsHeatSimulationMenu() As String
            Get
                Return ResourceManager.GetString("IfTheSimulationStillAppearsToBeConvergingYouCanIncreaseTheIterationsOrTemperatureError" & _
                        "LimitInTheSettingsHeatSimulationMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminSolraraComOrOrderFromTheWebSiteHttpWwwSolraraCom() As String
            Get
                Return ResourceManager.GetString("IfYouWouldLikeToPurchaseAdditionalMaintenanceAndUpgradesPleaseContactAdminSolraraComOr" & _
                        "OrderFromTheWebSiteHttpWwwSolraraCom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IfYouWouldLikeToPurchaseAdditionalMaintenanceForFurtherUpdatesAndSupport() As String
            Get
                Return ResourceManager.GetString("IfYouWouldLikeToPurchaseAdditionalMaintenanceForFurtherUpdatesAndSupport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IgnoreHeatBalanceError() As String
            Get
                Return ResourceManager.GetString("IgnoreHeatBalanceError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IgnoreHeatBalanceErrorDescription() As String
            Get
                Return ResourceManager.GetString("IgnoreHeatBalanceErrorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IgnoreWarnings() As String
            Get
                Return ResourceManager.GetString("IgnoreWarnings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IgnoreWarningsDescription() As String
            Get
                Return ResourceManager.GetString("IgnoreWarningsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Import() As String
            Get
                Return ResourceManager.GetString("Import", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InconsistentAirwayShape() As String
            Get
                Return ResourceManager.GetString("InconsistentAirwayShape", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IncorrectDataFormat() As String
            Get
                Return ResourceManager.GetString("IncorrectDataFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IncorrectPassword() As String
            Get
                Return ResourceManager.GetString("IncorrectPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IndexNumber() As String
            Get
                Return ResourceManager.GetString("IndexNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Individual() As String
            Get
                Return ResourceManager.GetString("Individual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InformationFileReadError() As String
            Get
                Return ResourceManager.GetString("InformationFileReadError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Inherited() As String
            Get
                Return ResourceManager.GetString("Inherited", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InletAirflow() As String
            Get
                Return ResourceManager.GetString("InletAirflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InletDensity() As String
            Get
                Return ResourceManager.GetString("InletDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InletOutlet() As String
            Get
                Return ResourceManager.GetString("InletOutlet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InRelativeYearsEg3448() As String
            Get
                Return ResourceManager.GetString("InRelativeYearsEg3448", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property insideoffence() As String
            Get
                Return ResourceManager.GetString("insideoffence", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallationErrorPleaseContactAdminSolraraCom() As String
            Get
                Return ResourceManager.GetString("InstallationErrorPleaseContactAdminSolraraCom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InsufficientMemory() As String
            Get
                Return ResourceManager.GetString("InsufficientMemory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InternalSolraraArrayNumber() As String
            Get
                Return ResourceManager.GetString("InternalSolraraArrayNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InUse() As String
            Get
                Return ResourceManager.GetString("InUse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidAgeEntered() As String
            Get
                Return ResourceManager.GetString("InvalidAgeEntered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidAirDensity() As String
            Get
                Return ResourceManager.GetString("InvalidAirDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidNumber() As String
            Get
                Return ResourceManager.GetString("InvalidNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidRampSettings() As String
            Get
                Return ResourceManager.GetString("InvalidRampSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidShapeCoordinates() As String
            Get
                Return ResourceManager.GetString("InvalidShapeCoordinates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvalidSurfaceConnection() As String
            Get
                Return ResourceManager.GetString("InvalidSurfaceConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InvertSelection() As String
            Get
                Return ResourceManager.GetString("InvertSelection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IsAvailableOnTheWebSite() As String
            Get
                Return ResourceManager.GetString("IsAvailableOnTheWebSite", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Isometric() As String
            Get
                Return ResourceManager.GetString("Isometric", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IsUpToDate() As String
            Get
                Return ResourceManager.GetString("IsUpToDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Items() As String
            Get
                Return ResourceManager.GetString("Items", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ItemsAreLimitedTo100DifferentTypesFurtherEntriesWillBeIgnored() As String
            Get
                Return ResourceManager.GetString("ItemsAreLimitedTo100DifferentTypesFurtherEntriesWillBeIgnored", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Iterations() As String
            Get
                Return ResourceManager.GetString("Iterations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IterationsDescription() As String
            Get
                Return ResourceManager.GetString("IterationsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Kata() As String
            Get
                Return ResourceManager.GetString("Kata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KataCoolingPower() As String
            Get
                Return ResourceManager.GetString("KataCoolingPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Language() As String
            Get
                Return ResourceManager.GetString("Language", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LastSaved() As String
            Get
                Return ResourceManager.GetString("LastSaved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LatentHeat() As String
            Get
                Return ResourceManager.GetString("LatentHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LatentHeatFromHeatSources() As String
            Get
                Return ResourceManager.GetString("LatentHeatFromHeatSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LatentHeatFromHeatSourcesPerUnitLength() As String
            Get
                Return ResourceManager.GetString("LatentHeatFromHeatSourcesPerUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LatentHeatSources() As String
            Get
                Return ResourceManager.GetString("LatentHeatSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LatentSources() As String
            Get
                Return ResourceManager.GetString("LatentSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LayerDeletionIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("LayerDeletionIsNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LeaveZeroForDefault() As String
            Get
                Return ResourceManager.GetString("LeaveZeroForDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LengthFixed() As String
            Get
                Return ResourceManager.GetString("LengthFixed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LevelRange() As String
            Get
                Return ResourceManager.GetString("LevelRange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LevelRangeDescription() As String
            Get
                Return ResourceManager.GetString("LevelRangeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Lic() As String
            Get
                Return ResourceManager.GetString("Lic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property License() As String
            Get
                Return ResourceManager.GetString("License", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseAccessError() As String
            Get
                Return ResourceManager.GetString("LicenseAccessError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseExpired() As String
            Get
                Return ResourceManager.GetString("LicenseExpired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseFileCorrupted() As String
            Get
                Return ResourceManager.GetString("LicenseFileCorrupted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseHasBeenTransferredToAUSBKeyAndIsUnavailableForServerActivation() As String
            Get
                Return ResourceManager.GetString("LicenseHasBeenTransferredToAUSBKeyAndIsUnavailableForServerActivation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseListNotAvailableForNetworkLicenses() As String
            Get
                Return ResourceManager.GetString("LicenseListNotAvailableForNetworkLicenses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseTransferFailed() As String
            Get
                Return ResourceManager.GetString("LicenseTransferFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseTransferSuccessful() As String
            Get
                Return ResourceManager.GetString("LicenseTransferSuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicenseWillRemainInViewerMode() As String
            Get
                Return ResourceManager.GetString("LicenseWillRemainInViewerMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LicensingError() As String
            Get
                Return ResourceManager.GetString("LicensingError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LifetimeCostOfSelectedAirwaysAirflowMining() As String
            Get
                Return ResourceManager.GetString("LifetimeCostOfSelectedAirwaysAirflowMining", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LifetimeNetworkCostAirflowMining() As String
            Get
                Return ResourceManager.GetString("LifetimeNetworkCostAirflowMining", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataAction1_ThisFunctionSearchesAllAirwaysAndLimitsTextByOnlyDisplayingData() As String
            Get
                Return ResourceManager.GetString("LimitDataAction1_ThisFunctionSearchesAllAirwaysAndLimitsTextByOnlyDisplayingData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataAction2_OnOneAirwayBetweenJunctionsItWillOverwriteAnyExistingSHOWDATAOptions() As String
            Get
                Return ResourceManager.GetString("LimitDataAction2_OnOneAirwayBetweenJunctionsItWillOverwriteAnyExistingSHOWDATAOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataAction3_SetOnExistingAirways() As String
            Get
                Return ResourceManager.GetString("LimitDataAction3_SetOnExistingAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataDisplay() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataDisplay1_NoAirwaysHaveLimitedTextDisplaySetThereforeAllDataWillBeHidden() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay1_NoAirwaysHaveLimitedTextDisplaySetThereforeAllDataWillBeHidden", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataDisplay2_UseTheEDITToolButtonToSelectALWAYSSHOWDATAOr() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay2_UseTheEDITToolButtonToSelectALWAYSSHOWDATAOr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataDisplay3_UseTheTOOLSAIRWAYSLIMITTEXTFunctionToAutomatically() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay3_UseTheTOOLSAIRWAYSLIMITTEXTFunctionToAutomatically", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataDisplay4_SearchAllOrSelectedAirwaysForOpportunitiesToLimitData() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay4_SearchAllOrSelectedAirwaysForOpportunitiesToLimitData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDataDisplay5_DisplayToOneAirwayBetweenJunctions() As String
            Get
                Return ResourceManager.GetString("LimitDataDisplay5_DisplayToOneAirwayBetweenJunctions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LimitDisplayData() As String
            Get
                Return ResourceManager.GetString("LimitDisplayData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Linear1000() As String
            Get
                Return ResourceManager.GetString("Linear1000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinearDiesel() As String
            Get
                Return ResourceManager.GetString("LinearDiesel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinearHeat() As String
            Get
                Return ResourceManager.GetString("LinearHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinearLatent() As String
            Get
                Return ResourceManager.GetString("LinearLatent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinearMoisture() As String
            Get
                Return ResourceManager.GetString("LinearMoisture", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinearSHeatSources() As String
            Get
                Return ResourceManager.GetString("LinearSHeatSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinkedFile() As String
            Get
                Return ResourceManager.GetString("LinkedFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinkEstablishedTo() As String
            Get
                Return ResourceManager.GetString("LinkEstablishedTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LinkFailed() As String
            Get
                Return ResourceManager.GetString("LinkFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ListAll() As String
            Get
                Return ResourceManager.GetString("ListAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadingData() As String
            Get
                Return ResourceManager.GetString("LoadingData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadingSensors() As String
            Get
                Return ResourceManager.GetString("LoadingSensors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadPressureOnARegulator() As String
            Get
                Return ResourceManager.GetString("LoadPressureOnARegulator", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LocalLicenseDoesNotBelongToThisComputerIfYouBelieveThisIsAnErrorPleaseContactLicenseSolraraCom() As String
            Get
                Return ResourceManager.GetString("LocalLicenseDoesNotBelongToThisComputerIfYouBelieveThisIsAnErrorPleaseContactLicenseSolraraCom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Looped() As String
            Get
                Return ResourceManager.GetString("Looped", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoopedDuplicateAirways() As String
            Get
                Return ResourceManager.GetString("LoopedDuplicateAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoopedDuplicateAirwaysNotFound() As String
            Get
                Return ResourceManager.GetString("LoopedDuplicateAirwaysNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LooseEnds() As String
            Get
                Return ResourceManager.GetString("LooseEnds", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossFrictionLgth() As String
            Get
                Return ResourceManager.GetString("LossFrictionLgth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossOfPressureDueToAllFactors() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToAllFactors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossOfPressureDueToFriction() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToFriction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossOfPressureDueToFrictionPerUnitLength() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToFrictionPerUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossOfPressureDueToShock() As String
            Get
                Return ResourceManager.GetString("LossOfPressureDueToShock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossShock() As String
            Get
                Return ResourceManager.GetString("LossShock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossTotal() As String
            Get
                Return ResourceManager.GetString("LossTotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LossWallFriction() As String
            Get
                Return ResourceManager.GetString("LossWallFriction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LowPressure() As String
            Get
                Return ResourceManager.GetString("LowPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MainData() As String
            Get
                Return ResourceManager.GetString("MainData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaintenanceDateHasBeenAutomaticallyUpdated() As String
            Get
                Return ResourceManager.GetString("MaintenanceDateHasBeenAutomaticallyUpdated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaintenanceExpiry() As String
            Get
                Return ResourceManager.GetString("MaintenanceExpiry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MainWindow() As String
            Get
                Return ResourceManager.GetString("MainWindow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MakeSureThatOnlyTheRequiredReferenceContourLinesOrSolidsGraphicsAreShowingOnTheScreen() As String
            Get
                Return ResourceManager.GetString("MakeSureThatOnlyTheRequiredReferenceContourLinesOrSolidsGraphicsAreShowingOnTheScreen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MakeSureThatOnlyTheSurfaceReferenceContourLinesOrSolidsGraphicsAreShowingOnTheScreen() As String
            Get
                Return ResourceManager.GetString("MakeSureThatOnlyTheSurfaceReferenceContourLinesOrSolidsGraphicsAreShowingOnTheScreen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MakeSureYouHaveFTPAccessPermissions() As String
            Get
                Return ResourceManager.GetString("MakeSureYouHaveFTPAccessPermissions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mass() As String
            Get
                Return ResourceManager.GetString("Mass", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MassFlow() As String
            Get
                Return ResourceManager.GetString("MassFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MassFlowLimit() As String
            Get
                Return ResourceManager.GetString("MassFlowLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MassFlowLimitDescription() As String
            Get
                Return ResourceManager.GetString("MassFlowLimitDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MasterFile() As String
            Get
                Return ResourceManager.GetString("MasterFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MasterTemplateFileWasNotFoundAndCouldNotBeUpdated() As String
            Get
                Return ResourceManager.GetString("MasterTemplateFileWasNotFoundAndCouldNotBeUpdated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Match() As String
            Get
                Return ResourceManager.GetString("Match", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumAirwayNumbers() As String
            Get
                Return ResourceManager.GetString("MaximumAirwayNumbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumAirwayNumbersDescription() As String
            Get
                Return ResourceManager.GetString("MaximumAirwayNumbersDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumAirwaysExpectedIsSetTo100000() As String
            Get
                Return ResourceManager.GetString("MaximumAirwaysExpectedIsSetTo100000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumExpectedIsSetTo10000000() As String
            Get
                Return ResourceManager.GetString("MaximumExpectedIsSetTo10000000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumFrameRateActive() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateActive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumFrameRateActiveDescription() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateActiveDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumFrameRateInActive() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateInActive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumFrameRateInActiveDescription() As String
            Get
                Return ResourceManager.GetString("MaximumFrameRateInActiveDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumHeatInput() As String
            Get
                Return ResourceManager.GetString("MaximumHeatInput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumHeatInputDescription() As String
            Get
                Return ResourceManager.GetString("MaximumHeatInputDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumSimulationPressure() As String
            Get
                Return ResourceManager.GetString("MaximumSimulationPressure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumSimulationPressureDescription() As String
            Get
                Return ResourceManager.GetString("MaximumSimulationPressureDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaximumTempError() As String
            Get
                Return ResourceManager.GetString("MaximumTempError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaxRefElements() As String
            Get
                Return ResourceManager.GetString("MaxRefElements", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MaxRefElementsDescription() As String
            Get
                Return ResourceManager.GetString("MaxRefElementsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Measured() As String
            Get
                Return ResourceManager.GetString("Measured", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Merge() As String
            Get
                Return ResourceManager.GetString("Merge", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Merged() As String
            Get
                Return ResourceManager.GetString("Merged", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MergeFile() As String
            Get
                Return ResourceManager.GetString("MergeFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MergeWithExistingFile() As String
            Get
                Return ResourceManager.GetString("MergeWithExistingFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Merging() As String
            Get
                Return ResourceManager.GetString("Merging", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeshingFailedCheckForDiscreteLoops() As String
            Get
                Return ResourceManager.GetString("MeshingFailedCheckForDiscreteLoops", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeshSurface() As String
            Get
                Return ResourceManager.GetString("MeshSurface", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeshSurfaceDescription() As String
            Get
                Return ResourceManager.GetString("MeshSurfaceDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MidEntry() As String
            Get
                Return ResourceManager.GetString("MidEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MidExit() As String
            Get
                Return ResourceManager.GetString("MidExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MineCapitalSavings() As String
            Get
                Return ResourceManager.GetString("MineCapitalSavings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MineLife() As String
            Get
                Return ResourceManager.GetString("MineLife", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MineLifeDescription() As String
            Get
                Return ResourceManager.GetString("MineLifeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MinePowerCost() As String
            Get
                Return ResourceManager.GetString("MinePowerCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MinePowerCostDescription() As String
            Get
                Return ResourceManager.GetString("MinePowerCostDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MinimumRecommendedAirwaysIs1000() As String
            Get
                Return ResourceManager.GetString("MinimumRecommendedAirwaysIs1000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MinimumRecommendedElementsIs10000() As String
            Get
                Return ResourceManager.GetString("MinimumRecommendedElementsIs10000", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MiningCapitalCost() As String
            Get
                Return ResourceManager.GetString("MiningCapitalCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MiningCost() As String
            Get
                Return ResourceManager.GetString("MiningCost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModelCoordinates() As String
            Get
                Return ResourceManager.GetString("ModelCoordinates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModelMayBeTooBigToFitAllOnScreenEnsureCoordinateSystemIsInTheSameRegionSolraraVisualWillDisplayOnlyPartOfTheNetwork() As String
            Get
                Return ResourceManager.GetString("ModelMayBeTooBigToFitAllOnScreenEnsureCoordinateSystemIsInTheSameRegionSolraraVisualWillD" & _
                        "isplayOnlyPartOfTheNetwork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModelSizeExceedsLicenseLimitations() As String
            Get
                Return ResourceManager.GetString("ModelSizeExceedsLicenseLimitations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Modify() As String
            Get
                Return ResourceManager.GetString("Modify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistAirTotalHeatContent() As String
            Get
                Return ResourceManager.GetString("MoistAirTotalHeatContent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureAdded() As String
            Get
                Return ResourceManager.GetString("MoistureAdded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureAirwaySurfaces() As String
            Get
                Return ResourceManager.GetString("MoistureAirwaySurfaces", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureCondensate() As String
            Get
                Return ResourceManager.GetString("MoistureCondensate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureContent() As String
            Get
                Return ResourceManager.GetString("MoistureContent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureContentInlet() As String
            Get
                Return ResourceManager.GetString("MoistureContentInlet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MOISTUREEXHAUSTED() As String
            Get
                Return ResourceManager.GetString("MOISTUREEXHAUSTED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureFlow() As String
            Get
                Return ResourceManager.GetString("MoistureFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureHumidity() As String
            Get
                Return ResourceManager.GetString("MoistureHumidity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureHumidityExit() As String
            Get
                Return ResourceManager.GetString("MoistureHumidityExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureInputAsLatent() As String
            Get
                Return ResourceManager.GetString("MoistureInputAsLatent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureLinearSources() As String
            Get
                Return ResourceManager.GetString("MoistureLinearSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoisturePointSources() As String
            Get
                Return ResourceManager.GetString("MoisturePointSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoistureUnitLength() As String
            Get
                Return ResourceManager.GetString("MoistureUnitLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoreThanOneAirwayMustBeSelected() As String
            Get
                Return ResourceManager.GetString("MoreThanOneAirwayMustBeSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MotorEfficiencyLosses() As String
            Get
                Return ResourceManager.GetString("MotorEfficiencyLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MotorPower() As String
            Get
                Return ResourceManager.GetString("MotorPower", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
