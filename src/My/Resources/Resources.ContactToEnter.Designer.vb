Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ContactMailtoAdminSolraraComOrVisitHttpWwwSolraraCom() As String
            Get
                Return ResourceManager.GetString("ContactMailtoAdminSolraraComOrVisitHttpWwwSolraraCom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantAmount() As String
            Get
                Return ResourceManager.GetString("ContaminantAmount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantAmountDescription() As String
            Get
                Return ResourceManager.GetString("ContaminantAmountDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantProgress() As String
            Get
                Return ResourceManager.GetString("ContaminantProgress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Contaminants() As String
            Get
                Return ResourceManager.GetString("Contaminants", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantSimulatedConcentration() As String
            Get
                Return ResourceManager.GetString("ContaminantSimulatedConcentration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantSourceNotFound() As String
            Get
                Return ResourceManager.GetString("ContaminantSourceNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantSourcing() As String
            Get
                Return ResourceManager.GetString("ContaminantSourcing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantSourcingConcentration() As String
            Get
                Return ResourceManager.GetString("ContaminantSourcingConcentration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantSourcingPortion() As String
            Get
                Return ResourceManager.GetString("ContaminantSourcingPortion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantSpreadTime() As String
            Get
                Return ResourceManager.GetString("ContaminantSpreadTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantUnit() As String
            Get
                Return ResourceManager.GetString("ContaminantUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContaminantUnitDescription() As String
            Get
                Return ResourceManager.GetString("ContaminantUnitDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContinueSimulation() As String
            Get
                Return ResourceManager.GetString("ContinueSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConvertTo3D() As String
            Get
                Return ResourceManager.GetString("ConvertTo3D", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoolingACPM() As String
            Get
                Return ResourceManager.GetString("CoolingACPM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoolingTWL() As String
            Get
                Return ResourceManager.GetString("CoolingTWL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateCentreEasting() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreEasting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateCentreEastingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreEastingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateCentreElevation() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreElevation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateCentreElevationDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreElevationDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateCentreNorthing() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreNorthing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateCentreNorthingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateCentreNorthingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateRangeEasting() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeEasting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateRangeEastingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeEastingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateRangeElevation() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeElevation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateRangeElevationDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeElevationDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateRangeNorthing() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeNorthing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoordinateRangeNorthingDescription() As String
            Get
                Return ResourceManager.GetString("CoordinateRangeNorthingDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Coordinates() As String
            Get
                Return ResourceManager.GetString("Coordinates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Coords() As String
            Get
                Return ResourceManager.GetString("Coords", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CopyProblem() As String
            Get
                Return ResourceManager.GetString("CopyProblem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CopyrightCSolraraSoftware2009() As String
            Get
                Return ResourceManager.GetString("CopyrightCSolraraSoftware2009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CopyrightSolrara2009() As String
            Get
                Return ResourceManager.GetString("CopyrightSolrara2009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CorruptedFile() As String
            Get
                Return ResourceManager.GetString("CorruptedFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cost() As String
            Get
                Return ResourceManager.GetString("Cost", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostFanPower() As String
            Get
                Return ResourceManager.GetString("CostFanPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostFanPowerDescription() As String
            Get
                Return ResourceManager.GetString("CostFanPowerDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerAreaHoriz() As String
            Get
                Return ResourceManager.GetString("CostPerAreaHoriz", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerAreaHorizDescription() As String
            Get
                Return ResourceManager.GetString("CostPerAreaHorizDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerAreaShaft() As String
            Get
                Return ResourceManager.GetString("CostPerAreaShaft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerAreaShaftDescription() As String
            Get
                Return ResourceManager.GetString("CostPerAreaShaftDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerAreaVert() As String
            Get
                Return ResourceManager.GetString("CostPerAreaVert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerAreaVertDescription() As String
            Get
                Return ResourceManager.GetString("CostPerAreaVertDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerMetreHoriz() As String
            Get
                Return ResourceManager.GetString("CostPerMetreHoriz", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerMetreHorizDescription() As String
            Get
                Return ResourceManager.GetString("CostPerMetreHorizDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerMetreShaft() As String
            Get
                Return ResourceManager.GetString("CostPerMetreShaft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerMetreShaftDescription() As String
            Get
                Return ResourceManager.GetString("CostPerMetreShaftDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerMetreVert() As String
            Get
                Return ResourceManager.GetString("CostPerMetreVert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostPerMetreVertDescription() As String
            Get
                Return ResourceManager.GetString("CostPerMetreVertDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CostREV() As String
            Get
                Return ResourceManager.GetString("CostREV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotAccessEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwSolraraComRegistrationRegistrationFormAspx() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwVent" & _
                        "simComRegistrationRegistrationFormAspx", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotAccessTheEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwSolraraComRegistrationRegistrationFormAspx() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessTheEvaluationWebPagePleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwV" & _
                        "entsimComRegistrationRegistrationFormAspx", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotAccessUpdateFile() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessUpdateFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotAccessUpdateFileYouMayNotHaveFTPAccessOrPermissionPleaseEnterTheHTTPAccessMethodOrEnterTheFollowingLinkIntoYourBrowserHttpWwwSolraraComFilesVvsetupExe() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessUpdateFileYouMayNotHaveFTPAccessOrPermissionPleaseEnterTheHTTPAccessM" & _
                        "ethodOrEnterTheFollowingLinkIntoYourBrowserHttpWwwSolraraComFilesVvsetupExe", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotAccessWebPage() As String
            Get
                Return ResourceManager.GetString("CouldNotAccessWebPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotFindMasterTemplateLink() As String
            Get
                Return ResourceManager.GetString("CouldNotFindMasterTemplateLink", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotGatherAnyInformation() As String
            Get
                Return ResourceManager.GetString("CouldNotGatherAnyInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotLocateTheDirectXDiagnosticProgram() As String
            Get
                Return ResourceManager.GetString("CouldNotLocateTheDirectXDiagnosticProgram", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CouldNotSavePictureAtThisFileLocation() As String
            Get
                Return ResourceManager.GetString("CouldNotSavePictureAtThisFileLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CoundNotStartUpdateFile() As String
            Get
                Return ResourceManager.GetString("CoundNotStartUpdateFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CriticalMemoryShortage() As String
            Get
                Return ResourceManager.GetString("CriticalMemoryShortage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Currency() As String
            Get
                Return ResourceManager.GetString("Currency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrencyDescription() As String
            Get
                Return ResourceManager.GetString("CurrencyDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentCloneApplySettings() As String
            Get
                Return ResourceManager.GetString("CurrentCloneApplySettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentDisplayMode() As String
            Get
                Return ResourceManager.GetString("CurrentDisplayMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentLifeTimeCostForSize() As String
            Get
                Return ResourceManager.GetString("CurrentLifeTimeCostForSize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentQuickViewRemoved() As String
            Get
                Return ResourceManager.GetString("CurrentQuickViewRemoved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentSixe() As String
            Get
                Return ResourceManager.GetString("CurrentSixe", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentYear() As String
            Get
                Return ResourceManager.GetString("CurrentYear", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurrentYearDescription() As String
            Get
                Return ResourceManager.GetString("CurrentYearDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CurveDensity() As String
            Get
                Return ResourceManager.GetString("CurveDensity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomIconsAreNotSupportedOnThisTypeOfGraphicsCard() As String
            Get
                Return ResourceManager.GetString("CustomIconsAreNotSupportedOnThisTypeOfGraphicsCard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomResistanceDisplayThreshhold() As String
            Get
                Return ResourceManager.GetString("CustomResistanceDisplayThreshhold", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomResistanceDisplayThreshholdDescription() As String
            Get
                Return ResourceManager.GetString("CustomResistanceDisplayThreshholdDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property D() As String
            Get
                Return ResourceManager.GetString("D", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseConnectionInvalid() As String
            Get
                Return ResourceManager.GetString("DatabaseConnectionInvalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseNameInvalid() As String
            Get
                Return ResourceManager.GetString("DatabaseNameInvalid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataDisplay() As String
            Get
                Return ResourceManager.GetString("DataDisplay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataEntryError() As String
            Get
                Return ResourceManager.GetString("DataEntryError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataExceedsMaximumNumberOfNodes() As String
            Get
                Return ResourceManager.GetString("DataExceedsMaximumNumberOfNodes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataShow() As String
            Get
                Return ResourceManager.GetString("DataShow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Days() As String
            Get
                Return ResourceManager.GetString("Days", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DBTemp() As String
            Get
                Return ResourceManager.GetString("DBTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property defAirType() As String
            Get
                Return ResourceManager.GetString("defAirType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property defAirTypeCatagory() As String
            Get
                Return ResourceManager.GetString("defAirTypeCatagory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property defAirwayElevation() As String
            Get
                Return ResourceManager.GetString("defAirwayElevation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DefaulsSaveFailed() As String
            Get
                Return ResourceManager.GetString("DefaulsSaveFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DefaultRock() As String
            Get
                Return ResourceManager.GetString("DefaultRock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Defaults2() As String
            Get
                Return ResourceManager.GetString("Defaults2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DefaultsSavedSuccessfully() As String
            Get
                Return ResourceManager.GetString("DefaultsSavedSuccessfully", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property defLevels() As String
            Get
                Return ResourceManager.GetString("defLevels", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Degrees() As String
            Get
                Return ResourceManager.GetString("Degrees", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DegreesInAirwayNode() As String
            Get
                Return ResourceManager.GetString("DegreesInAirwayNode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DegreesTurnClockwiseVeDegreesTurnCounterclockwise() As String
            Get
                Return ResourceManager.GetString("DegreesTurnClockwiseVeDegreesTurnCounterclockwise", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Deleted() As String
            Get
                Return ResourceManager.GetString("Deleted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteDuplicates() As String
            Get
                Return ResourceManager.GetString("DeleteDuplicates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteNewer() As String
            Get
                Return ResourceManager.GetString("DeleteNewer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteOlder() As String
            Get
                Return ResourceManager.GetString("DeleteOlder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteRows() As String
            Get
                Return ResourceManager.GetString("DeleteRows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteView() As String
            Get
                Return ResourceManager.GetString("DeleteView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteViewName() As String
            Get
                Return ResourceManager.GetString("DeleteViewName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletionOfAirTypeIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfAirTypeIsNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletionOfLayerIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfLayerIsNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletionOfTheStopResistanceIsNotPermitted() As String
            Get
                Return ResourceManager.GetString("DeletionOfTheStopResistanceIsNotPermitted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEMO_ADVANCED() As String
            Get
                Return ResourceManager.GetString("DEMO_ADVANCED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEMO_STANDARD() As String
            Get
                Return ResourceManager.GetString("DEMO_STANDARD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DensityExit() As String
            Get
                Return ResourceManager.GetString("DensityExit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DetectedAirwaysThatReverseOnThemselvesWouldYouLikeToDeleteOneOfTheDuplicateAirways() As String
            Get
                Return ResourceManager.GetString("DetectedAirwaysThatReverseOnThemselvesWouldYouLikeToDeleteOneOfTheDuplicateAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DidNotLoadExitingFileLoadRoutine() As String
            Get
                Return ResourceManager.GetString("DidNotLoadExitingFileLoadRoutine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Diesel() As String
            Get
                Return ResourceManager.GetString("Diesel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselDPM() As String
            Get
                Return ResourceManager.GetString("DieselDPM", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselEmission() As String
            Get
                Return ResourceManager.GetString("DieselEmission", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselLinearHeat() As String
            Get
                Return ResourceManager.GetString("DieselLinearHeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselLinearSources() As String
            Get
                Return ResourceManager.GetString("DieselLinearSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselParticleEmmisions() As String
            Get
                Return ResourceManager.GetString("DieselParticleEmmisions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselParticleEmmisionsDescription() As String
            Get
                Return ResourceManager.GetString("DieselParticleEmmisionsDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselParticulateConcentration() As String
            Get
                Return ResourceManager.GetString("DieselParticulateConcentration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselParticulateEmmision() As String
            Get
                Return ResourceManager.GetString("DieselParticulateEmmision", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselPower() As String
            Get
                Return ResourceManager.GetString("DieselPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DieselSources() As String
            Get
                Return ResourceManager.GetString("DieselSources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DifferenceInPressureComparedToSurface() As String
            Get
                Return ResourceManager.GetString("DifferenceInPressureComparedToSurface", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DirectXGraphicsHardwareAppearsToBeIncompatible() As String
            Get
                Return ResourceManager.GetString("DirectXGraphicsHardwareAppearsToBeIncompatible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DischargeArea() As String
            Get
                Return ResourceManager.GetString("DischargeArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DischargeDiameter() As String
            Get
                Return ResourceManager.GetString("DischargeDiameter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Discounted() As String
            Get
                Return ResourceManager.GetString("Discounted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Done() As String
            Get
                Return ResourceManager.GetString("Done", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoNotRemindMeAgain() As String
            Get
                Return ResourceManager.GetString("DoNotRemindMeAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoubleClickListedAirwaysToSeeOptimisationRecommendations() As String
            Get
                Return ResourceManager.GetString("DoubleClickListedAirwaysToSeeOptimisationRecommendations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoubleClickRowToEdit() As String
            Get
                Return ResourceManager.GetString("DoubleClickRowToEdit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadingUpdateFile() As String
            Get
                Return ResourceManager.GetString("DownloadingUpdateFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadNewVersion() As String
            Get
                Return ResourceManager.GetString("DownloadNewVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DownloadOldVersion() As String
            Get
                Return ResourceManager.GetString("DownloadOldVersion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouStillWantToEstimateRecirculationAmountsForEach() As String
            Get
                Return ResourceManager.GetString("DoYouStillWantToEstimateRecirculationAmountsForEach", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouStillWantToUpdateTheMasterFile() As String
            Get
                Return ResourceManager.GetString("DoYouStillWantToUpdateTheMasterFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouWantToContinueLoadingsFile() As String
            Get
                Return ResourceManager.GetString("DoYouWantToContinueLoadingsFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouWantToSaveChanges() As String
            Get
                Return ResourceManager.GetString("DoYouWantToSaveChanges", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouWantSolraraToTryAndDoThisNow() As String
            Get
                Return ResourceManager.GetString("DoYouWantSolraraToTryAndDoThisNow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouWantSolraraVisualToAutomaticallyAdjustTheSurfaceSettingToTheModelElevation() As String
            Get
                Return ResourceManager.GetString("DoYouWantSolraraVisualToAutomaticallyAdjustTheSurfaceSettingToTheModelElevation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DoYouWishToProceed() As String
            Get
                Return ResourceManager.GetString("DoYouWishToProceed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DrawInitialRampDirection() As String
            Get
                Return ResourceManager.GetString("DrawInitialRampDirection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Drive() As String
            Get
                Return ResourceManager.GetString("Drive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DriverInformation() As String
            Get
                Return ResourceManager.GetString("DriverInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DryBulbTemperature() As String
            Get
                Return ResourceManager.GetString("DryBulbTemperature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuplicateAirways() As String
            Get
                Return ResourceManager.GetString("DuplicateAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuplicateAirwaysExistWouldYouLikeToDeleteTheDuplicateAirways() As String
            Get
                Return ResourceManager.GetString("DuplicateAirwaysExistWouldYouLikeToDeleteTheDuplicateAirways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuplicateAirwaysNotFound() As String
            Get
                Return ResourceManager.GetString("DuplicateAirwaysNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuplicatesElementsFound() As String
            Get
                Return ResourceManager.GetString("DuplicatesElementsFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DuplicateViewName() As String
            Get
                Return ResourceManager.GetString("DuplicateViewName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DXFImport() As String
            Get
                Return ResourceManager.GetString("DXFImport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DXFImportLevel() As String
            Get
                Return ResourceManager.GetString("DXFImportLevel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantExpAmount() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExpAmount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantExpAmountDescription() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExpAmountDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantExplosiveFillFactor() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExplosiveFillFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantExplosiveFillFactorDescription() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantExplosiveFillFactorDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantSimulation() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantThreshHold() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantThreshHold", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicContaminantThreshHoldDescription() As String
            Get
                Return ResourceManager.GetString("DynamicContaminantThreshHoldDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicDispersionRate() As String
            Get
                Return ResourceManager.GetString("DynamicDispersionRate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicDispersionRateDescription() As String
            Get
                Return ResourceManager.GetString("DynamicDispersionRateDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicSimTime() As String
            Get
                Return ResourceManager.GetString("DynamicSimTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicSimTimeDescription() As String
            Get
                Return ResourceManager.GetString("DynamicSimTimeDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicUpdateStep() As String
            Get
                Return ResourceManager.GetString("DynamicUpdateStep", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DynamicUpdateStepDescription() As String
            Get
                Return ResourceManager.GetString("DynamicUpdateStepDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property E() As String
            Get
                Return ResourceManager.GetString("E", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Easting() As String
            Get
                Return ResourceManager.GetString("Easting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EastingOrientation() As String
            Get
                Return ResourceManager.GetString("EastingOrientation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EastingOrientationDescription() As String
            Get
                Return ResourceManager.GetString("EastingOrientationDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EditImage() As String
            Get
                Return ResourceManager.GetString("EditImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EditName() As String
            Get
                Return ResourceManager.GetString("EditName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EducationalLicensesCannotBeReleased() As String
            Get
                Return ResourceManager.GetString("EducationalLicensesCannotBeReleased", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EducationalUseOnly() As String
            Get
                Return ResourceManager.GetString("EducationalUseOnly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EFF() As String
            Get
                Return ResourceManager.GetString("EFF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EffectiveTemperature() As String
            Get
                Return ResourceManager.GetString("EffectiveTemperature", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ElectricalInput() As String
            Get
                Return ResourceManager.GetString("ElectricalInput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ElectricalPowerIntoVentSystem() As String
            Get
                Return ResourceManager.GetString("ElectricalPowerIntoVentSystem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Elevation() As String
            Get
                Return ResourceManager.GetString("Elevation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ElevationOrientation() As String
            Get
                Return ResourceManager.GetString("ElevationOrientation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ElevationOrientationDescription() As String
            Get
                Return ResourceManager.GetString("ElevationOrientationDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ElevationWarning() As String
            Get
                Return ResourceManager.GetString("ElevationWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EndingSimulation() As String
            Get
                Return ResourceManager.GetString("EndingSimulation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Energy() As String
            Get
                Return ResourceManager.GetString("Energy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnergyFlow() As String
            Get
                Return ResourceManager.GetString("EnergyFlow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnergyFlowOfEnthalpy() As String
            Get
                Return ResourceManager.GetString("EnergyFlowOfEnthalpy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnergyFlowOfEnthalpyOutlet() As String
            Get
                Return ResourceManager.GetString("EnergyFlowOfEnthalpyOutlet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnergyLosses() As String
            Get
                Return ResourceManager.GetString("EnergyLosses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnergySummary() As String
            Get
                Return ResourceManager.GetString("EnergySummary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnginePower() As String
            Get
                Return ResourceManager.GetString("EnginePower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterAge() As String
            Get
                Return ResourceManager.GetString("EnterAge", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterAllOrPartOfTheHeatSourceName() As String
            Get
                Return ResourceManager.GetString("EnterAllOrPartOfTheHeatSourceName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterANameForYourSavedView() As String
            Get
                Return ResourceManager.GetString("EnterANameForYourSavedView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterAngleOfRotation() As String
            Get
                Return ResourceManager.GetString("EnterAngleOfRotation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterAPrefixForNames() As String
            Get
                Return ResourceManager.GetString("EnterAPrefixForNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterCopyLocationOrOffsetCoords() As String
            Get
                Return ResourceManager.GetString("EnterCopyLocationOrOffsetCoords", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterGradient() As String
            Get
                Return ResourceManager.GetString("EnterGradient", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterGradientInDegreesEg125() As String
            Get
                Return ResourceManager.GetString("EnterGradientInDegreesEg125", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterImageName() As String
            Get
                Return ResourceManager.GetString("EnterImageName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnteringApplyMode() As String
            Get
                Return ResourceManager.GetString("EnteringApplyMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterMoveLocationOrOffsetCoords() As String
            Get
                Return ResourceManager.GetString("EnterMoveLocationOrOffsetCoords", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterNewAirwayCoordinates() As String
            Get
                Return ResourceManager.GetString("EnterNewAirwayCoordinates", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterNewName() As String
            Get
                Return ResourceManager.GetString("EnterNewName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterScalingFactor001100() As String
            Get
                Return ResourceManager.GetString("EnterScalingFactor001100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterSearchDistanceEllipse() As String
            Get
                Return ResourceManager.GetString("EnterSearchDistanceEllipse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterSearchTextForNotesLeaveBlankToFindAllNotes() As String
            Get
                Return ResourceManager.GetString("EnterSearchTextForNotesLeaveBlankToFindAllNotes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTextForTitleInformation() As String
            Get
                Return ResourceManager.GetString("EnterTextForTitleInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EnterTheAirwayArrayNumber() As String
            Get
                Return ResourceManager.GetString("EnterTheAirwayArrayNumber", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
