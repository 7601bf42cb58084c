Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized string similar to Multiple fan or fix Attributes have been selected for changes.
        '''</summary>
        Friend ReadOnly Property MultipleFanOrFixAttributesHaveBeenSelectedForChanges() As String
            Get
                Return ResourceManager.GetString("MultipleFanOrFixAttributesHaveBeenSelectedForChanges", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Multiple loading of this type of file is not allowed.
        '''</summary>
        Friend ReadOnly Property MultipleLoadingOfThisTypeOfFileIsNotAllowed() As String
            Get
                Return ResourceManager.GetString("MultipleLoadingOfThisTypeOfFileIsNotAllowed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Multiple pathways detected, could not create a linear sequence of airways.
        '''</summary>
        Friend ReadOnly Property MultiplePathwaysDetectedCouldNotCreateALinearSequenceOfAirways() As String
            Get
                Return ResourceManager.GetString("MultiplePathwaysDetectedCouldNotCreateALinearSequenceOfAirways", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to N.
        '''</summary>
        Friend ReadOnly Property N() As String
            Get
                Return ResourceManager.GetString("N", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Natural Ventilation.
        '''</summary>
        Friend ReadOnly Property NaturalVentilation() As String
            Get
                Return ResourceManager.GetString("NaturalVentilation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Natural Ventilation Pressure.
        '''</summary>
        Friend ReadOnly Property NaturalVentilationPressure() As String
            Get
                Return ResourceManager.GetString("NaturalVentilationPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network airflow convergence error.
        '''</summary>
        Friend ReadOnly Property NetworkAirflowConvergenceError() As String
            Get
                Return ResourceManager.GetString("NetworkAirflowConvergenceError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network Condensation.
        '''</summary>
        Friend ReadOnly Property NetworkCondensation() As String
            Get
                Return ResourceManager.GetString("NetworkCondensation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network licenses cannot be modified.
        '''</summary>
        Friend ReadOnly Property NetworkLicensesCannotBeModified() As String
            Get
                Return ResourceManager.GetString("NetworkLicensesCannotBeModified", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network must be balanced before this tool can be used.
        '''</summary>
        Friend ReadOnly Property NetworkMustBeBalancedBeforeThisToolCanBeUsed() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeBalancedBeforeThisToolCanBeUsed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network must be fully balanced before gas simulation can work.
        '''</summary>
        Friend ReadOnly Property NetworkMustBeFullyBalancedBeforeGasSimulationCanWork() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeFullyBalancedBeforeGasSimulationCanWork", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network must be fully balanced before heat simulation is permitted.
        '''</summary>
        Friend ReadOnly Property NetworkMustBeFullyBalancedBeforeHeatSimulationIsPermitted() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeFullyBalancedBeforeHeatSimulationIsPermitted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network must be successfully balanced before Smoke simulation can work.
        '''</summary>
        Friend ReadOnly Property NetworkMustBeSuccessfullyBalancedBeforeSmokeSimulationCanWork() As String
            Get
                Return ResourceManager.GetString("NetworkMustBeSuccessfullyBalancedBeforeSmokeSimulationCanWork", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network problems.
        '''</summary>
        Friend ReadOnly Property NetworkProblems() As String
            Get
                Return ResourceManager.GetString("NetworkProblems", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network total Airflow vs Selected Airway size.
        '''</summary>
        Friend ReadOnly Property NetworkTotalAirflowVsSelectedAirwaySize() As String
            Get
                Return ResourceManager.GetString("NetworkTotalAirflowVsSelectedAirwaySize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network warnings detected.
        '''</summary>
        Friend ReadOnly Property NetworkWarningsDetected() As String
            Get
                Return ResourceManager.GetString("NetworkWarningsDetected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Coordinates.
        '''</summary>
        Friend ReadOnly Property NewCoordinates() As String
            Get
                Return ResourceManager.GetString("NewCoordinates", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New heat Input.
        '''</summary>
        Friend ReadOnly Property NewHeatInput() As String
            Get
                Return ResourceManager.GetString("NewHeatInput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Items.
        '''</summary>
        Friend ReadOnly Property NewItems() As String
            Get
                Return ResourceManager.GetString("NewItems", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Latent Heat.
        '''</summary>
        Friend ReadOnly Property NewLatentHeat() As String
            Get
                Return ResourceManager.GetString("NewLatentHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Latent Heat (L).
        '''</summary>
        Friend ReadOnly Property NewLatentHeatL() As String
            Get
                Return ResourceManager.GetString("NewLatentHeatL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New password settings will be applied when the file is saved.
        '''</summary>
        Friend ReadOnly Property NewPasswordSettingsWillBeAppliedWhenTheFileIsSaved() As String
            Get
                Return ResourceManager.GetString("NewPasswordSettingsWillBeAppliedWhenTheFileIsSaved", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Quick View Point saved.
        '''</summary>
        Friend ReadOnly Property NewQuickViewPointSaved() As String
            Get
                Return ResourceManager.GetString("NewQuickViewPointSaved", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New sensible Heat.
        '''</summary>
        Friend ReadOnly Property NewSensibleHeat() As String
            Get
                Return ResourceManager.GetString("NewSensibleHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Sensible Heat (L).
        '''</summary>
        Friend ReadOnly Property NewSensibleHeatL() As String
            Get
                Return ResourceManager.GetString("NewSensibleHeatL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Total Heat (L).
        '''</summary>
        Friend ReadOnly Property NewTotalHeatL() As String
            Get
                Return ResourceManager.GetString("NewTotalHeatL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to New Version.
        '''</summary>
        Friend ReadOnly Property NewVersion() As String
            Get
                Return ResourceManager.GetString("NewVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No.
        '''</summary>
        Friend ReadOnly Property No() As String
            Get
                Return ResourceManager.GetString("No", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No absorbed power.
        '''</summary>
        Friend ReadOnly Property NoAbsorbedPower() As String
            Get
                Return ResourceManager.GetString("NoAbsorbedPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Absorbed powers have been entered.
        '''</summary>
        Friend ReadOnly Property NoAbsorbedPowersHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoAbsorbedPowersHaveBeenEntered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Airway has been cloned, clone an airway before applying selected attributes.
        '''</summary>
        Friend ReadOnly Property NoAirwayHasBeenClonedCloneAnAirwayBeforeApplyingSelectedAttributes() As String
            Get
                Return ResourceManager.GetString("NoAirwayHasBeenClonedCloneAnAirwayBeforeApplyingSelectedAttributes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No airways found in vnet file.
        '''</summary>
        Friend ReadOnly Property NoAirwaysFoundInVNETFile() As String
            Get
                Return ResourceManager.GetString("NoAirwaysFoundInVNETFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No airways have been selected for financial Analysis.
        '''</summary>
        Friend ReadOnly Property NoAirwaysHaveBeenSelectedForFinancialAnalysis() As String
            Get
                Return ResourceManager.GetString("NoAirwaysHaveBeenSelectedForFinancialAnalysis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Airways selected.
        '''</summary>
        Friend ReadOnly Property NoAirwaysSelected() As String
            Get
                Return ResourceManager.GetString("NoAirwaysSelected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No &apos;Apply Clone Options&apos; are currently set.
        '''</summary>
        Friend ReadOnly Property NoApplyCloneOptionsAreCurrentlySet() As String
            Get
                Return ResourceManager.GetString("NoApplyCloneOptionsAreCurrentlySet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No authorised access.
        '''</summary>
        Friend ReadOnly Property NoAuthorisedAccess() As String
            Get
                Return ResourceManager.GetString("NoAuthorisedAccess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No available spare fan spots.
        '''</summary>
        Friend ReadOnly Property NoAvailableSpareFanSpots() As String
            Get
                Return ResourceManager.GetString("NoAvailableSpareFanSpots", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Contamination sources have been placed.
        '''</summary>
        Friend ReadOnly Property NoContaminationSourcesHaveBeenPlaced() As String
            Get
                Return ResourceManager.GetString("NoContaminationSourcesHaveBeenPlaced", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Copy airways exist.
        '''</summary>
        Friend ReadOnly Property NoCopyAirwaysExist() As String
            Get
                Return ResourceManager.GetString("NoCopyAirwaysExist", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No data to simulate.
        '''</summary>
        Friend ReadOnly Property NoDataToSimulate() As String
            Get
                Return ResourceManager.GetString("NoDataToSimulate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Node Error.
        '''</summary>
        Friend ReadOnly Property NodeError() As String
            Get
                Return ResourceManager.GetString("NodeError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Node Meshing Error - too many nodes joining into one common node. Checking there are not too many surface entries and exits.
        '''</summary>
        Friend ReadOnly Property NodeMeshingErrorTooManyNodesJoiningIntoOneCommonNodeCheckingThereAreNotTooManySurfaceEntriesAndExits() As String
            Get
                Return ResourceManager.GetString("NodeMeshingErrorTooManyNodesJoiningIntoOneCommonNodeCheckingThereAreNotTooManySurface" & _ 
                        "EntriesAndExits", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Node Name - Entry.
        '''</summary>
        Friend ReadOnly Property NodeNameEntry() As String
            Get
                Return ResourceManager.GetString("NodeNameEntry", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Node Name - Exit.
        '''</summary>
        Friend ReadOnly Property NodeNameExit() As String
            Get
                Return ResourceManager.GetString("NodeNameExit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Node Name not found.
        '''</summary>
        Friend ReadOnly Property NodeNameNotFound() As String
            Get
                Return ResourceManager.GetString("NodeNameNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Nodes.
        '''</summary>
        Friend ReadOnly Property Nodes() As String
            Get
                Return ResourceManager.GetString("Nodes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No duplicates found.
        '''</summary>
        Friend ReadOnly Property NoDuplicatesFound() As String
            Get
                Return ResourceManager.GetString("NoDuplicatesFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Ethernet connection.
        '''</summary>
        Friend ReadOnly Property NoEthernetConnection() As String
            Get
                Return ResourceManager.GetString("NoEthernetConnection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Fan Curve available.
        '''</summary>
        Friend ReadOnly Property NoFanCurveAvailable() As String
            Get
                Return ResourceManager.GetString("NoFanCurveAvailable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No fan diameter or area.
        '''</summary>
        Friend ReadOnly Property NoFanDiameterOrArea() As String
            Get
                Return ResourceManager.GetString("NoFanDiameterOrArea", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No fan Discharge.
        '''</summary>
        Friend ReadOnly Property NoFanDischarge() As String
            Get
                Return ResourceManager.GetString("NoFanDischarge", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Fans available.
        '''</summary>
        Friend ReadOnly Property NoFansAvailable() As String
            Get
                Return ResourceManager.GetString("NoFansAvailable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Fans switched off.
        '''</summary>
        Friend ReadOnly Property NoFansSwitchedOff() As String
            Get
                Return ResourceManager.GetString("NoFansSwitchedOff", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No find selection made.
        '''</summary>
        Friend ReadOnly Property NoFindSelectionMade() As String
            Get
                Return ResourceManager.GetString("NoFindSelectionMade", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Gas sources have been placed.
        '''</summary>
        Friend ReadOnly Property NoGasSourcesHaveBeenPlaced() As String
            Get
                Return ResourceManager.GetString("NoGasSourcesHaveBeenPlaced", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No licenses were found.
        '''</summary>
        Friend ReadOnly Property NoLicensesWereFound() As String
            Get
                Return ResourceManager.GetString("NoLicensesWereFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Log Ventilation stations were found.
        '''</summary>
        Friend ReadOnly Property NoLogVentilationStationsWereFound() As String
            Get
                Return ResourceManager.GetString("NoLogVentilationStationsWereFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No low pressure or negated Fans found.
        '''</summary>
        Friend ReadOnly Property NoLowPressureOrNegatedFansFound() As String
            Get
                Return ResourceManager.GetString("NoLowPressureOrNegatedFansFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Master Template items have been chosen.
        '''</summary>
        Friend ReadOnly Property NoMasterTemplateItemsHaveBeenChosen() As String
            Get
                Return ResourceManager.GetString("NoMasterTemplateItemsHaveBeenChosen", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No matching columns were found.
        '''</summary>
        Friend ReadOnly Property NoMatchingColumnsWereFound() As String
            Get
                Return ResourceManager.GetString("NoMatchingColumnsWereFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No more rows available.
        '''</summary>
        Friend ReadOnly Property NoMoreRowsAvailable() As String
            Get
                Return ResourceManager.GetString("NoMoreRowsAvailable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No potential airway Optimisations were found.
        '''</summary>
        Friend ReadOnly Property NoPotentialAirwayOptimisationsWereFound() As String
            Get
                Return ResourceManager.GetString("NoPotentialAirwayOptimisationsWereFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No problems were found.
        '''</summary>
        Friend ReadOnly Property NoProblemsWereFound() As String
            Get
                Return ResourceManager.GetString("NoProblemsWereFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No quick view available.
        '''</summary>
        Friend ReadOnly Property NoQuickViewAvailable2() As String
            Get
                Return ResourceManager.GetString("NoQuickViewAvailable2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Northing.
        '''</summary>
        Friend ReadOnly Property Northing() As String
            Get
                Return ResourceManager.GetString("Northing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Northing Orientation.
        '''</summary>
        Friend ReadOnly Property NorthingOrientation() As String
            Get
                Return ResourceManager.GetString("NorthingOrientation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The direction of the Northing Orientation is required for the export of the Easting and Northing coordinates to green country as DXF.
        '''</summary>
        Friend ReadOnly Property NorthingOrientationDescription() As String
            Get
                Return ResourceManager.GetString("NorthingOrientationDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Server license found.
        '''</summary>
        Friend ReadOnly Property NoServerLicenseFound() As String
            Get
                Return ResourceManager.GetString("NoServerLicenseFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No solution found. Check for recirculation..
        '''</summary>
        Friend ReadOnly Property NoSolutionFoundCheckForRecirculation() As String
            Get
                Return ResourceManager.GetString("NoSolutionFoundCheckForRecirculation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Sourcing tool REPORTS have been placed.
        '''</summary>
        Friend ReadOnly Property NoSourcingToolREPORTSHaveBeenPlaced() As String
            Get
                Return ResourceManager.GetString("NoSourcingToolREPORTSHaveBeenPlaced", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No stalled Fans found.
        '''</summary>
        Friend ReadOnly Property NoStalledFansFound() As String
            Get
                Return ResourceManager.GetString("NoStalledFansFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No static pressure.
        '''</summary>
        Friend ReadOnly Property NoStaticPressure() As String
            Get
                Return ResourceManager.GetString("NoStaticPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No static pressures have been entered.
        '''</summary>
        Friend ReadOnly Property NoStaticPressuresHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoStaticPressuresHaveBeenEntered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No suitable USB devices found.
        '''</summary>
        Friend ReadOnly Property NoSuitableUSBDevicesFound() As String
            Get
                Return ResourceManager.GetString("NoSuitableUSBDevicesFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No surface Connections. Cannot Simulate Heat.
        '''</summary>
        Friend ReadOnly Property NoSurfaceConnectionsCannotSimulateHeat() As String
            Get
                Return ResourceManager.GetString("NoSurfaceConnectionsCannotSimulateHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No tables found.
        '''</summary>
        Friend ReadOnly Property NoTablesFound() As String
            Get
                Return ResourceManager.GetString("NoTablesFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not applicable to jet Fans.
        '''</summary>
        Friend ReadOnly Property NotApplicableToJetFans() As String
            Get
                Return ResourceManager.GetString("NotApplicableToJetFans", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not a template file.
        '''</summary>
        Friend ReadOnly Property NotATemplateFile() As String
            Get
                Return ResourceManager.GetString("NotATemplateFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not a Solrara file.
        '''</summary>
        Friend ReadOnly Property NotASolraraFile() As String
            Get
                Return ResourceManager.GetString("NotASolraraFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not a Solrara Visual file. Solrara can only inherit from a Visual file if a Solrara 3.9 file was chosen. Convert it to a Solrara Visual file before selecting.
        '''</summary>
        Friend ReadOnly Property NotASolraraVisualFileSolraraCanOnlyInheritFromAVisualFileIfASolrara39FileWasChosenConvertItToASolraraVisualFileBeforeSelecting() As String
            Get
                Return ResourceManager.GetString("NotASolraraVisualFileSolraraCanOnlyInheritFromAVisualFileIfASolrara39FileWasChosenConv" & _ 
                        "ertItToASolraraVisualFileBeforeSelecting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Notes not found.
        '''</summary>
        Friend ReadOnly Property NotesNotFound() As String
            Get
                Return ResourceManager.GetString("NotesNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Total Efficiencies have been entered.
        '''</summary>
        Friend ReadOnly Property NoTotalEfficienciesHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoTotalEfficienciesHaveBeenEntered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Total efficiency.
        '''</summary>
        Friend ReadOnly Property NoTotalEfficiency() As String
            Get
                Return ResourceManager.GetString("NoTotalEfficiency", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Total pressure.
        '''</summary>
        Friend ReadOnly Property NoTotalPressure() As String
            Get
                Return ResourceManager.GetString("NoTotalPressure", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No Total Pressures have been entered.
        '''</summary>
        Friend ReadOnly Property NoTotalPressuresHaveBeenEntered() As String
            Get
                Return ResourceManager.GetString("NoTotalPressuresHaveBeenEntered", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not recommended higher than 100 very slow iterations.
        '''</summary>
        Friend ReadOnly Property NotRecommendedHigherThan100VerySlow() As String
            Get
                Return ResourceManager.GetString("NotRecommendedHigherThan100VerySlow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not recommended higher than 500.
        '''</summary>
        Friend ReadOnly Property NotRecommendedHigherThan500() As String
            Get
                Return ResourceManager.GetString("NotRecommendedHigherThan500", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not recommended lower than 100.
        '''</summary>
        Friend ReadOnly Property NotRecommendedLowerThan100() As String
            Get
                Return ResourceManager.GetString("NotRecommendedLowerThan100", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not recommended lower than 2.
        '''</summary>
        Friend ReadOnly Property NotRecommendedLowerThan2() As String
            Get
                Return ResourceManager.GetString("NotRecommendedLowerThan2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not recommended lower than 4 Increases chance of error in low flow airways.
        '''</summary>
        Friend ReadOnly Property NotRecommendedLowerThan4IncreaseChanceOfErrorInLowFlowAirways() As String
            Get
                Return ResourceManager.GetString("NotRecommendedLowerThan4IncreaseChanceOfErrorInLowFlowAirways", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not set.
        '''</summary>
        Friend ReadOnly Property NotSet() As String
            Get
                Return ResourceManager.GetString("NotSet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No unacceptable recirculation was found.
        '''</summary>
        Friend ReadOnly Property NoUnacceptableRecirculationWasFound() As String
            Get
                Return ResourceManager.GetString("NoUnacceptableRecirculationWasFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No USB keys were found.
        '''</summary>
        Friend ReadOnly Property NoUSBKeysWereFound() As String
            Get
                Return ResourceManager.GetString("NoUSBKeysWereFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No valid Solrara Visual USB key found. Ensure the USB key volume name has been set to solraravisual..
        '''</summary>
        Friend ReadOnly Property NoValidSolraraVisualUSBKeyFoundEnsureTheUSBKeyVolumeNameHasBeenSetToSolraraVisual() As String
            Get
                Return ResourceManager.GetString("NoValidSolraraVisualUSBKeyFoundEnsureTheUSBKeyVolumeNameHasBeenSetToSolraraVisual", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to (NPV) Rate.
        '''</summary>
        Friend ReadOnly Property NPVRate() As String
            Get
                Return ResourceManager.GetString("NPVRate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Rate of decline of value of money over a year.
        '''</summary>
        Friend ReadOnly Property NPVRateDescription() As String
            Get
                Return ResourceManager.GetString("NPVRateDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number Index.
        '''</summary>
        Friend ReadOnly Property NumberIndex() As String
            Get
                Return ResourceManager.GetString("NumberIndex", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Number unique.
        '''</summary>
        Friend ReadOnly Property NumberUnique() As String
            Get
                Return ResourceManager.GetString("NumberUnique", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to NVP.
        '''</summary>
        Friend ReadOnly Property NVP() As String
            Get
                Return ResourceManager.GetString("NVP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Obstruction.
        '''</summary>
        Friend ReadOnly Property Obstruction() As String
            Get
                Return ResourceManager.GetString("Obstruction", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Off.
        '''</summary>
        Friend ReadOnly Property Off() As String
            Get
                Return ResourceManager.GetString("Off", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to OK.
        '''</summary>
        Friend ReadOnly Property OK() As String
            Get
                Return ResourceManager.GetString("OK", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to One of more of the input values is invalid. Please correct and try again.
        '''</summary>
        Friend ReadOnly Property OneOfMoreOfTheInputValuesIsInvalidPleaseCorrectAndTryAgain() As String
            Get
                Return ResourceManager.GetString("OneOfMoreOfTheInputValuesIsInvalidPleaseCorrectAndTryAgain", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to One Way Flow Back resistance.
        '''</summary>
        Friend ReadOnly Property OneWayFlowBackResistance() As String
            Get
                Return ResourceManager.GetString("OneWayFlowBackResistance", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The extra resistance, when the airway is in negated.
        '''</summary>
        Friend ReadOnly Property OneWayFlowBackResistanceDescription() As String
            Get
                Return ResourceManager.GetString("OneWayFlowBackResistanceDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Only 75dpi saving is currently supported.
        '''</summary>
        Friend ReadOnly Property Only75dpiSavingSupported() As String
            Get
                Return ResourceManager.GetString("Only75dpiSavingSupported", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Open Ends not found.
        '''</summary>
        Friend ReadOnly Property OpenEndsNotFound() As String
            Get
                Return ResourceManager.GetString("OpenEndsNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ****OPTIMISATION RESULTS****.
        '''</summary>
        Friend ReadOnly Property OPTIMISATIONRESULTS() As String
            Get
                Return ResourceManager.GetString("OPTIMISATIONRESULTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;Optimisation results&gt;.
        '''</summary>
        Friend ReadOnly Property OptimisationResultsL() As String
            Get
                Return ResourceManager.GetString("OptimisationResultsL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optimise Airway Size.
        '''</summary>
        Friend ReadOnly Property OptimiseAirwaySize() As String
            Get
                Return ResourceManager.GetString("OptimiseAirwaySize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;Optimised&gt;.
        '''</summary>
        Friend ReadOnly Property OptimisedL() As String
            Get
                Return ResourceManager.GetString("OptimisedL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to or calendar years (e.g. 2005 5200675). Length of the verification.
        '''</summary>
        Friend ReadOnly Property OrCalendarYearsEg20055200675() As String
            Get
                Return ResourceManager.GetString("OrCalendarYearsEg20055200675", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice.
        '''</summary>
        Friend ReadOnly Property Orifice() As String
            Get
                Return ResourceManager.GetString("Orifice", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice losses.
        '''</summary>
        Friend ReadOnly Property OrificeLosses() As String
            Get
                Return ResourceManager.GetString("OrificeLosses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Original coordinates.
        '''</summary>
        Friend ReadOnly Property OriginalCoordinates() As String
            Get
                Return ResourceManager.GetString("OriginalCoordinates", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outlet.
        '''</summary>
        Friend ReadOnly Property Outlet() As String
            Get
                Return ResourceManager.GetString("Outlet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Out of memory!! Trying smaller reference size. You will need to attach a new .
        '''</summary>
        Friend ReadOnly Property OutOfMemoryTryingSmallerReferenceSize() As String
            Get
                Return ResourceManager.GetString("OutOfMemoryTryingSmallerReferenceSize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outside of offence.
        '''</summary>
        Friend ReadOnly Property outsideoffence() As String
            Get
                Return ResourceManager.GetString("outsideoffence", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Overheat condition in Airway.
        '''</summary>
        Friend ReadOnly Property OverheatConditionInAirway() As String
            Get
                Return ResourceManager.GetString("OverheatConditionInAirway", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Oxidisation heat sources.
        '''</summary>
        Friend ReadOnly Property OxidisationHeatSources() As String
            Get
                Return ResourceManager.GetString("OxidisationHeatSources", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Oxidising heat.
        '''</summary>
        Friend ReadOnly Property OxidisingHeat() As String
            Get
                Return ResourceManager.GetString("OxidisingHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password does not match the confirmation password.
        '''</summary>
        Friend ReadOnly Property PasswordDoesNotMatchTheConfirmationPassword() As String
            Get
                Return ResourceManager.GetString("PasswordDoesNotMatchTheConfirmationPassword", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password mismatch.
        '''</summary>
        Friend ReadOnly Property PasswordMismatch() As String
            Get
                Return ResourceManager.GetString("PasswordMismatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password Protection.
        '''</summary>
        Friend ReadOnly Property PasswordProtection() As String
            Get
                Return ResourceManager.GetString("PasswordProtection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password set.
        '''</summary>
        Friend ReadOnly Property PasswordSet() As String
            Get
                Return ResourceManager.GetString("PasswordSet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Paste failed.
        '''</summary>
        Friend ReadOnly Property PasteFailed() As String
            Get
                Return ResourceManager.GetString("PasteFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pause.
        '''</summary>
        Friend ReadOnly Property Pause() As String
            Get
                Return ResourceManager.GetString("Pause", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pending.
        '''</summary>
        Friend ReadOnly Property PENDING() As String
            Get
                Return ResourceManager.GetString("PENDING", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Percentage.
        '''</summary>
        Friend ReadOnly Property Percentage() As String
            Get
                Return ResourceManager.GetString("Percentage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Permission denied.
        '''</summary>
        Friend ReadOnly Property PermissionDenied() As String
            Get
                Return ResourceManager.GetString("PermissionDenied", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Plan.
        '''</summary>
        Friend ReadOnly Property Plan() As String
            Get
                Return ResourceManager.GetString("Plan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please choose another name or location.
        '''</summary>
        Friend ReadOnly Property PleaseChooseAnotherNameOrLocation() As String
            Get
                Return ResourceManager.GetString("PleaseChooseAnotherNameOrLocation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please contact the admin address.
        '''</summary>
        Friend ReadOnly Property PleaseContactAdminSolraraCom() As String
            Get
                Return ResourceManager.GetString("PleaseContactAdminSolraraCom", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please contact the admin address if you believe this is an error..
        '''</summary>
        Friend ReadOnly Property PleaseContactAdminSolraraComIfYouBelieveThisIsAnError() As String
            Get
                Return ResourceManager.GetString("PleaseContactAdminSolraraComIfYouBelieveThisIsAnError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please contact the licensing address if you believe the license on this computer is authentic..
        '''</summary>
        Friend ReadOnly Property PleaseContactLicenseSolraraComIfYouBelieveTheLicenseOnThisComputerIsAuthentic() As String
            Get
                Return ResourceManager.GetString("PleaseContactLicenseSolraraComIfYouBelieveTheLicenseOnThisComputerIsAuthentic", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please contact the licensing address if you wish to renew.
        '''</summary>
        Friend ReadOnly Property PleaseContactLicenseSolraraComIfYouWishToRenew() As String
            Get
                Return ResourceManager.GetString("PleaseContactLicenseSolraraComIfYouWishToRenew", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please contact your distributor, contact the admin address or visit the website.
        '''</summary>
        Friend ReadOnly Property PleaseContactYourDistributorContactAdminSolraraComOrVisitTheWebsiteWwwSolraraCom() As String
            Get
                Return ResourceManager.GetString("PleaseContactYourDistributorContactAdminSolraraComOrVisitTheWebsiteWwwSolraraCom", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please ensure that airways with log stations are marked in the Pressure, Quality, Temperature and Velocity tool, in the &apos;log data is to be generated&apos; attribute in the ventilation stations toolbox..
        '''</summary>
        Friend ReadOnly Property PleaseEnsureThatAirwaysWithLogStationsAreMarkedInThe() As String
            Get
                Return ResourceManager.GetString("PleaseEnsureThatAirwaysWithLogStationsAreMarkedInThe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please enter the following link into your browser (setup download link).
        '''</summary>
        Friend ReadOnly Property PleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwSolraraComFilesVvsetupExe() As String
            Get
                Return ResourceManager.GetString("PleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwSolraraComFilesVvsetupExe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please enter the password.
        '''</summary>
        Friend ReadOnly Property PleaseEnterThePassword() As String
            Get
                Return ResourceManager.GetString("PleaseEnterThePassword", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please run the 32 bit version of Solrara Visual..
        '''</summary>
        Friend ReadOnly Property PleaseRunThe32BitSolraraVisualVersion() As String
            Get
                Return ResourceManager.GetString("PleaseRunThe32BitSolraraVisualVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select the duct first.
        '''</summary>
        Friend ReadOnly Property PleaseSelectTheDuctFirst() As String
            Get
                Return ResourceManager.GetString("PleaseSelectTheDuctFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please try a smaller selection.
        '''</summary>
        Friend ReadOnly Property PleaseTryASmallerSelection() As String
            Get
                Return ResourceManager.GetString("PleaseTryASmallerSelection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Moisture.
        '''</summary>
        Friend ReadOnly Property PointMoisture() As String
            Get
                Return ResourceManager.GetString("PointMoisture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Possible Meshing problems.
        '''</summary>
        Friend ReadOnly Property PossibleMeshingProblems() As String
            Get
                Return ResourceManager.GetString("PossibleMeshingProblems", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Potential Savings.
        '''</summary>
        Friend ReadOnly Property PotentialSavings() As String
            Get
                Return ResourceManager.GetString("PotentialSavings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power cost.
        '''</summary>
        Friend ReadOnly Property PowerCost() As String
            Get
                Return ResourceManager.GetString("PowerCost", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power cost of friction.
        '''</summary>
        Friend ReadOnly Property PowerCostOfFriction() As String
            Get
                Return ResourceManager.GetString("PowerCostOfFriction", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power cost per unit length.
        '''</summary>
        Friend ReadOnly Property PowerCostPerUnitLength() As String
            Get
                Return ResourceManager.GetString("PowerCostPerUnitLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Input.
        '''</summary>
        Friend ReadOnly Property PowerInput() As String
            Get
                Return ResourceManager.GetString("PowerInput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Motor.
        '''</summary>
        Friend ReadOnly Property PowerMotor() As String
            Get
                Return ResourceManager.GetString("PowerMotor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Output.
        '''</summary>
        Friend ReadOnly Property PowerOutput() As String
            Get
                Return ResourceManager.GetString("PowerOutput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Savings.
        '''</summary>
        Friend ReadOnly Property PowerSavings() As String
            Get
                Return ResourceManager.GetString("PowerSavings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power per unit length.
        '''</summary>
        Friend ReadOnly Property PowerUnitLength() As String
            Get
                Return ResourceManager.GetString("PowerUnitLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset.
        '''</summary>
        Friend ReadOnly Property Preset() As String
            Get
                Return ResourceManager.GetString("Preset", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Profiles cannot be deleted.
        '''</summary>
        Friend ReadOnly Property PresetProfilesCannotBeDeleted() As String
            Get
                Return ResourceManager.GetString("PresetProfilesCannotBeDeleted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Press &apos;ESCAPE&apos; to cancel.
        '''</summary>
        Friend ReadOnly Property PressESCAPEToCancel() As String
            Get
                Return ResourceManager.GetString("PressESCAPEToCancel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure atmos.
        '''</summary>
        Friend ReadOnly Property PressureAtmos() As String
            Get
                Return ResourceManager.GetString("PressureAtmos", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure calculations failed - check fan curves and fixed airflows are reasonable.
        '''</summary>
        Friend ReadOnly Property PressureCalculationsFailedCheckFanCurvesAndFixedAirflowsAreReasonable() As String
            Get
                Return ResourceManager.GetString("PressureCalculationsFailedCheckFanCurvesAndFixedAirflowsAreReasonable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure corrected to surface RL equivalent.
        '''</summary>
        Friend ReadOnly Property PressureCorrectedToSurfaceRLEquivalent() As String
            Get
                Return ResourceManager.GetString("PressureCorrectedToSurfaceRLEquivalent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure Data.
        '''</summary>
        Friend ReadOnly Property PressureData() As String
            Get
                Return ResourceManager.GetString("PressureData", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure loss.
        '''</summary>
        Friend ReadOnly Property PressureLoss() As String
            Get
                Return ResourceManager.GetString("PressureLoss", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure Losses.
        '''</summary>
        Friend ReadOnly Property PressureLosses() As String
            Get
                Return ResourceManager.GetString("PressureLosses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure Loss Summary.
        '''</summary>
        Friend ReadOnly Property PressureLossSummary() As String
            Get
                Return ResourceManager.GetString("PressureLossSummary", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure on a regulator.
        '''</summary>
        Friend ReadOnly Property PressureOnARegulator() As String
            Get
                Return ResourceManager.GetString("PressureOnARegulator", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure Relative / Static.
        '''</summary>
        Friend ReadOnly Property PressureRelativeStatic() As String
            Get
                Return ResourceManager.GetString("PressureRelativeStatic", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure required for fan or fixed airway.
        '''</summary>
        Friend ReadOnly Property PressureRequiredForFanOrFixedAirway() As String
            Get
                Return ResourceManager.GetString("PressureRequiredForFanOrFixedAirway", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pressure per unit length.
        '''</summary>
        Friend ReadOnly Property PressureUnitLength() As String
            Get
                Return ResourceManager.GetString("PressureUnitLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Primary Default Layer.
        '''</summary>
        Friend ReadOnly Property PrimaryDefaultLayer() As String
            Get
                Return ResourceManager.GetString("PrimaryDefaultLayer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Return the default layer id for points without z values. Or -1 if there is no default..
        '''</summary>
        Friend ReadOnly Property PrimaryDefaultLayerDescription() As String
            Get
                Return ResourceManager.GetString("PrimaryDefaultLayerDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Primary Layer.
        '''</summary>
        Friend ReadOnly Property PrimaryLayer() As String
            Get
                Return ResourceManager.GetString("PrimaryLayer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Primary Name.
        '''</summary>
        Friend ReadOnly Property PrimaryName() As String
            Get
                Return ResourceManager.GetString("PrimaryName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Print in White Background.
        '''</summary>
        Friend ReadOnly Property PrintWhiteBackground() As String
            Get
                Return ResourceManager.GetString("PrintWhiteBackground", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Print dialog colour is changed to white, to save printer ink when printing on paper..
        '''</summary>
        Friend ReadOnly Property PrintWhiteBackgroundDescription() As String
            Get
                Return ResourceManager.GetString("PrintWhiteBackgroundDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Problem encountered moving license to this computer. If this license transfer has been legally requested, please contact the licensing address for assistance..
        '''</summary>
        Friend ReadOnly Property ProblemEncounteredMovingLicenseToComputerIfThisLicenseTransferHasBeenLegallyRequestedPleaseContactLicenseSolraraComForAssistance() As String
            Get
                Return ResourceManager.GetString("ProblemEncounteredMovingLicenseToComputerIfThisLicenseTransferHasBeenLegallyRequestedP" & _ 
                        "leaseContactLicenseSolraraComForAssistance", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Problem resolving condensate heat balance in.
        '''</summary>
        Friend ReadOnly Property ProblemResolvingCondensateHeatBalanceIn() As String
            Get
                Return ResourceManager.GetString("ProblemResolvingCondensateHeatBalanceIn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Problem resolving heat balance in.
        '''</summary>
        Friend ReadOnly Property ProblemResolvingHeatBalanceIn() As String
            Get
                Return ResourceManager.GetString("ProblemResolvingHeatBalanceIn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Production.
        '''</summary>
        Friend ReadOnly Property Production() As String
            Get
                Return ResourceManager.GetString("Production", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Profile.
        '''</summary>
        Friend ReadOnly Property Profile() As String
            Get
                Return ResourceManager.GetString("Profile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Progress.
        '''</summary>
        Friend ReadOnly Property Progress() As String
            Get
                Return ResourceManager.GetString("Progress", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to (PWR).
        '''</summary>
        Friend ReadOnly Property PWR() As String
            Get
                Return ResourceManager.GetString("PWR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Quick View.
        '''</summary>
        Friend ReadOnly Property QuickView() As String
            Get
                Return ResourceManager.GetString("QuickView", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Quick View deleted.
        '''</summary>
        Friend ReadOnly Property QuickViewDeleted() As String
            Get
                Return ResourceManager.GetString("QuickViewDeleted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Quick View saved.
        '''</summary>
        Friend ReadOnly Property QuickViewSaved() As String
            Get
                Return ResourceManager.GetString("QuickViewSaved", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Range Max.
        '''</summary>
        Friend ReadOnly Property RangeMax() As String
            Get
                Return ResourceManager.GetString("RangeMax", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Range Min.
        '''</summary>
        Friend ReadOnly Property RangeMin() As String
            Get
                Return ResourceManager.GetString("RangeMin", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculated Airway limit.
        '''</summary>
        Friend ReadOnly Property RecirculatedAirwayLimit() As String
            Get
                Return ResourceManager.GetString("RecirculatedAirwayLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum air volume an airway must have to be part of a recirculated area (m=Meters).
        '''</summary>
        Friend ReadOnly Property RecirculatedAirwayLimitDescription() As String
            Get
                Return ResourceManager.GetString("RecirculatedAirwayLimitDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculation.
        '''</summary>
        Friend ReadOnly Property Recirculation() As String
            Get
                Return ResourceManager.GetString("Recirculation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculation Finder.
        '''</summary>
        Friend ReadOnly Property RecirculationFinder() As String
            Get
                Return ResourceManager.GetString("RecirculationFinder", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculation Limit Percentage.
        '''</summary>
        Friend ReadOnly Property RecirculationLimitPercentage() As String
            Get
                Return ResourceManager.GetString("RecirculationLimitPercentage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum percentage of recirculation divided by the total airflow going through an airway, for the software to consider this as recirculation..
        '''</summary>
        Friend ReadOnly Property RecirculationLimitPercentageDescription() As String
            Get
                Return ResourceManager.GetString("RecirculationLimitPercentageDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculation Limit Volume.
        '''</summary>
        Friend ReadOnly Property RecirculationLimitVolume() As String
            Get
                Return ResourceManager.GetString("RecirculationLimitVolume", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Minimum air volume of recirculation for the software to consider this as recirculation..
        '''</summary>
        Friend ReadOnly Property RecirculationLimitVolumeDescription() As String
            Get
                Return ResourceManager.GetString("RecirculationLimitVolumeDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculation stream.
        '''</summary>
        Friend ReadOnly Property RecirculationStream() As String
            Get
                Return ResourceManager.GetString("RecirculationStream", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recirculation was found. Check the flashing highlighted areas.
        '''</summary>
        Friend ReadOnly Property RecirculationWasFoundCheckTheFlashingHighlightedAreas() As String
            Get
                Return ResourceManager.GetString("RecirculationWasFoundCheckTheFlashingHighlightedAreas", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recommended lifetime cost size.
        '''</summary>
        Friend ReadOnly Property RecommendedLifeTimeCostSize() As String
            Get
                Return ResourceManager.GetString("RecommendedLifeTimeCostSize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Recommended Sixe.
        '''</summary>
        Friend ReadOnly Property RecommendedSixe() As String
            Get
                Return ResourceManager.GetString("RecommendedSixe", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
